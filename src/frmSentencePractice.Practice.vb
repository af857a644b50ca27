' Runs a timed sentence-typing practice and scores it. LoadSentencesFromFile fills the sentence
' spinner and text box from an XML file in the startup folder. cmdStart arms the CountToStart
' countdown, and StartPractice then resets the counters, captures the sentence as RTF in
' mCurrentSentence and starts the one-second ElapsedTime ticks that drive the time label and the
' WPM bar. cmdStop records one SentenceResult from mSentenceStart and mCurrentSentence, so
' StartPractice must run before it, and then calls FinishTest. Opening the second tab runs every
' stored result through CountWordResults into mWords, and those words build the summary grid,
' counts and percentages.
Partial Public Class frmSentencePractice
    Inherits System.Windows.Forms.Form

    ' ======================================================O
    ' Name:	    LastAscii
    ' ------------------------------------------------------
    ' Purpose:  GET/SET the value of mLastASCII
    '
    ' Inputs:   None
    '
    ' Returns:  None
    '
    ' Outputs:  None
    '
    ' Modification history:
    '
    ' Date       By      Reason
    ' 09/06/07           Add Capitalization
    '
    '======================================================
    Public Property LastAscii() As Integer
        Get
            LastAscii = mLastAscii
        End Get
        Set(ByVal Value As Integer)
            mLastAscii = Value
        End Set
    End Property

    ' ======================================================O
    ' Name:	    SentenceResults
    ' ------------------------------------------------------
    ' Purpose:  GET/SET the value of mSentenceResults
    '
    ' Inputs:   None
    '
    ' Returns:  None
    '
    ' Outputs:  None
    '
    ' Modification history:
    '
    ' Date       By      Reason
    '
    '======================================================
    Public Property SentenceResults() As SentenceTutorResults.SentenceResults
        Get
            ' Get hands back the same collection object that cmdStop appends to and cmdStart sets
            ' to Nothing.
            SentenceResults = mSentenceResults
        End Get
        Set(ByVal Value As SentenceTutorResults.SentenceResults)
            mSentenceResults = Value
        End Set
    End Property

    ' ======================================================O
    ' Name:	    TotalTime
    ' ------------------------------------------------------
    ' Purpose:  GET/SET the value of mTotalTime
    '
    ' Inputs:   None
    '
    ' Returns:  None
    '
    ' Outputs:  None
    '
    ' Modification history:
    '
    ' Date       By      Reason
    '
    '======================================================
    Public Property TotalTime() As String
        Get
            ' Holds display text, not a number: the tab handler copies the elapsed label into it,
            ' for example "2 Minutes, 5 seconds".
            TotalTime = mTotalTime
        End Get
        Set(ByVal Value As String)
            mTotalTime = Value
        End Set
    End Property

    ' ======================================================O
    ' Name:	    NumberOfSentences
    ' ------------------------------------------------------
    ' Purpose:  GET/SET the value of mNumberOfSentences
    '
    ' Inputs:   None
    '
    ' Returns:  None
    '
    ' Outputs:  None
    '
    ' Modification history:
    '
    ' Date       By      Reason
    '
    '======================================================
    Public Property NumberOfSentences() As Integer
        Get
            NumberOfSentences = mNumberOfSentences
        End Get
        Set(ByVal Value As Integer)
            mNumberOfSentences = Value
        End Set
    End Property

    ' ======================================================O
    ' Name:	    LoadSentencesFromFile
    ' ------------------------------------------------------
    ' Purpose:  This function loads the sentence collection
    '           file that contains the available sentences.
    '
    ' Inputs:   None
    '
    ' Returns:  None
    '
    ' Outputs:  None
    '
    ' Modification history:
    '
    ' Date       By      Reason
    ' 09/06/07           Add Capitalization
    '
    '======================================================
    Private Sub LoadSentencesFromFile()
        Try
            Dim strFileName As String
            Dim intNumberOfSentences As Integer
            ' The path is fixed under the executable's folder, so the file must sit in a Sentences
            ' subfolder next to the program.
            strFileName = Application.StartupPath & "\Sentences\SentenceCollection.xml"
            If System.IO.File.Exists(strFileName) Then
                mobjSentences = Nothing
                mobjSentences = New SentenceCollection
                ' ReadXml fills the typed dataset's tables, and a malformed file throws. The Catch
                ' passes the error up, and the Load handler shows it in a message box.
                mobjSentences.ReadXml(strFileName)
                If Not IsNothing(mobjSentences) Then
                    ' The row count sets the spinner's range. For example, 5 rows allow values 1
                    ' through 5.
                    intNumberOfSentences = mobjSentences.Sentences.Rows.Count
                    If intNumberOfSentences > 0 Then
                        ' Minimum is set to 1 before Maximum, and NumericUpDown clamps Value into
                        ' its range, so the row index taken on the next step is at least 0 and
                        ' below the row count.
                        udNumberofSentences.Minimum = 1
                        udNumberofSentences.Enabled = True
                        udNumberofSentences.Maximum = intNumberOfSentences

                        ' The spinner is 1-based and the rows are 0-based. A spinner value of 3
                        ' shows the "Sentence" column of row 2.
                        rtfSentence.Text = CStr(mobjSentences.Sentences.Rows(CInt(udNumberofSentences.Value - 1))("Sentence"))
                        ' The whole text is reset to the entry box's font in regular black, and
                        ' the selection then collapses to the start so nothing stays highlighted.
                        rtfSentence.SelectAll()
                        rtfSentence.SelectionFont = New System.Drawing.Font(Me.txtEnteredSentence.Font, FontStyle.Regular)
                        rtfSentence.SelectionColor = Color.Black
                        rtfSentence.Select(0, 0)
                    Else
                        udNumberofSentences.Enabled = False
                    End If
                Else
                    udNumberofSentences.Enabled = False
                End If
            Else
                If Not IsNothing(mobjSentences) Then
                    ' With the file gone, the old collection is disposed and every control is
                    ' cleared. This keeps practice from starting on a sentence left from an
                    ' earlier load.
                    mobjSentences.Dispose()
                End If
                mobjSentences = Nothing
                udNumberofSentences.Value = 1
                udNumberofSentences.Enabled = False
                rtfSentence.Text = ""
                txtEnteredSentence.Text = ""
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ' ======================================================O
    ' Name:	    CountWordResults
    ' ------------------------------------------------------
    ' Purpose:  This function compares the expected and
    '           entered sentences and determines if the words
    '           were correct or incorrect.
    '
    ' Inputs:   strExpectedSentence:    Current sentence
    '           strEnteredSentence:     User entered sentence
    '
    ' Returns:  None
    '
    ' Outputs:  None
    '
    ' Modification history:
    '
    ' Date       By      Reason
    ' 09/06/07           Add Capitalization
    '
    '======================================================
    Private Sub CountWordResults(ByVal strExpectedSentence As String, ByVal strEnteredSentence As String)
        ' Declared outside the Try so the Finally block can reach it and dispose it.
        Dim objTempRichBox As System.Windows.Forms.RichTextBox
        Try
            Dim intLoop As Integer
            Dim intCharCount As Integer
            Dim intWordCount As Integer
            Dim objWord As ManageWords.Word
            Dim strExpectedText As String
            Dim strCurrentWord As String

            ' mWords is created only when missing, so each call appends to the words from earlier
            ' calls. The tab handler sets it to Nothing when the user leaves the results tab, so
            ' each visit rebuilds it from scratch.
            If IsNothing(mWords) Then
                mWords = New ManageWords.Words
            End If
            objTempRichBox = New System.Windows.Forms.RichTextBox
            ' The expected sentence arrives as RTF captured in StartPractice, and the hidden rich
            ' text box turns it back into plain text for the word split.
            objTempRichBox.Rtf = strExpectedSentence
            strExpectedText = objTempRichBox.Text
            ' Under Mono the text read back from RTF ends in a line feed, which is no part of the last word.
            intCharCount = strExpectedText.TrimEnd(ControlChars.Cr, ControlChars.Lf).Length
            ' Splits the plain text on spaces, skipping the empty words that a space at the end or
            ' two in a row would give. A word counts as correct if it appears anywhere in the
            ' entered sentence, not only at the same position. For example, with expected "the
            ' cat sat" and entered "sat the cat", "the" and "sat" are marked correct and "cat" wrong.
            For intLoop = 1 To intCharCount
                If Mid$(strExpectedText, intLoop, 1) <> " " Then
                    strCurrentWord = strCurrentWord & Mid$(strExpectedText, intLoop, 1)
                ElseIf strCurrentWord <> "" Then
                    objWord = New ManageWords.Word
                    objWord.Word = strCurrentWord
                    ' The first word has no space before it in the entry, so a space is put in
                    ' front of the entry. "the " then matches at its start, but not inside "bathe ".
                    If intWordCount = 0 Then
                        If InStr(" " & strEnteredSentence, " " & strCurrentWord & " ") > 0 Then
                            objWord.Correct = True
                        End If
                    Else
                        ' Words after the first are searched without a space added to the entry,
                        ' so they need a space on both sides. For example, with expected "a big
                        ' dog" and entered "big a dog", "big" is marked wrong because the entry
                        ' has no space before it.
                        If InStr(strEnteredSentence, " " & strCurrentWord & " ") > 0 Then
                            objWord.Correct = True
                        End If
                    End If
                    ' The count only tracks whether the first word has been closed. It is not
                    ' increased for the final word closed below.
                    intWordCount = intWordCount + 1
                    ' Each Word keeps the plain expected sentence it came from next to its text
                    ' and its result.
                    objWord.Sentence = strExpectedText
                    mWords.Add(objWord)
                    strCurrentWord = ""
                End If
                ' The last character closes the final word. The closing word only needs a leading
                ' space, because the entry has no trailing space after it. If the text ends in a
                ' space, the word was already closed above.
                If intLoop = intCharCount And strCurrentWord <> "" Then
                    objWord = New ManageWords.Word
                    objWord.Word = strCurrentWord
                    ' A space is put in front of the entry, so the only word of a one-word
                    ' sentence matches at its start.
                    If InStr(" " & strEnteredSentence, " " & strCurrentWord) > 0 Then
                        objWord.Correct = True
                    End If
                    objWord.Sentence = strExpectedText
                    mWords.Add(objWord)
                    strCurrentWord = ""
                End If
            Next
        Catch ex As Exception
            Throw ex
        Finally
            ' Runs on success and on failure, so the temporary control is freed even when the RTF
            ' conversion throws.
            If Not IsNothing(objTempRichBox) Then objTempRichBox.Dispose()
        End Try
    End Sub

    ' ======================================================O
    ' Name:	    FinishTest
    ' ------------------------------------------------------
    ' Purpose:  This function handles ending the practice
    '           session and resets the status of the text
    '           font and screen object states.
    '
    ' Inputs:   None
    '
    ' Returns:  None
    '
    ' Outputs:  None
    '
    ' Modification history:
    '
    ' Date       By      Reason
    ' 09/06/07           Add Capitalization
    '
    '======================================================
    Private Sub FinishTest()
        ' Resets the screen after a practice and offers the results. It clears mblnPracticeSaved
        ' so the new run can be saved.
        Try
            lblStatus.Visible = False
            picCorrect.Visible = False
            picIncorrect.Visible = False
            mblnPracticeSaved = False

            ' With Active False, every keyboard label goes back to black with a single border.
            ' "999" sets no match flag and equals none of the codes in the fallback table, so no
            ' key is lit again.
            Set_KeyboardColors(False, "999")


            Common.Enable_Disable_Textbox(txtEnteredSentence, False)
            ' The timer stops before the modal message box, so the clock does not keep counting
            ' while the user answers.
            ElapsedTime.Stop()
            If MsgBox("Your finished!" & vbCrLf & vbCrLf & "Would you like to see your results?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Moving to index 1 raises SelectedIndexChanged, and that handler builds the word
                ' results and the summary.
                tbSentencePractice.SelectedIndex = 1
            End If

            Me.cmdChangeSentences.Enabled = True
            Me.udNumberofSentences.Enabled = True

            Me.cmdStart.Enabled = True
            Me.cmdStop.Enabled = False

            ' Only the counter is zeroed. lblTimeElapsed keeps the final time, and the results tab
            ' copies it into TotalTime.
            mElapsedTime = 0

            txtEnteredSentence.Focus()
            mTestingInProgress = False

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub ElapsedTime_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ElapsedTime.Tick
        Try
            ' Each tick adds one to the count, so a counter reset to 0 in StartPractice reads 1 on
            ' the first tick.
            mElapsedTime = mElapsedTime + 1
            ' The tick interval is 1000 ms, so mElapsedTime counts seconds. From 360 seconds the
            ' minutes and seconds are worked out from the count.
            If mElapsedTime < 60 Then
                ' For example, 45 gives "45 seconds", 75 gives "1 Minute, 15 seconds" and 120
                ' gives "2 Minutes".
                lblTimeElapsed.Text = CStr(mElapsedTime) & " seconds"
            ElseIf mElapsedTime >= 60 And mElapsedTime < (2 * 60) Then
                If (mElapsedTime - 60) = 0 Then
                    lblTimeElapsed.Text = "1 Minute"
                Else
                    lblTimeElapsed.Text = "1 Minute, " & (mElapsedTime - 60) & " seconds"
                End If
            ElseIf mElapsedTime >= (2 * 60) And mElapsedTime < (3 * 60) Then
                If (mElapsedTime - (2 * 60)) = 0 Then
                    lblTimeElapsed.Text = "2 Minutes"
                Else
                    lblTimeElapsed.Text = "2 Minutes, " & (mElapsedTime - (2 * 60)) & " seconds"
                End If
            ElseIf mElapsedTime >= (3 * 60) And mElapsedTime < (4 * 60) Then
                If (mElapsedTime - (3 * 60)) = 0 Then
                    lblTimeElapsed.Text = "3 Minutes"
                Else
                    lblTimeElapsed.Text = "3 Minutes, " & (mElapsedTime - (3 * 60)) & " seconds"
                End If
            ElseIf mElapsedTime >= (4 * 60) And mElapsedTime < (5 * 60) Then
                If (mElapsedTime - (4 * 60)) = 0 Then
                    lblTimeElapsed.Text = "4 Minutes"
                Else
                    lblTimeElapsed.Text = "4 Minutes, " & (mElapsedTime - (4 * 60)) & " seconds"
                End If
            ElseIf mElapsedTime >= (5 * 60) And mElapsedTime < (6 * 60) Then
                If (mElapsedTime - (5 * 60)) = 0 Then
                    lblTimeElapsed.Text = "5 Minutes"
                Else
                    lblTimeElapsed.Text = "5 Minutes, " & (mElapsedTime - (5 * 60)) & " seconds"
                End If
            ElseIf mElapsedTime Mod 60 = 0 Then
                ' Integer division gives the minutes and Mod gives the remainder. For example, 400
                ' gives "6 Minutes, 40 seconds" and 420 gives "7 Minutes".
                lblTimeElapsed.Text = (mElapsedTime \ 60) & " Minutes"
            Else
                lblTimeElapsed.Text = (mElapsedTime \ 60) & " Minutes, " & (mElapsedTime Mod 60) & " seconds"
            End If

            Dim intWordsPerMinute As Integer
            ' The WPM uses wall-clock seconds since mSentenceStart, not the tick count, together
            ' with the character and error counters that StartPractice zeroes.
            intWordsPerMinute = Common.Calculate_WPM(mTotalChars, mErrorCount, Now.Subtract(mSentenceStart).TotalSeconds)
            If intWordsPerMinute > 0 Then
                If intWordsPerMinute <= 125 Then
                    ' The bar is scaled so 125 WPM fills it. For example, 50 WPM on a 250-pixel
                    ' back bar gives (50 / 125) * 250 = 100 pixels, and anything above 125 is
                    ' capped at full width.
                    lblWPM_TopProgress.Width = (intWordsPerMinute / 125) * lblWPM_BackProgress.Width
                Else
                    lblWPM_TopProgress.Width = lblWPM_BackProgress.Width
                End If
                lblCurrentWPM.Text = intWordsPerMinute.ToString & " WPM"
            Else
                ' A result of zero or less empties the bar and the label.
                lblWPM_TopProgress.Width = 0
                lblCurrentWPM.Text = ""
            End If
        Catch ex As Exception
            ' The timer is stopped first so the error box does not appear again on every later
            ' tick.
            ElapsedTime.Stop()
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub frmSentencePractice_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Stopping the timer before Dispose keeps a tick from touching controls that are being
            ' torn down.
            ElapsedTime.Stop()
            Common.RemoveForm(Me)
            Me.Dispose()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub frmSentencePractice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The icon comes from the parent form. If ParentForm is Nothing, the exception skips
            ' the rest of this setup and goes to the message box.
            Me.Icon = Me.ParentForm.Icon

            Me.Left = 0
            Me.Top = 0
            lblWPM_TopProgress.Width = 0

            If gintTargetWPM > 0 Then
                picTargetWPM.Visible = True
                ' Centers the target marker on the 125-WPM scale. For example, a target of 50 with
                ' a back bar at left 10 and width 250 and a marker 16 wide gives 10 + 100 - 8 =
                ' 102.
                picTargetWPM.Left = lblWPM_BackProgress.Left + (gintTargetWPM / 125) * lblWPM_BackProgress.Width - (picTargetWPM.Width / 2)
            Else
                picTargetWPM.Visible = False
            End If

            Common.SetToolTip(picTargetWPM, "Target Words Per Minute - " & gintTargetWPM & " WPM")
            Common.SetToolTip(picAchievedWPM, "Congratulations!  You have achieved your WPM goal!")
            lblCurrentWPM.Text = ""

            Me.lblStatus.Visible = False
            Me.picCorrect.Visible = False
            Me.picIncorrect.Visible = False
            Me.lblElapsed.Visible = False
            Me.lblTimeElapsed.Visible = False
            Me.lblPracticeSaved.Visible = False

            ' The sentences load after the status labels are hidden, and the entry box stays
            ' disabled until a practice starts.
            LoadSentencesFromFile()
            Me.cmdStop.Enabled = False
            Common.Enable_Disable_Textbox(txtEnteredSentence, False)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ' ======================================================O
    ' Name:	    Set_KeyboardColors
    ' ------------------------------------------------------
    ' Purpose:	    This Function highlights the key labels
    '               of the current key on the keyboard
    '               in red
    ' Inputs:       Active -        boolean enabling the highlight
    '               KeyValue -      The current key used for
    '                               comparison                
    ' Returns:
    ' Source Code:
    ' ------------------------------------------------------
    ' Modification history:
    '
    ' Date          By      Reason
    ' 09/06/2007			Add Capitalization
    '
    '======================================================
    Private Sub Set_KeyboardColors(ByVal Active As Boolean, ByVal KeyValue As String)
        ' Key labels in gbKeyboard are named "l" plus the key value, and some keys have a second
        ' label with an "a" suffix. Every other label goes back to black with a single border on
        ' the same pass, so only the matched labels stay lit.
        Dim objLabel As System.Windows.Forms.Label
        Dim blnSpecialCharacter As Boolean
        Try
            For Each objControl As System.Windows.Forms.Control In Me.gbKeyboard.Controls
                If TypeOf objControl Is System.Windows.Forms.Label Then
                    If Active Then
                        If objControl.Name = "l" & KeyValue Then
                            objLabel = objControl
                            objLabel.ForeColor = Color.Red
                            objLabel.BorderStyle = BorderStyle.Fixed3D
                            ' The flag records that a label matched the value directly. The
                            ' fallback table below then does not run.
                            blnSpecialCharacter = True
                        ElseIf objControl.Name = "l" & KeyValue & "a" Then
                            objLabel = objControl
                            objLabel.ForeColor = Color.Red
                            objLabel.BorderStyle = BorderStyle.Fixed3D
                            blnSpecialCharacter = True
                        Else
                            objLabel = objControl
                            objLabel.ForeColor = Color.Black
                            objLabel.BorderStyle = BorderStyle.FixedSingle
                        End If
                    Else
                        If objControl.Name = "l" & KeyValue Then
                            objLabel = objControl
                            objLabel.ForeColor = Color.Black
                            objLabel.BorderStyle = BorderStyle.FixedSingle
                        ElseIf objControl.Name = "l" & KeyValue & "a" Then
                            objLabel = objControl
                            objLabel.ForeColor = Color.Black
                            objLabel.BorderStyle = BorderStyle.FixedSingle
                        Else
                            objLabel = objControl
                            objLabel.ForeColor = Color.Black
                            objLabel.BorderStyle = BorderStyle.FixedSingle
                        End If
                    End If
                End If
            Next
            ' When no label is named after the value, a fixed table lights other labels instead.
            ' For example, 33 lights l49, l16 and l16a together. CDbl throws for a value that is
            ' not numeric, and the Catch passes that error to the caller.
            If Not blnSpecialCharacter Then
                If CDbl(KeyValue) = 33 Then
                    l49.ForeColor = Color.Red
                    l49.BorderStyle = BorderStyle.Fixed3D
                    l16.ForeColor = Color.Red
                    l16.BorderStyle = BorderStyle.Fixed3D
                    l16a.ForeColor = Color.Red
                    l16a.BorderStyle = BorderStyle.Fixed3D
                ElseIf CDbl(KeyValue) = 39 Then
                    l222.ForeColor = Color.Red
                    l222.BorderStyle = BorderStyle.Fixed3D
                ElseIf CDbl(KeyValue) = 44 Then
                    l188.ForeColor = Color.Red
                    l188.BorderStyle = BorderStyle.Fixed3D
                ElseIf CDbl(KeyValue) = 45 Then
                    l189.ForeColor = Color.Red
                    l189.BorderStyle = BorderStyle.Fixed3D
                ElseIf CDbl(KeyValue) = 46 Then
                    l190.ForeColor = Color.Red
                    l190.BorderStyle = BorderStyle.Fixed3D
                ElseIf CDbl(KeyValue) = 47 Then
                    l191.ForeColor = Color.Red
                    l191.BorderStyle = BorderStyle.Fixed3D
                ElseIf CDbl(KeyValue) = 59 Then
                    l186.ForeColor = Color.Red
                    l186.BorderStyle = BorderStyle.Fixed3D
                ElseIf CDbl(KeyValue) = 61 Then
                    l187.ForeColor = Color.Red
                    l187.BorderStyle = BorderStyle.Fixed3D
                ElseIf CDbl(KeyValue) = 91 Then
                    l219.ForeColor = Color.Red
                    l219.BorderStyle = BorderStyle.Fixed3D
                ElseIf CDbl(KeyValue) = 92 Then
                    l220.ForeColor = Color.Red
                    l220.BorderStyle = BorderStyle.Fixed3D
                ElseIf CDbl(KeyValue) = 93 Then
                    l221.ForeColor = Color.Red
                    l221.BorderStyle = BorderStyle.Fixed3D
                ElseIf CDbl(KeyValue) = 96 Then
                    l192.ForeColor = Color.Red
                    l192.BorderStyle = BorderStyle.Fixed3D
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        Try
            ' The countdown starts at 3 to match the label text. StartPractice stops CountToStart
            ' when the practice itself begins.
            mCountDown = 3
            ' Clearing the results drops the earlier run, so the next Stop creates a fresh
            ' collection and the results tab reflects only the new run.
            mSentenceResults = Nothing
            Me.lblStatus.Visible = True
            Me.lblStatus.Text = "3"
            Me.lblStatus.ForeColor = Color.Black
            Me.lblPracticeSaved.Visible = False
            CountToStart.Start()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub StartPractice()
        Try
            CountToStart.Stop()
            Common.Enable_Disable_Textbox(txtEnteredSentence, True)
            Me.cmdChangeSentences.Enabled = False
            Me.udNumberofSentences.Enabled = False

            ' The counters are zeroed so the elapsed time and the WPM on the first tick start from
            ' this practice.
            mElapsedTime = 0
            mTypingPos = 0
            mTotalChars = 0
            mErrorCount = 0
            lblWPM_TopProgress.Width = 0
            lblCurrentWPM.Text = ""
            lblTimeElapsed.Text = ""

            ' Reset all Characters to plain and black
            Dim objCurrentFont As Font = New Font(Me.rtfSentence.Font, FontStyle.Regular)
            rtfSentence.SelectAll()
            rtfSentence.SelectionColor = Color.Black
            rtfSentence.SelectionFont = objCurrentFont
            ' The sentence is captured as RTF after the reset to plain black, so the stored
            ' expected sentence carries no leftover highlighting. cmdStop saves this value and
            ' CountWordResults turns it back into text.
            mCurrentSentence = rtfSentence.Rtf
            rtfSentence.SelectionLength = 0
            rtfSentence.Select()

            ' Stopping before starting restarts the interval. The 1000 ms interval is what makes
            ' the tick count mean seconds.
            ElapsedTime.Stop()
            ElapsedTime.Interval = 1000
            ElapsedTime.Start()

            txtEnteredSentence.Text = ""
            txtEnteredSentence.Focus()

            Me.lblElapsed.Visible = True
            Me.lblTimeElapsed.Visible = True

            Me.cmdStart.Enabled = False
            Me.cmdStop.Enabled = True

            ' The start time is stamped last, right before the flag is set, so the timing covers
            ' only the typing.
            mSentenceStart = Now
            mTestingInProgress = True
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        Try
            ' One result is built from the stamped start time, the current time, the typed text
            ' and the RTF sentence captured by StartPractice.
            Dim objSentenceResult As New SentenceTutorResults.SentenceResult

            objSentenceResult.StartTime = mSentenceStart
            objSentenceResult.EndTime = Now
            objSentenceResult.EnteredSentence = txtEnteredSentence.Text
            objSentenceResult.ExpectedSentence = mCurrentSentence

            ' cmdStart set the collection to Nothing, so the first Stop after a Start creates it
            ' here.
            If IsNothing(mSentenceResults) Then
                mSentenceResults = New SentenceTutorResults.SentenceResults
            End If
            mSentenceResults.Add(objSentenceResult)

            ' FinishTest runs after the result is stored, because it may move straight to the
            ' results tab, which reads mSentenceResults.
            FinishTest()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub tbSentencePractice_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbSentencePractice.SelectedIndexChanged
        Try
            Dim intCount As Integer
            Dim strCurrentSentence As String
            Dim strEnteredSentence As String
            Dim dblTotalSeconds As Double
            Dim objSpan As TimeSpan
            Dim intCorrectWords As Integer
            Dim intIncorrectWords As Integer
            Dim objWord As ManageWords.Word
            Dim objWordSummary As WordSummary
            Dim objWordSummaryRow As WordSummary.WordSummaryRow
            ' The practice tab is disabled while the results are built and enabled again at the
            ' end of the handler.
            Me.tbSentencePractice.TabPages(0).Enabled = False
            If tbSentencePractice.SelectedIndex = 1 Then

                intCount = 0

                ' The total time is the label's text at this moment, which FinishTest leaves
                ' showing the final elapsed time.
                Me.TotalTime = Me.lblTimeElapsed.Text
                Me.lblTotalTime.Text = Me.TotalTime
                If Not IsNothing(mSentenceResults) Then
                    While intCount < mSentenceResults.Count
                        strCurrentSentence = CStr(mSentenceResults(intCount).ExpectedSentence)
                        strEnteredSentence = CStr(mSentenceResults(intCount).EnteredSentence)
                        objSpan = CType(mSentenceResults(intCount).EndTime.Subtract(mSentenceResults(intCount).StartTime), TimeSpan)
                        dblTotalSeconds = dblTotalSeconds + objSpan.TotalSeconds
                        ' Each stored result adds its scored words to mWords, so several results
                        ' give one combined word list.
                        CountWordResults(strCurrentSentence, strEnteredSentence)
                        intCount = intCount + 1
                    End While
                End If
                If Not IsNothing(mWords) Then
                    objWordSummary = New WordSummary
                    For Each objWord In mWords
                        objWordSummaryRow = objWordSummary.WordSummaryTable.NewWordSummaryRow
                        objWordSummaryRow.Word = objWord.Word
                        objWordSummaryRow.Result = objWord.Correct
                        objWordSummary.WordSummaryTable.AddWordSummaryRow(objWordSummaryRow)
                        If objWord.Correct = True Then
                            intCorrectWords = intCorrectWords + 1
                        Else
                            intIncorrectWords = intIncorrectWords + 1
                        End If
                    Next
                    Me.lblCorrectWords.Text = CStr(intCorrectWords)
                    Me.lblIncorrectWords.Text = CStr(intIncorrectWords)
                    ' For example, 3 correct and 1 incorrect give "75.00%" and "25.00%".
                    Me.lblCorrectWordPercent.Text = Format(intCorrectWords / (intCorrectWords + intIncorrectWords), "##0.00%")
                    Me.lblIncorrectWordPercent.Text = Format(intIncorrectWords / (intCorrectWords + intIncorrectWords), "##0.00%")

                    If Not IsNothing(objWordSummary) Then
                        Me.dgWordSummary.DataSource = objWordSummary.WordSummaryTable
                        Common.FormatWordSummaryGrid(Me.dgWordSummary, objWordSummary.WordSummaryTable.TableName, True)
                    End If
                End If

                DisplaySentenceResults()
                ' Save is offered only when results exist and this practice has not been saved
                ' yet. FinishTest clears mblnPracticeSaved for each new run.
                If Me.tbSentencePractice.TabPages(1).Enabled = True Then
                    If IsNothing(mSentenceResults) Then
                        Me.cmdSave.Enabled = False
                    Else
                        If Not mblnPracticeSaved Then
                            Me.cmdSave.Enabled = True
                        End If
                    End If
                Else
                    Me.cmdSave.Enabled = False
                End If
            Else
                Me.cmdSave.Enabled = False
                ' Clearing mWords when the user leaves the results tab keeps the next visit from
                ' adding the same words a second time.
                mWords = Nothing
            End If
            Me.dgWordSummary.Enabled = True
            Me.tbSentencePractice.TabPages(0).Enabled = True
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
