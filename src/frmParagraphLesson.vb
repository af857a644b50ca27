''' <summary>
''' A typing-practice form: the learner picks a paragraph loaded from an XML file and starts a
''' countdown. The entry box then opens, and each keystroke colours the matching character of a
''' rich-text copy of the paragraph and updates a live words-per-minute bar. When the last character
''' is reached or Stop is clicked, the entered text and an RTF snapshot of the expected paragraph
''' are stored as a result, and FinishTest returns the controls to idle. Selecting the results tab
''' splits the expected text into words, marks each as found or not in the entry, and shows counts,
''' percentages, timing and WPM. Saving requires a profile name from the MDI parent and appends
''' profile, practice, paragraph and word rows to an XML results file. mTestingInProgress gates
''' keystroke handling, while mParagraphResults and mWords carry data from typing to the results tab
''' and the save.
''' </summary>
Public Class frmParagraphLesson
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#Region "Class level variables"

    Const mstrParagraphSeparator As String = "** New Paragraph **"

    ''' <summary>
    ''' Dataset read from ParagraphCollection.xml and replaced on every load; its Paragraphs rows
    ''' are indexed by the up-down value minus one.
    ''' </summary>
    Private mobjParagraphs As ParagraphCollection
    ''' <summary>
    ''' Nothing until the first result of a run is added; cleared by cmdStart_Click, filled at the
    ''' end of typing or by Stop, then read by the results tab and by SaveResults.
    ''' </summary>
    Private mParagraphResults As ParagraphTutorResults.ParagraphResults
    ''' <summary>
    ''' Built lazily by CountWordResults when the results tab is selected, and set to Nothing when
    ''' another tab is selected, so each visit rebuilds the word list instead of adding to it.
    ''' </summary>
    Private mWords As ManageWords.Words

    ''' <summary>
    ''' Ticks left before typing opens; set to 3 by cmdStart_Click and lowered by each CountToStart
    ''' tick.
    ''' </summary>
    Private mCountDown As Integer
    ''' <summary>
    ''' Number of ElapsedTime ticks, used only for the elapsed-time label; WPM figures use the clock
    ''' difference from mParagraphStart instead.
    ''' </summary>
    Private mElapsedTime As Long
    ''' <summary>
    ''' Zero-based index, in rtfParagraph's text, of the next expected character; advanced by one on
    ''' each TextChanged event during a practice.
    ''' </summary>
    Private mTypingPos As Integer
    Private mLinesTyped As Integer
    ''' <summary>
    ''' RTF of the paragraph taken right after its formatting is reset, stored as the expected text
    ''' of every result in this practice.
    ''' </summary>
    Private mCurrentParagraph As String
    Private mParagraphStart As Date
    ''' <summary>
    ''' True only between StartPractice and FinishTest; TextChanged and KeyDown ignore input while
    ''' it is False.
    ''' </summary>
    Private mTestingInProgress As Boolean

    ''' <summary>
    ''' Reset to False by FinishTest and set True by SaveResults, so one practice is written to the
    ''' results file only once.
    ''' </summary>
    Private mblnPracticeSaved As Boolean

    Private mintCurrentParagraphPos As Integer
    ''' <summary>
    ''' Mismatched characters and total TextChanged events of the current practice, passed together
    ''' to Calculate_WPM.
    ''' </summary>
    Private mErrorCount As Integer
    Private mTotalChars As Integer
#End Region

