' Runs the typing part of a sentence practice form: each change in the entry box compares its
' newest character with the character at mTypingPos in the shown sentence, colours it, and updates
' a live WPM bar. When the last character is reached, a sentence result is recorded and the test
' ends. After a test, the first stored result is redrawn with marked words, its time and
' per-sentence word counts. Saving needs a named profile on the frmMain parent. It appends
' profile, practice, sentence and word rows to an XML results file under the startup folder, once
' per practice.
Imports HS.Utilities.Results
Imports System.Drawing.Drawing2D
Imports System.io
Imports HS.Utilities.XmlHandlers


Imports System.Xml
Imports HS.Utilities.XmlHandlers.BaseClasses

Partial Public Class frmSentencePractice
    Inherits System.Windows.Forms.Form

#Region "Properties"

    ''' <summary>
    ''' Shows only the first recorded result (index 0). Its expected text is reset to black in the
    ''' entered box's font before the entered text is marked against it.
    ''' </summary>
    Private Sub DisplaySentenceResults()
        Dim dblCorrectWords, dblIncorrectWords As Double

        Try
            If Not IsNothing(mSentenceResults) Then
                If mSentenceResults.Count > 0 Then
                    Dim SRResult As SentenceTutorResults.SentenceResult = CType(mSentenceResults(0), SentenceTutorResults.SentenceResult)

                    rtfExpected.Rtf = SRResult.ExpectedSentence
                    rtfExpected.SelectAll()
                    rtfExpected.SelectionColor = Color.Black
                    rtfExpected.SelectionFont = rtfEntered.Font
                    rtfExpected.Select(0, 0)
                    Dim oSentences As Sentences = New Sentences
                    ' MarkSentence is given the elapsed seconds between the result's start and end
                    ' times, and oSentences.WPM is read only after this call, so the call must
                    ' stay before the WPM check.
                    rtfEntered.Rtf = oSentences.MarkSentence(SRResult.EnteredSentence, SRResult.ExpectedSentence, rtfEntered.Font, SRResult.EndTime.Subtract(SRResult.StartTime).TotalSeconds, True)
                    ' A WPM of zero or less shows 0 and hides the achievement picture. The picture
                    ' also stays hidden when gintTargetWPM is 0. Example: target 40 and WPM 42
                    ' shows it; WPM 39 hides it.
                    If oSentences.WPM > 0 Then
                        lblWPM.Text = oSentences.WPM

                        If gintTargetWPM > 0 Then
                            If oSentences.WPM >= gintTargetWPM Then
                                picAchievedWPM.Visible = True
                            Else
                                picAchievedWPM.Visible = False
                            End If
                        Else
                            picAchievedWPM.Visible = False
                        End If
                    Else
                        lblWPM.Text = 0
                        picAchievedWPM.Visible = False
                    End If

                    oSentences = Nothing

                    lblSentenceTime.Text = SRResult.EndTime.Subtract(SRResult.StartTime).ToString

                    TotalTime = lblTimeElapsed.Text
                End If

                If Not IsNothing(mWords) Then
                    For Each word As ManageWords.Word In mWords
                        ' Words are matched to the sentence by the plain text of rtfExpected, so
                        ' two sentences with identical text have their words counted together.
                        If word.Sentence = rtfExpected.Text Then
                            If (word.Correct) Then
                                dblCorrectWords += 1
                            Else
                                dblIncorrectWords += 1
                            End If
                        End If
                    Next

                    lblSentenceCorrectWords.Text = dblCorrectWords
                    lblSentenceIncorrectWords.Text = dblIncorrectWords

                    ' Example: 3 correct and 1 incorrect give 75.00% and 25.00%. With no matching
                    ' words, both sums are 0 and the Double division 0/0 gives NaN instead of
                    ' throwing.
                    lblSentenceCorrectWordPercent.Text = Format(dblCorrectWords / (dblCorrectWords + dblIncorrectWords), "##0.00%")
                    lblSentenceIncorrectWordPercent.Text = Format(dblIncorrectWords / (dblCorrectWords + dblIncorrectWords), "##0.00%")
                End If
            End If

        Catch x As Exception
            ' Any error is shown as full exception text and not passed to the caller.
            MsgBox(x.ToString)
        End Try
    End Sub
    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim blnContinue As Boolean
        Dim blnProfileMessage = False
        Dim frmProfileDialog As frmProfile

        Try

            If Not IsNothing(mSentenceResults) Then
                ' The casts of MdiParent to frmMain below depend on this name check.
                If MdiParent.Name = "frmMain" Then

                    frmProfileDialog = New frmProfile

                    blnContinue = True
                    ' This loop repeats until a real profile, not blank and not Guest, is chosen
                    ' or the user declines.
                    While blnContinue And (CType(MdiParent, frmMain).UserName = "" Or CType(MdiParent, frmMain).UserName = "Guest")
                        ' The explanation is shown only on the first pass; later passes only ask
                        ' whether to try again.
                        If Not blnProfileMessage Then
                            MsgBox("You have not set a profile for this practice." & vbCrLf & vbCrLf & "Please select and existing profile or create a new profile using the following screen.", MsgBoxStyle.Information)
                        End If

                        blnProfileMessage = True

                        ' The same dialog instance is shown again on each pass and disposed once,
                        ' in Finally.
                        frmProfileDialog.MDIForm(MdiParent)
                        frmProfileDialog.ShowDialog(Me)

                        If CType(MdiParent, frmMain).UserName = "Guest" Or CType(MdiParent, frmMain).UserName = "" Then
                            If MsgBox("You have still not set a profile." & vbCrLf & vbCrLf & "Would you like to try setting a profile?", MsgBoxStyle.YesNo, "No Profile") = MsgBoxResult.No Then
                                blnContinue = False
                            End If
                        End If
                    End While

                    ' Checked again after the loop because the user may have declined while still
                    ' without a profile, in which case nothing is saved.
                    If CType(MdiParent, frmMain).UserName <> "" And CType(MdiParent, frmMain).UserName <> "Guest" Then
                        SaveResults()
                    End If
                End If
            End If

        Catch x As Exception
            MsgBox(x.ToString)
        Finally
            ' frmProfileDialog stays Nothing when the save branch is skipped, so Dispose is
            ' guarded.
            If Not IsNothing(frmProfileDialog) Then frmProfileDialog.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' mblnPracticeSaved makes saving one-shot: after a successful write the flag is set and the
    ''' button disabled, so later calls do nothing. The existing file is read first so new rows are
    ''' added to earlier sessions.
    ''' </summary>
    Private Sub SaveResults()
        Dim newRow_Profile As SaveResults_Sentence.ProfileRow
        Dim newRow_Practice As SaveResults_Sentence.PracticeRow
        Dim newRow_Sentence As SaveResults_Sentence.SentencesRow
        Dim newRow_Words As SaveResults_Sentence.WordsRow
        Dim dataset_SaveResults As SaveResults_Sentence

        Dim objTempRichBox As RichTextBox

        Try

            If Not mblnPracticeSaved Then
                dataset_SaveResults = New SaveResults_Sentence
                If File.Exists(Application.StartupPath & "\Results\TutorResults_Sentence.xml") Then dataset_SaveResults.ReadXml(Application.StartupPath & "\Results\TutorResults_Sentence.xml")

                ' A new Profile row is created on each save and becomes the parent of the practice
                ' row below.
                newRow_Profile = dataset_SaveResults.Profile.NewProfileRow

                With newRow_Profile
                    .ProfileName = CType(MdiParent, frmMain).UserName
                End With

                dataset_SaveResults.Profile.AddProfileRow(newRow_Profile)

                newRow_Practice = dataset_SaveResults.Practice.NewPracticeRow

                With newRow_Practice
                    ' Totals come from the form's labels, so they must already hold this
                    ' practice's values. WPM is converted from lblWPM's text to Long, which fails
                    ' if that text is not numeric.
                    .TotalTime = lblTotalTime.Text
                    ' Now is turned into text and parsed back, so the current culture is used both
                    ' ways and fractions of a second are dropped.
                    .PracticeDateTime = CDate(Now.ToString)
                    .CorrectWordCount = lblCorrectWords.Text
                    .IncorrectWordCount = lblIncorrectWords.Text
                    .WPM = CType(lblWPM.Text, Long)
                    .SetParentRow(newRow_Profile)
                End With

                dataset_SaveResults.Practice.AddPracticeRow(newRow_Practice)

                For Each oSentenceResult As SentenceTutorResults.SentenceResult In mSentenceResults
                    newRow_Sentence = dataset_SaveResults.Sentences.NewSentencesRow

                    ' A temporary RichTextBox turns the stored RTF into plain text, which is saved
                    ' as ExpectedSentence and also used to match words to this sentence.
                    objTempRichBox = New RichTextBox
                    objTempRichBox.Rtf = oSentenceResult.ExpectedSentence

                    With newRow_Sentence
                        .EnteredSentence = oSentenceResult.EnteredSentence
                        .ExpectedSentence = objTempRichBox.Text
                        ' The duration is kept twice: as TimeSpan text and as a number. For
                        ' example, 12.5 seconds is stored as "00:00:12.5000000" and 12.5.
                        .SentenceTime = oSentenceResult.EndTime.Subtract(oSentenceResult.StartTime).ToString
                        .TotalSeconds = oSentenceResult.EndTime.Subtract(oSentenceResult.StartTime).TotalSeconds
                        .SetParentRow(newRow_Practice)
                    End With

                    dataset_SaveResults.Sentences.AddSentencesRow(newRow_Sentence)

                    ' Each word whose Sentence equals this sentence's plain text becomes a child
                    ' row of this sentence row.
                    For Each Word As ManageWords.Word In mWords
                        If objTempRichBox.Text = Word.Sentence Then
                            newRow_Words = dataset_SaveResults.Words.NewWordsRow

                            With newRow_Words
                                .ExpectedWord = Word.Word
                                .Correct = Word.Correct
                                .SetParentRow(newRow_Sentence)
                            End With

                            dataset_SaveResults.Words.AddWordsRow(newRow_Words)
                        End If
                    Next

                    ' A new box is created for each result, so each one is disposed inside the
                    ' loop.
                    objTempRichBox.Dispose()
                    objTempRichBox = Nothing
                Next

                ' The whole dataset, old rows plus new ones, is written back over the file; the
                ' Results folder must already exist.
                dataset_SaveResults.WriteXml(Application.StartupPath & "\Results\TutorResults_Sentence.xml")
                MsgBox("Results saved successfully!", MsgBoxStyle.Information)

                mblnPracticeSaved = True
                lblPracticeSaved.Visible = True
                cmdSave.Enabled = False
            End If


        Catch x As Exception
            ' Errors go back to cmdSave_Click, which shows them.
            Throw x
        End Try
    End Sub
    ''' <summary>
    ''' Each tick lowers mCountDown; at zero the status turns green and the practice starts,
    ''' otherwise the remaining count is shown. Starting from 3, the ticks show 2, 1, then Go!.
    ''' </summary>
    Private Sub CountToStart_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CountToStart.Tick
        mCountDown -= 1

        If mCountDown = 0 Then
            lblStatus.ForeColor = Color.Green
            lblStatus.Text = "Go!"

            Call StartPractice()
        Else
            lblStatus.Text = mCountDown.ToString()
        End If
    End Sub
    ''' <summary>
    ''' Sentences are reloaded after the dialog closes so that changes made there take effect.
    ''' </summary>
    Private Sub cmdChangeSentences_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdChangeSentences.Click

        Try
            Dim objChangeSentences As New frmChangeSentences

            objChangeSentences.FromMDI = False
            objChangeSentences.ShowDialog()

            LoadSentencesFromFile()

        Catch x As Exception
            MsgBox(x.ToString())
        End Try

    End Sub
    Private Sub udNumberofSentences_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles udNumberofSentences.ValueChanged
        LoadSentencesFromFile()
    End Sub
    ''' <summary>
    ''' During a test, every key except Backspace is passed to Set_KeyboardColors with False.
    ''' </summary>
    Private Sub txtEnteredSentence_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEnteredSentence.KeyDown

        Try
            If mTestingInProgress Then
                ' Backspace does not light a key on the on-screen keyboard.
                If e.KeyValue <> Keys.Back Then
                    Call Set_KeyboardColors(False, e.KeyValue)
                Else
                    e.Handled = False
                End If
            End If

        Catch x As Exception
            MsgBox(x.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' KeyChar 8 is Backspace. Marking it handled stops the deletion, so the entered text only
    ''' grows and stays aligned with mTypingPos.
    ''' </summary>
    Private Sub txtEnteredSentence_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEnteredSentence.KeyPress

        Try

            If Asc(e.KeyChar) = 8 Then
                e.Handled = True
            End If

        Catch x As Exception
            MsgBox(x.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Each text change counts as one typed character, judged against the character at mTypingPos
    ''' in rtfSentence.
    ''' </summary>
    Private Sub txtEnteredSentence_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEnteredSentence.TextChanged
        Dim intWPM As Integer
        Dim objSentenceResult As SentenceTutorResults.SentenceResult
        Dim sLastKey As String

        Try
            If mTestingInProgress Then
                rtfSentence.SelectionStart = mTypingPos
                rtfSentence.SelectionLength = 1
                rtfSentence.Select()

                ' Reversing the text and taking its first character gives the last character
                ' typed; empty text gives an empty string, which never matches.
                sLastKey = Mid(StrReverse(txtEnteredSentence.Text), 1, 1)

                mTotalChars += 1

                ' A correct character turns grey and a wrong one red and adds to mErrorCount. The
                ' position moves on in both cases, so mistakes are not retyped.
                If rtfSentence.SelectedText = sLastKey Then
                    rtfSentence.SelectionColor = Color.FromArgb(75, 75, 75)
                    picCorrect.Visible = True
                    picCorrect.BringToFront()
                    picIncorrect.Visible = False
                Else
                    rtfSentence.SelectionColor = Color.Red

                    mErrorCount += 1
                    picIncorrect.Visible = True
                    picIncorrect.BringToFront()
                    picCorrect.Visible = False
                End If

                ' The live WPM uses all characters typed, the errors, and the seconds since
                ' mSentenceStart.
                intWPM = Calculate_WPM(mTotalChars, mErrorCount, Now.Subtract(mSentenceStart).TotalSeconds)

                If intWPM > 0 Then
                    ' The bar is scaled against 125 WPM: 50 WPM on a 250-pixel back bar gives 50 /
                    ' 125 * 250 = 100 pixels, and anything above 125 fills it.
                    If intWPM <= 125 Then
                        lblWPM_TopProgress.Width = intWPM / 125 * lblWPM_BackProgress.Width
                    Else
                        lblWPM_TopProgress.Width = lblWPM_BackProgress.Width
                    End If

                    lblCurrentWPM.Text = intWPM.ToString & " WPM"
                Else
                    lblWPM_TopProgress.Width = 0
                    lblCurrentWPM.Text = "too many errors!"
                End If

                ' Removes the underline from the character just judged before moving on.
                rtfSentence.SelectionFont = New Font(rtfSentence.Font, FontStyle.Regular)

                mTypingPos += 1

                ' The next character becomes the cursor, shown blue and underlined.
                rtfSentence.SelectionStart = mTypingPos
                rtfSentence.SelectionLength = 1
                rtfSentence.SelectionColor = Color.Blue
                rtfSentence.Select()

                rtfSentence.SelectionFont = New Font(rtfSentence.Font, FontStyle.Underline)

                ' Guarded because past the end nothing is selected to pass to Asc. True lights the
                ' next expected key on the on-screen keyboard.
                If mTypingPos < rtfSentence.TextLength Then
                    Call Set_KeyboardColors(True, Asc(rtfSentence.SelectedText.ToUpper))
                End If

                ' Reaching the sentence length ends the test. The expected sentence is stored as
                ' RTF, so its colouring is kept for DisplaySentenceResults.
                If mTypingPos = rtfSentence.Text.Length Then
                    objSentenceResult = New SentenceTutorResults.SentenceResult

                    objSentenceResult.StartTime = mSentenceStart
                    objSentenceResult.EndTime = Now
                    objSentenceResult.EnteredSentence = txtEnteredSentence.Text
                    objSentenceResult.ExpectedSentence = rtfSentence.Rtf

                    ' The result list is created on first use.
                    If IsNothing(mSentenceResults) Then mSentenceResults = New SentenceTutorResults.SentenceResults
                    mSentenceResults.Add(objSentenceResult)

                    Call FinishTest()
                Else
                    ' Otherwise focus returns to the entry box with the caret at mTypingPos, which
                    ' matches the text length because Backspace is blocked.
                    txtEnteredSentence.Focus()
                    txtEnteredSentence.SelectionStart = mTypingPos
                    txtEnteredSentence.SelectionLength = 0
                End If
            Else
                ' Outside a test, typing only clears the sentence selection and returns focus to
                ' the entry box.
                rtfSentence.SelectionLength = 0
                rtfSentence.Select()

                txtEnteredSentence.Focus()
            End If

        Catch x As Exception
            MsgBox(x.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Keys pressed while the keyboard group box has focus light keys the same way during a test,
    ''' Backspace included.
    ''' </summary>
    Private Sub gbKeyboard_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gbKeyboard.KeyDown
        Try
            If mTestingInProgress Then
                Call Set_KeyboardColors(False, e.KeyValue)
            End If
        Catch x As Exception
            Throw x
        End Try
    End Sub


#End Region
End Class