#Region "Private Events"

    ''' <summary>
    ''' Opens the paragraph editor modally when FormLoaded reports it is not already open, then
    ''' reloads the paragraph file so that the view matches the collection on disk.
    ''' </summary>
    Private Sub cmdChangeParagraphs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChangeParagraphs.Click

        Try

            'Instantiate the form
            Dim objChangeParagraphs As New frmChangeParagraphs

            'Check to see if form is loaded
            If Not FormLoaded(objChangeParagraphs) Then
                'Add reference to form collection
                AddForm(objChangeParagraphs)

                'Show the form
                objChangeParagraphs.FromMDI = False

                ' ShowDialog blocks, so LoadParagraphsFromFile runs only after the editor has
                ' closed.
                objChangeParagraphs.ShowDialog()

                'Revert view back to current view because of changes
                Call LoadParagraphsFromFile()

            Else

                'Form is already loaded - destroy it!
                If Not IsNothing(objChangeParagraphs) Then
                    ' The instance created above is not shown when another one is already
                    ' registered, so it is disposed here.
                    objChangeParagraphs.Dispose()

                End If

            End If

            objManageForms = Nothing

        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Hides all status and result indicators, positions the target-WPM marker, loads the
    ''' paragraphs, and leaves the entry box disabled until a countdown finishes.
    ''' </summary>
    Private Sub frmParagraphLesson_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Me.Icon = Me.ParentForm.Icon
            Me.Left = 0
            Me.Top = 0

            lblStatus.Visible = False
            picCorrect.Visible = False
            picIncorrect.Visible = False
            lblElapsed.Visible = False
            lblTimeElapsed.Visible = False
            lblPracticeSaved.Visible = False

            ' The live WPM bar starts empty; its full width stands for 125 WPM.
            lblWPM_TopProgress.Width = 0
            lblCurrentWPM.Text = ""

            If gintTargetWPM > 0 Then
                ' The marker's centre sits at target/125 of the back bar's width, e.g. a target of
                ' 50 on a 250-pixel bar at Left 10 with a 10-pixel marker gives 10 + 100 - 5 =
                ' 105.
                picTargetWPM.Visible = True

                'Set the responsible line
                picTargetWPM.Left = CInt(((lblWPM_BackProgress.Left + (gintTargetWPM / 125) * lblWPM_BackProgress.Width) - (picTargetWPM.Width / 2)))
            Else
                picTargetWPM.Visible = False
            End If

            SetToolTip(picTargetWPM, "Target Words Per Minute - " & gintTargetWPM & " WPM")
            SetToolTip(picAchievedWPM, "Congratulations!  You have achieved your WPM goal!")

            Call LoadParagraphsFromFile()

            'Initialize some fields
            cmdStop.Enabled = False
            ' Typing is blocked until StartPractice enables the box after the countdown.
            Enable_Disable_Textbox(txtEnteredParagraph, False)

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the paragraph collection from the Paragraphs folder beside the executable. With rows
    ''' present, the up-down range becomes 1..row count and the selected row is shown. A missing
    ''' file or an empty table clears the text and disables the selector, Start and Stop. Errors are
    ''' rethrown to the caller, whose own handler shows them.
    ''' </summary>
    Private Sub LoadParagraphsFromFile()

        Dim strXMLFile As String
        Dim objParagraph As ParagraphCollection.ParagraphCollectionRow

        Try

            strXMLFile = Application.StartupPath & "\Paragraphs\ParagraphCollection.xml"

            If IO.File.Exists(strXMLFile) Then

                mobjParagraphs = Nothing

                mobjParagraphs = New ParagraphCollection

                'Read the XML file
                mobjParagraphs.ReadXml(strXMLFile)

                'Check to see if dataset contains data
                If Not IsNothing(mobjParagraphs) Then

                    If mobjParagraphs.Paragraphs.Rows.Count > 0 Then
                        udParagraphNumber.Enabled = True
                        ' Maximum is set before Value is used as an index, so the selected number
                        ' cannot point past the last row of a shrunken collection.
                        udParagraphNumber.Maximum = mobjParagraphs.Paragraphs.Rows.Count
                        ' The up-down value is one-based, so value 1 reads row 0.
                        objParagraph = CType(mobjParagraphs.Paragraphs.Rows(udParagraphNumber.Value - 1), ParagraphCollection.ParagraphCollectionRow)
                        rtfParagraph.Text = objParagraph.Paragraph
                        cmdStart.Enabled = True

                    Else
                        rtfParagraph.Text = ""
                        udParagraphNumber.Enabled = False
                        cmdStart.Enabled = False
                        cmdStop.Enabled = False

                    End If

                Else
                    rtfParagraph.Text = ""
                    udParagraphNumber.Enabled = False
                    cmdStart.Enabled = False
                    cmdStop.Enabled = False

                End If

            Else
                rtfParagraph.Text = ""
                udParagraphNumber.Enabled = False
                cmdStart.Enabled = False
                cmdStop.Enabled = False

            End If


        Catch ex As Exception
            Throw ex

        End Try


    End Sub

    ''' <summary>
    ''' Shows the chosen paragraph and resets all of its formatting to plain black text in the entry
    ''' box's font, clearing colours and underlines left by an earlier practice.
    ''' </summary>
    Private Sub udParagraphNumber_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles udParagraphNumber.ValueChanged

        Try

            'Check to see if dataset contains data
            If Not IsNothing(mobjParagraphs) Then

                'Make sure we have enough paragraphs
                If udParagraphNumber.Value <= mobjParagraphs.Paragraphs.Rows.Count Then
                    ' Value is one-based; e.g. 3 reads row index 2.
                    rtfParagraph.Text = mobjParagraphs.Paragraphs.Rows(udParagraphNumber.Value - 1).Item("Paragraph").ToString

                    'If the user scrolls past the last paragraph we get an IndexOutOfBoundsException when
                    'the cursor tries to select text that doesn't exist.
                    'I solved it by checking to see if we have enough paragraphs before setting the 
                    'text of the richtextbox and trying to select all the text.
                    rtfParagraph.SelectAll()
                    rtfParagraph.SelectionFont = New System.Drawing.Font(txtEnteredParagraph.Font, FontStyle.Regular)
                    rtfParagraph.SelectionColor = Color.Black
                    ' Collapses the selection to the start so nothing stays highlighted.
                    rtfParagraph.Select(0, 0)

                End If

            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub frmParagraphLesson_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        Try
            ' Assumes the MDI parent is frmMain; a failed cast ends up in the message box below.
            CType(MdiParent, frmMain).StatusBar.progressBar.Value = 0
            RemoveForm(Me)
            Me.Dispose()

        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try

    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Starts the pre-typing countdown and clears earlier results, so each practice begins with an
    ''' empty result list.
    ''' </summary>
    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click

        Try

            ' lblStatus shows 3 to match; the practice opens on the third CountToStart tick.
            mCountDown = 3
            mParagraphResults = Nothing
            lblStatus.Visible = True
            lblStatus.Text = "3"
            lblStatus.ForeColor = Color.Black
            lblPracticeSaved.Visible = False

            'Store the current paragraph number
            mintCurrentParagraphPos = CType(udParagraphNumber.Value, Integer)

            'Start the paragraph
            CountToStart.Start()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Each tick lowers the countdown: 3 to 2 shows "2", 2 to 1 shows "1", and 1 to 0 shows a green
    ''' "Go!" and calls StartPractice, which stops this timer.
    ''' </summary>
    Private Sub CountToStart_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CountToStart.Tick

        mCountDown -= 1
        lblStatus.Visible = True

        'Check to see if we should start the tutorials
        If mCountDown = 0 Then

            lblStatus.ForeColor = Color.Green

            lblStatus.Text = "Go!"

            Call StartPractice()

        Else
            lblStatus.Text = mCountDown.ToString

        End If

    End Sub

    ''' <summary>
    ''' Stops the countdown, opens the entry box and locks paragraph selection for the practice. It
    ''' zeroes every counter, resets the paragraph's formatting, snapshots its RTF, restarts the
    ''' elapsed timer, records the start time and raises mTestingInProgress.
    ''' </summary>
    Private Sub StartPractice()

        Try

            CountToStart.Stop()
            Enable_Disable_Textbox(Me.txtEnteredParagraph, True)
            cmdChangeParagraphs.Enabled = False
            udParagraphNumber.Enabled = False
            mElapsedTime = 0
            mTypingPos = 0
            mLinesTyped = 0
            mTotalChars = 0
            mErrorCount = 0

            lblWPM_TopProgress.Width = 0
            lblCurrentWPM.Text = ""
            lblTimeElapsed.Text = ""


            'Default the font
            Dim fntCorrectTextFont As Font = New Font(rtfParagraph.Font, FontStyle.Regular)

            '--De-select all the text in the divs rtfParagraph, so you are back to the beginning
            rtfParagraph.SelectAll()
            rtfParagraph.SelectionColor = Color.Black    'First handles the color
            rtfParagraph.SelectionFont = fntCorrectTextFont  'Second handles the font style (bold) which we don't need to change 
            ' Taken after the reset, so the stored expected paragraph carries none of the colours
            ' from an earlier attempt.
            mCurrentParagraph = rtfParagraph.Rtf

            rtfParagraph.SelectionLength = 0    '--Length zero
            rtfParagraph.Select()   '--Select it


            'Init Elapsed timer
            ElapsedTime.Stop()
            ' ElapsedTime_Tick counts each tick as one second, so the interval must stay at 1000
            ' ms for the label to be right.
            ElapsedTime.Interval = 1000
            ElapsedTime.Start()

            'Init entered text
            txtEnteredParagraph.Text = ""
            txtEnteredParagraph.Focus()


            lblElapsed.Visible = True
            lblTimeElapsed.Visible = True

            'Enable cmdStop
            cmdStart.Enabled = False
            cmdStop.Enabled = True

            'Store the date/time
            mParagraphStart = Now

            ' Raised last, after the entry box has been cleared, so clearing it does not reach the
            ' TextChanged marking as a typed character; mParagraphStart is the base for all WPM
            ' and result times.
            mTestingInProgress = True


        Catch ex As Exception
            Throw ex

        End Try


    End Sub

    Private Sub ElapsedTime_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ElapsedTime.Tick

        Dim intWPM As Integer

        Try
            ' One tick per second (Interval 1000). From 660 seconds the minutes and seconds are
            ' worked out from the count.
            mElapsedTime += 1

            ' Under a minute the label shows seconds only, e.g. 45 gives "45 seconds".
            If mElapsedTime < 60 Then
                lblTimeElapsed.Text = CStr(mElapsedTime) & " seconds"

            ElseIf mElapsedTime >= 60 And mElapsedTime < 120 Then
                If mElapsedTime - 60 = 0 Then
                    'Exactly one minute
                    lblTimeElapsed.Text = "1 Minute"

                Else
                    lblTimeElapsed.Text = "1 Minute, " & CStr(mElapsedTime - 60) & " seconds"

                End If


            ElseIf mElapsedTime >= 120 And mElapsedTime < 180 Then
                If mElapsedTime - 120 = 0 Then
                    'Exactly two minutes
                    lblTimeElapsed.Text = "2 Minutes"

                Else
                    lblTimeElapsed.Text = "2 Minutes, " & CStr(mElapsedTime - 120) & " seconds"

                End If


            ElseIf mElapsedTime >= 180 And mElapsedTime < 240 Then
                If mElapsedTime - 180 = 0 Then
                    'Exactly three minutes
                    lblTimeElapsed.Text = "3 Minutes"

                Else
                    lblTimeElapsed.Text = "3 Minutes, " & CStr(mElapsedTime - 180) & " seconds"

                End If


            ElseIf mElapsedTime >= 240 And mElapsedTime < 300 Then
                If mElapsedTime - 240 = 0 Then
                    'Exactly four minutes
                    lblTimeElapsed.Text = "4 Minutes"

                Else
                    lblTimeElapsed.Text = "4 Minutes, " & CStr(mElapsedTime - 240) & " seconds"

                End If


            ElseIf mElapsedTime >= 300 And mElapsedTime < 360 Then
                If mElapsedTime - 300 = 0 Then
                    'Exactly five minutes
                    lblTimeElapsed.Text = "5 Minutes"

                Else
                    lblTimeElapsed.Text = "5 Minutes, " & CStr(mElapsedTime - 300) & " seconds"

                End If

            ElseIf mElapsedTime >= 360 And mElapsedTime < 420 Then
                If mElapsedTime - 360 = 0 Then
                    'Exactly six minutes
                    lblTimeElapsed.Text = "6 Minutes"

                Else
                    lblTimeElapsed.Text = "6 Minutes, " & CStr(mElapsedTime - 360) & " seconds"

                End If


            ElseIf mElapsedTime >= 420 And mElapsedTime < 480 Then
                If mElapsedTime - 420 = 0 Then
                    'Exactly seven minutes
                    lblTimeElapsed.Text = "7 Minutes"

                Else
                    lblTimeElapsed.Text = "7 Minutes, " & CStr(mElapsedTime - 420) & " seconds"

                End If


            ElseIf mElapsedTime >= 480 And mElapsedTime < 540 Then
                If mElapsedTime - 480 = 0 Then
                    'Exactly eight minutes
                    lblTimeElapsed.Text = "8 Minutes"

                Else
                    lblTimeElapsed.Text = "8 Minutes, " & CStr(mElapsedTime - 480) & " seconds"

                End If


            ElseIf mElapsedTime >= 540 And mElapsedTime < 600 Then
                If mElapsedTime - 540 = 0 Then
                    'Exactly nine minutes
                    lblTimeElapsed.Text = "9 Minutes"

                Else
                    lblTimeElapsed.Text = "9 Minutes, " & CStr(mElapsedTime - 540) & " seconds"

                End If


            ElseIf mElapsedTime >= 600 And mElapsedTime < 660 Then
                If mElapsedTime - 600 = 0 Then
                    'Exactly ten minutes
                    lblTimeElapsed.Text = "10 Minutes"

                Else
                    lblTimeElapsed.Text = "10 Minutes, " & CStr(mElapsedTime - 600) & " seconds"

                End If

            ElseIf mElapsedTime Mod 60 = 0 Then
                ' Whole minutes past ten, e.g. 720 gives "12 Minutes".
                lblTimeElapsed.Text = CStr(mElapsedTime \ 60) & " Minutes"

            Else
                ' E.g. 725 gives 725 \ 60 = 12 and 725 Mod 60 = 5, so "12 Minutes, 5 seconds".
                lblTimeElapsed.Text = CStr(mElapsedTime \ 60) & " Minutes, " & CStr(mElapsedTime Mod 60) & " seconds"

            End If


            ' Uses real elapsed seconds, so the reading keeps falling between keystrokes when the
            ' learner pauses.
            intWPM = Calculate_WPM(mTotalChars, mErrorCount, Now.Subtract(mParagraphStart).TotalSeconds)

            If intWPM > 0 Then
                If intWPM <= 125 Then
                    ' Scaled to the 125 WPM full width, e.g. 50 WPM on a 250-pixel back bar gives
                    ' 100 pixels.
                    lblWPM_TopProgress.Width = CInt((intWPM / 125 * lblWPM_BackProgress.Width))
                Else
                    ' Anything above 125 WPM fills the bar.
                    lblWPM_TopProgress.Width = lblWPM_BackProgress.Width

                End If

                lblCurrentWPM.Text = intWPM.ToString & " WPM"

            Else
                ' A result of zero or less empties the bar and blanks the text here; TextChanged
                ' shows "too many errors!" in the same case.
                lblWPM_TopProgress.Width = 0
                lblCurrentWPM.Text = ""

            End If


        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Handles each edit during a practice by comparing the last character of the entry with the
    ''' expected character at mTypingPos and colouring that character grey (match) or red (miss). It
    ''' then updates the counters and WPM bar, moves a blue underlined marker onto the next
    ''' character, and ends the practice when the position reaches the paragraph length. One event
    ''' advances exactly one position.
    ''' </summary>
    Private Sub txtEnteredParagraph_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEnteredParagraph.TextChanged

        Dim intWPM As Integer
        Dim objResult As ParagraphTutorResults.ParagraphResult
        Dim strReversedString As String

        Try

            If mTestingInProgress Then

                ' Selects the single expected character that this keystroke is judged against.
                rtfParagraph.SelectionStart = mTypingPos
                rtfParagraph.SelectionLength = 1
                rtfParagraph.Select()

                'Strip off the last character.  The reason we have to do this convoluted
                'way of reversing the string is that the user may be backspacing - in which
                'case, either we're first striping off the last character (on backspaces) or
                'the last character in the reversed string is really the last character on 
                'non-backspaces

                strReversedString = StrReverse(txtEnteredParagraph.Text)

                'Compare this entered char with the corresp char in the expected para
                'now that we didn't get the last character in the reversed string
                mTotalChars += 1
                ' The first character of the reversed entry is the last one typed, e.g. entry "Th"
                ' reverses to "hT", so "h" is compared with the expected character at position 1.
                If rtfParagraph.SelectedText = Mid(strReversedString, 1, 1) Then

                    'Determine the color of correct characters
                    rtfParagraph.SelectionColor = Color.FromArgb(75, 75, 75)
                    lblStatus.Visible = False
                    picCorrect.Visible = True
                    picIncorrect.Visible = False

                Else
                    rtfParagraph.SelectionColor = Color.Red
                    ' Each miss is counted against the WPM result.
                    mErrorCount += 1
                    lblStatus.Visible = False
                    picIncorrect.Visible = True
                    picCorrect.Visible = False

                End If


                ' Recomputed on every keystroke as well as on every timer tick.
                intWPM = Calculate_WPM(mTotalChars, mErrorCount, Now.Subtract(mParagraphStart).TotalSeconds)

                If intWPM > 0 Then
                    If intWPM <= 125 Then
                        lblWPM_TopProgress.Width = CInt((intWPM / 125 * lblWPM_BackProgress.Width))
                    Else
                        lblWPM_TopProgress.Width = lblWPM_BackProgress.Width

                    End If

                    lblCurrentWPM.Text = intWPM.ToString & " WPM"

                Else
                    lblWPM_TopProgress.Width = 0
                    ' A WPM of zero or less here means the errors outweigh the typed characters.
                    lblCurrentWPM.Text = "too many errors!"

                End If

                '--Choose a new font 
                rtfParagraph.SelectionFont = New Font(rtfParagraph.Font, FontStyle.Regular)

                ' Advanced whether the character matched or not, so a wrong key still moves on.
                mTypingPos += 1

                '--Select the next character
                rtfParagraph.SelectionStart = mTypingPos


                '--We always make this length 1
                rtfParagraph.SelectionLength = 1

                '--Move cursor to this character (We can only see the color of a selected character)
                rtfParagraph.SelectionColor = Color.Blue
                ' The next character is shown in blue and underlined as the typing marker; a
                ' selection is required to colour it.
                rtfParagraph.Select()

                '--Select a new font 
                rtfParagraph.SelectionFont = New Font(rtfParagraph.Font, FontStyle.Underline)

                '--If typepos is equal to the length of the rtf then we have reached end of paragraph
                If mTypingPos = Me.rtfParagraph.Text.Length Then

                    mLinesTyped += 1

                    ' Built the same way as in cmdStop_Click, but only once the whole paragraph
                    ' has been typed.
                    objResult = New ParagraphTutorResults.ParagraphResult

                    objResult.StartTime = mParagraphStart
                    objResult.EndTime = Now
                    objResult.EnteredParagraph = txtEnteredParagraph.Text
                    ' Kept as RTF; the results code turns it back into plain text through a
                    ' RichTextBox.
                    objResult.ExpectedParagraph = mCurrentParagraph

                    If IsNothing(mParagraphResults) Then
                        mParagraphResults = New ParagraphTutorResults.ParagraphResults
                    End If

                    mParagraphResults.Add(objResult)

                    rtfParagraph.SelectionLength = 0
                    rtfParagraph.Select()

                    ' FinishTest clears mTestingInProgress, so later edits to the entry box are
                    ' not marked.
                    Call FinishTest()

                Else
                    'Deselect the last character
                    rtfParagraph.SelectionLength = 0
                    rtfParagraph.Select()
                    ' Focus is returned to the entry box so typing can continue straight after the
                    ' selection change.
                    txtEnteredParagraph.Focus()

                End If

            End If

        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try

    End Sub
    ''' <summary>
    ''' Records the attempt as typed so far, with the current time as its end, and finishes the
    ''' practice early.
    ''' </summary>
    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        Dim objResult As ParagraphTutorResults.ParagraphResult

        Try

            objResult = New ParagraphTutorResults.ParagraphResult

            objResult.StartTime = mParagraphStart
            objResult.EndTime = Now
            objResult.EnteredParagraph = txtEnteredParagraph.Text
            objResult.ExpectedParagraph = mCurrentParagraph

            If IsNothing(mParagraphResults) Then
                mParagraphResults = New ParagraphTutorResults.ParagraphResults
            End If

            mParagraphResults.Add(objResult)

            Call FinishTest()

        Catch ex As Exception
            Throw ex

        End Try

    End Sub

    ''' <summary>
    ''' Hides the live indicators, resets the saved flag so the new result can be saved, closes the
    ''' entry box, and stops the timer. It offers the results tab, then re-enables paragraph
    ''' selection and Start.
    ''' </summary>
    Private Sub FinishTest()

        Try

            lblStatus.Visible = False
            picCorrect.Visible = False
            picIncorrect.Visible = False

            'Set flag to false
            mblnPracticeSaved = False

            'Disable textbox
            Enable_Disable_Textbox(Me.txtEnteredParagraph, False)

            ElapsedTime.Stop()

            If MsgBox("Your finished!" & ControlChars.CrLf & ControlChars.CrLf & "Would you like to see your results?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Changing SelectedIndex raises tbParagraph_SelectedIndexChanged, which builds the
                ' results display.
                tbParagraph.SelectedIndex = 1

            End If

            cmdChangeParagraphs.Enabled = True
            udParagraphNumber.Enabled = True
            cmdStart.Enabled = True
            cmdStop.Enabled = False


            'Set Variables
            mElapsedTime = 0

            txtEnteredParagraph.Focus()

            ' Cleared last, so keystroke handling stays off until a new countdown completes.
            mTestingInProgress = False


        Catch ex As Exception
            Throw ex

        End Try


    End Sub

    ''' <summary>
    ''' Backspace is left unhandled at key-down during a practice; the KeyPress handler below still
    ''' suppresses the backspace character itself.
    ''' </summary>
    Private Sub txtEnteredParagraph_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEnteredParagraph.KeyDown

        Try

            If mTestingInProgress Then
                'If user hits the backspace key - enable it using the keydown event
                If (e.KeyValue = Keys.Back) Then
                    e.Handled = False

                End If

            End If
        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try

    End Sub

    Private Sub txtEnteredParagraph_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEnteredParagraph.KeyPress

        Try
            'Disable the backspace key
            If Asc(e.KeyChar) = 8 Then
                ' Char 8 is backspace; handling it stops the text box from deleting, so the entry
                ' only grows and stays in step with mTypingPos.
                e.Handled = True
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' On the results tab, every stored result is split into words and summed into mWords and a
    ''' total duration. The grid, counts, percentages and WPM are then filled, and Save is enabled
    ''' when allowed. Leaving the tab disables Save and drops mWords. The first tab is disabled
    ''' while this runs and re-enabled at the end.
    ''' </summary>
    Private Sub tbParagraph_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbParagraph.SelectedIndexChanged
        Dim i As Integer
        Dim dblTotalSeconds As Double
        Dim intCorrect As Integer
        Dim intIncorrect As Integer
        Dim objTime As System.TimeSpan
        Dim objWord As ManageWords.Word
        Dim objSummary As WordSummary
        Dim objNewRow As WordSummary.WordSummaryRow
        Dim strEnteredParagraph As String
        Dim strExpectedParagraph As String

        Try

            tbParagraph.TabPages(0).Enabled = False

            If tbParagraph.SelectedIndex = 1 Then
                With Me
                    'Init variables
                    i = 0

                    ' Starts from the tick-based elapsed text; DisplayParagraphResults replaces it
                    ' with an exact duration when a result exists.
                    .lblTotalTime.Text = .lblTimeElapsed.Text

                    'Handle results
                    If Not IsNothing(mParagraphResults) Then

                        'Count results
                        Do While i < mParagraphResults.Count

                            ' Each result adds its words to mWords and its duration to the running
                            ' total.
                            strExpectedParagraph = mParagraphResults(i).ExpectedParagraph
                            strEnteredParagraph = mParagraphResults(i).EnteredParagraph

                            objTime = mParagraphResults(i).EndTime.Subtract(mParagraphResults(i).StartTime)

                            'Add to running total
                            dblTotalSeconds += objTime.TotalSeconds

                            'Count them
                            CountWordResults(strExpectedParagraph, strEnteredParagraph)

                            ' All stored results are processed in order.
                            i += 1
                        Loop

                    End If


                    'Display results
                    If Not IsNothing(mWords) Then

                        ' One grid row per counted word, holding the word and whether it was found
                        ' in the entry.
                        objSummary = New WordSummary

                        'Loop through each word for display
                        For Each objWord In mWords

                            objNewRow = objSummary.WordSummaryTable.NewWordSummaryRow
                            objNewRow.Word = objWord.Word
                            objNewRow.Result = objWord.Correct

                            objSummary.WordSummaryTable.AddWordSummaryRow(objNewRow)

                            'Increment counters
                            If objWord.Correct Then
                                intCorrect += 1

                            Else
                                intIncorrect += 1

                            End If

                        Next

                        .lblCorrectWords.Text = CStr(intCorrect)
                        .lblIncorrectWords.Text = CStr(intIncorrect)

                        ' WPM = (entered characters / 5 - wrong words) x 60 / total seconds, using
                        ' the last result's entry; e.g. 250 characters, 2 wrong words and 60 s
                        ' give (50 - 2) x 1 = 48.
                        .lblWPM.Text = CStr(CInt(((strEnteredParagraph.Length / 5) - intIncorrect) * (60 / dblTotalSeconds)))

                        ' E.g. 8 correct and 2 wrong give 80.00% and 20.00%.
                        .lblCorrectWordPercent.Text = Format(intCorrect / (intCorrect + intIncorrect), "##0.00%")
                        .lblIncorrectWordPercent.Text = Format(intIncorrect / (intCorrect + intIncorrect), "##0.00%")

                        If Not IsNothing(objSummary) Then
                            .dgWordSummary.DataSource = objSummary.WordSummaryTable

                            'Format the data grid
                            FormatWordSummaryGrid(.dgWordSummary, objSummary.WordSummaryTable.TableName, True)
                        End If

                    End If

                    ' Hidden here; DisplayParagraphResults shows it again, with its own WPM
                    ' figure, only when that figure is above zero.
                    lblWPM.Visible = False
                    lblWPMLabel.Visible = False

                    Call DisplayParagraphResults()

                    ' Save is enabled only when the results tab is enabled, a result exists, the
                    ' practice is unsaved and the first result has entered text. When it is
                    ' already saved the button keeps its state, which leaving this tab sets to
                    ' disabled.
                    If tbParagraph.TabPages(1).Enabled Then
                        If IsNothing(mParagraphResults) Then
                            cmdSave.Enabled = False
                        Else
                            If Not mblnPracticeSaved Then
                                If mParagraphResults.Count > 0 Then
                                    If mParagraphResults(0).EnteredParagraph <> "" Then
                                        cmdSave.Enabled = True
                                    Else
                                        cmdSave.Enabled = False
                                    End If
                                Else
                                    cmdSave.Enabled = False
                                End If
                            End If
                        End If
                    Else
                        cmdSave.Enabled = False
                    End If
                End With
            Else
                cmdSave.Enabled = False
                ' Dropping the list makes the next visit rebuild it from the current results.
                mWords = Nothing
            End If

            dgWordSummary.Enabled = True
            tbParagraph.TabPages(0).Enabled = True

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub


        End Try

    End Sub

    ''' <summary>
    ''' Shows the first stored result: its expected RTF, the entry as marked by
    ''' Paragraphs.MarkParagraph, that object's WPM figure with the target badge, and the exact
    ''' duration. It then recounts correct and incorrect words for the displayed paragraph only.
    ''' </summary>
    Private Sub DisplayParagraphResults()

        Dim objResult As ParagraphTutorResults.ParagraphResult
        Dim objParagraphs As Paragraphs
        Dim objWord As ManageWords.Word
        Dim dblCorrectWords As Double
        Dim dblIncorrectWords As Double
        Dim strHours As String
        Dim strMinutes As String
        Dim strSeconds As String
        Dim strMilliseconds As String

        Try


            If Not IsNothing(mParagraphResults) Then
                If mParagraphResults.Count > 0 Then

                    objResult = CType(mParagraphResults(0), ParagraphTutorResults.ParagraphResult)

                    ' The stored expected text is RTF, so it is assigned to Rtf rather than Text.
                    rtfExpectedResults.Rtf = objResult.ExpectedParagraph

                    objParagraphs = New Paragraphs

                    ' MarkParagraph gets the entered and expected text, the display font and the
                    ' attempt's seconds; its returned RTF fills the entered-results box, and its
                    ' WPM property is read next.
                    rtfEnteredResults.Rtf = objParagraphs.MarkParagraph(objResult.EnteredParagraph, objResult.ExpectedParagraph, rtfEnteredResults.Font, objResult.EndTime.Subtract(objResult.StartTime).TotalSeconds, True)

                    If objParagraphs.WPM > 0 Then
                        lblWPM.Visible = True
                        lblWPMLabel.Visible = True
                        lblWPM.Text = CStr(objParagraphs.WPM)

                        If gintTargetWPM > 0 Then
                            ' The badge shows only when a positive target is set and reached.
                            If objParagraphs.WPM >= gintTargetWPM Then
                                picAchievedWPM.Visible = True
                            Else
                                picAchievedWPM.Visible = False
                            End If

                        Else
                            picAchievedWPM.Visible = False

                        End If

                    Else
                        lblWPM.Visible = False
                        lblWPMLabel.Visible = False
                        picAchievedWPM.Visible = False

                    End If

                    objParagraphs = Nothing

                    'Format and give the total time
                    strHours = CStr(objResult.EndTime.Subtract(objResult.StartTime).Hours)
                    'check for two zeros to append
                    If strHours.Length = 1 Then strHours = "0" & strHours
                    strMinutes = CStr(objResult.EndTime.Subtract(objResult.StartTime).Minutes)
                    If strMinutes.Length = 1 Then strMinutes = "0" & strMinutes
                    strSeconds = CStr(objResult.EndTime.Subtract(objResult.StartTime).Seconds)
                    If strSeconds.Length = 1 Then strSeconds = "0" & strSeconds
                    strMilliseconds = CStr(objResult.EndTime.Subtract(objResult.StartTime).Milliseconds)
                    If strMilliseconds = "0" Then strMilliseconds = "00"

                    ' Hours and minutes are dropped when zero; e.g. a span of 65.042 s gives
                    ' minutes "01", seconds "05" and 42 ms, shown as "01:05.042 minutes".
                    If strHours = "00" Then
                        If strMinutes = "00" Then
                            lblTotalTime.Text = strSeconds & "." & Format(CInt(strMilliseconds), "000") & " seconds"
                        Else
                            lblTotalTime.Text = strMinutes & ":" & strSeconds & "." & Format(CInt(strMilliseconds), "000") & " minutes"
                        End If
                    Else
                        lblTotalTime.Text = strHours & ":" & strMinutes & ":" & strSeconds & "." & Format(CInt(strMilliseconds), "000") & " hours"
                    End If

                End If
            End If

            ' Only words whose Sentence equals the displayed plain text are counted, so with
            ' several results these labels show the first paragraph's figures and overwrite the
            ' totals from the tab handler.
            If Not IsNothing(mWords) Then
                For Each objWord In mWords

                    'Get the expected word for our given sentence
                    If objWord.Sentence = rtfExpectedResults.Text Then
                        If objWord.Correct Then
                            dblCorrectWords += 1
                        Else
                            dblIncorrectWords += 1
                        End If

                    End If

                Next

                lblCorrectWords.Text = CStr(dblCorrectWords)
                lblIncorrectWords.Text = CStr(dblIncorrectWords)
                lblCorrectWordPercent.Text = Format(dblCorrectWords / (dblCorrectWords + dblIncorrectWords), "##0.00%")
                lblIncorrectWordPercent.Text = Format(dblIncorrectWords / (dblCorrectWords + dblIncorrectWords), "##0.00%")

            End If


        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub

        End Try

    End Sub

    ''' <summary>
    ''' Splits the plain expected text on single spaces, and an empty piece from two spaces in a row
    ''' is recorded as "(Space)". A word counts as correct if it occurs anywhere in the entered text
    ''' at a word start with a space after it (first word), with a space on both sides (middle words)
    ''' or at a word start (last word); its position is not checked. Example: expected "the cat sat" with entered "sat the cat"
    ''' marks "the" and "sat" correct and "cat" wrong.
    ''' </summary>
    Private Sub CountWordResults(ByVal strExpectedParagraph As String, ByVal strEnteredParagraph As String)

        Dim i As Integer
        Dim intLen As Integer
        Dim intWordCount As Integer
        Dim objTempParagraph As RichTextBox
        Dim strTempWord As String
        Dim strExpectedText As String
        Dim objWord As ManageWords.Word

        Try

            ' Created on first use and shared across calls, so words of every processed result
            ' accumulate in the one list.
            If IsNothing(mWords) Then
                mWords = New ManageWords.Words
            End If

            'Need to do this or can't assign RTF text to str variable!
            objTempParagraph = New RichTextBox

            ' Loading the RTF into a temporary box is how the plain text is obtained.
            objTempParagraph.Rtf = strExpectedParagraph

            'Get the string
            strExpectedText = objTempParagraph.Text

            ' Under Mono the text read back from RTF ends in a line feed, which is no part of the last word.
            intLen = Len(strExpectedText.TrimEnd(ControlChars.Cr, ControlChars.Lf))

            ' Mid is one-based, so the scan runs from 1 to intLen.
            i = 1

            Do While i <= intLen

                'Get the next word
                If Mid(strExpectedText, i, 1) <> " " Then
                    strTempWord &= Mid(strExpectedText, i, 1)

                Else

                    objWord = New ManageWords.Word

                    If strTempWord = "" Then
                        strTempWord = "(Space)"
                    End If

                    objWord.Word = strTempWord

                    'Check to see if word exists in entered sentence
                    ' A space is put in front of the entry, so the first word matches at its start
                    ' but not as the end of another word.
                    If intWordCount = 0 Then
                        If InStr(Chr(32) & strEnteredParagraph, Chr(32) & strTempWord & Chr(32)) > 0 Then
                            objWord.Correct = True
                        End If

                    Else
                        ' After the first word, a match needs a space on both sides in the entry
                        ' itself.
                        If InStr(strEnteredParagraph, Chr(32) & strTempWord & Chr(32)) > 0 Then
                            objWord.Correct = True
                        End If

                    End If

                    intWordCount += 1

                    ' Sentence ties the word to its paragraph; DisplayParagraphResults and
                    ' SaveResults select words by comparing it with the paragraph's plain text.
                    objWord.Sentence = strExpectedText

                    mWords.Add(objWord)

                    strTempWord = ""

                End If

                ' The last character also closes the current word, since no space follows it; e.g.
                ' "the cat sat" at i = 11 appends "t" and then records "sat".
                If i = intLen Then

                    objWord = New ManageWords.Word

                    objWord.Word = strTempWord

                    ' With the space in front of the entry, the only word of a one-word paragraph
                    ' matches too.
                    If InStr(Chr(32) & strEnteredParagraph, Chr(32) & strTempWord) > 0 Then
                        objWord.Correct = True

                    End If

                    objWord.Sentence = strExpectedText

                    mWords.Add(objWord)

                    strTempWord = ""

                End If

                i += 1

            Loop

        Catch ex As Exception
            Throw ex

        Finally
            ' Disposed even when an exception is rethrown.
            If Not IsNothing(objTempParagraph) Then
                objTempParagraph.Dispose()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Saving happens only under an MDI parent named frmMain. The profile loop shows the profile
    ''' screen until the parent's UserName is a real name or the learner declines; results are
    ''' written only in the first case.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        Dim blnContinue As Boolean
        Dim blnProfileMessage As Boolean
        Dim frmProfileDialog As frmProfile

        Try

            If Not IsNothing(mParagraphResults) Then
                If MdiParent.Name = "frmMain" Then

                    'Call frmProfile to get settings
                    frmProfileDialog = New frmProfile
                    blnContinue = True
                    ' "Guest" and an empty name both count as no profile. The profile screen is
                    ' shown again until a real name is set or the learner declines, and the first
                    ' notice appears only once, through blnProfileMessage.
                    Do While blnContinue And (CType(MdiParent, frmMain).UserName = "" Or _
                                             CType(MdiParent, frmMain).UserName = "Guest")
                        If Not blnProfileMessage Then
                            MsgBox("You have not set a profile for this practice." & _
                                   ControlChars.CrLf & ControlChars.CrLf & "Please select and existing " & _
                                   "profile or create a new profile using the following screen.", _
                                   MsgBoxStyle.Information)
                        End If

                        blnProfileMessage = True
                        ' The same dialog instance is reused on every pass of the loop and
                        ' disposed in Finally.
                        frmProfileDialog.MDIForm(MdiParent)
                        frmProfileDialog.ShowDialog(Me)

                        'If user doesn't want to set profile then exit
                        If CType(MdiParent, frmMain).UserName = "Guest" Or _
                           CType(MdiParent, frmMain).UserName = "" Then
                            If MsgBox("You have still not set a profile." & _
                                      ControlChars.CrLf & ControlChars.CrLf & _
                                      "Would you like to try setting a profile?", _
                                      MsgBoxStyle.YesNo, "No Profile") = MsgBoxResult.No Then
                                blnContinue = False
                            End If
                        End If
                    Loop

                    'Save the results
                    If CType(MdiParent, frmMain).UserName <> "" And _
                       CType(MdiParent, frmMain).UserName <> "Guest" Then
                        ' Reached after the learner declines as well, so this check is what
                        ' prevents a save without a profile.
                        Call SaveResults()
                    End If

                End If
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub

        Finally
            If Not IsNothing(frmProfileDialog) Then
                frmProfileDialog.Dispose()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Loads the existing results file if there is one and adds a Profile row for the current user.
    ''' Under it go a Practice row built from the result labels, one Paragraphs row per stored
    ''' result, and Words rows for each paragraph's words. The whole dataset is then written back to
    ''' the same file. The saved flag blocks a second write of the same practice.
    ''' </summary>
    Private Sub SaveResults()

        Dim objRow As SavedResults_Paragraph.PracticeRow
        Dim objResultSet As SavedResults_Paragraph
        Dim objProfile As SavedResults_Paragraph.ProfileRow
        Dim objParagraphRow As SavedResults_Paragraph.ParagraphsRow
        Dim objResult As ParagraphTutorResults.ParagraphResult
        Dim fileName As String
        Dim objTempParagraph As RichTextBox
        Dim objWord As ManageWords.Word
        Dim objWordRow As SavedResults_Paragraph.WordsRow

        Try

            If Not mblnPracticeSaved Then
                objResultSet = New SavedResults_Paragraph()

                fileName = Application.StartupPath & "\Results\TutorResults_Paragraph.xml"

                ' Without an existing file the dataset starts empty and the write creates the
                ' file.
                If IO.File.Exists(fileName) Then
                    objResultSet.ReadXml(fileName)

                End If

                'Set the profile information
                objProfile = objResultSet.Profile.NewProfileRow
                ' A new profile row is added on every save, even for a name already in the file.
                objProfile.ProfileName = CType(MdiParent, frmMain).UserName
                objResultSet.Profile.AddProfileRow(objProfile)

                objRow = objResultSet.Practice.NewPracticeRow()
                objRow.TotalTime = lblTotalTime.Text
                ' Round-tripping through the culture's default string drops the fraction of a
                ' second.
                objRow.PracticeDateTime = CDate(Now.ToString)
                objRow.CorrectWordCount = lblCorrectWords.Text
                objRow.IncorrectWordCount = lblIncorrectWords.Text

                ' A non-numeric label, e.g. an empty one, is stored as "N/A".
                If IsNumeric(Me.lblWPM.Text) Then
                    objRow.WPM = Me.lblWPM.Text
                Else
                    objRow.WPM = "N/A"
                End If

                'Set the parent relationship to the profile AFTER we've assigned values
                objRow.SetParentRow(objProfile)
                ' Added only after its parent link is set.
                objResultSet.Practice.AddPracticeRow(objRow)

                For Each objResult In mParagraphResults

                    objParagraphRow = objResultSet.Paragraphs.NewParagraphsRow()

                    objTempParagraph = New RichTextBox

                    ' Converted to plain text so the row stores readable text and can be compared
                    ' with each word's Sentence, which came from the same conversion.
                    objTempParagraph.Rtf = objResult.ExpectedParagraph

                    objParagraphRow.EnteredParagraph = objResult.EnteredParagraph
                    objParagraphRow.ExpectedParagraph = objTempParagraph.Text
                    ' Stored both as TimeSpan text, e.g. "00:01:05.0420000", and as total seconds,
                    ' e.g. "65.042".
                    objParagraphRow.ParagraphTime = objResult.EndTime.Subtract(objResult.StartTime).ToString
                    objParagraphRow.ParagraphTotalSeconds = objResult.EndTime.Subtract(objResult.StartTime).TotalSeconds.ToString
                    ' Each paragraph row is a child of this practice row.
                    objParagraphRow.SetParentRow(objRow)
                    objResultSet.Paragraphs.AddParagraphsRow(objParagraphRow)

                    For Each objWord In mWords
                        If objTempParagraph.Text = objWord.Sentence Then
                            objWordRow = objResultSet.Words.NewWordsRow

                            objWordRow.ExpectedWord = objWord.Word
                            objWordRow.Correct = objWord.Correct
                            ' Words link to their paragraph row, giving the chain Profile,
                            ' Practice, Paragraphs, Words.
                            objWordRow.SetParentRow(objParagraphRow)
                            objResultSet.Words.AddWordsRow(objWordRow)
                        End If
                    Next

                    objTempParagraph.Dispose()
                    objTempParagraph = Nothing

                Next

                ' Rewrites the whole file with the old and new rows together.
                objResultSet.WriteXml(fileName)
                MsgBox("Results saved successfully!", MsgBoxStyle.Information)

                'Flag practice as saved
                mblnPracticeSaved = True

                ' Save is then disabled, and it stays so until the next FinishTest resets the
                ' flag.
                lblPracticeSaved.Visible = True
                cmdSave.Enabled = False

            End If


        Catch ex As Exception
            Throw ex

        End Try

    End Sub

#End Region

End Class
