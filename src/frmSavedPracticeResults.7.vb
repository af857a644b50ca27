Imports System.ComponentModel
Imports TypingTutor.SavedResults
Imports TypingTutor.SaveResults_Sentence
Imports TypingTutor.SavedSentencePracticeDisplay
Imports TypingTutor.SavedResults_Paragraph


Partial Public Class frmSavedPracticeResults
    Inherits System.Windows.Forms.Form

#Region " Private Methods "

    ''' <summary>
    ''' Shows the totals for the selected saved sentence practice and loads its first sentence into
    ''' the boxes.
    ''' </summary>
    Private Sub SelectSentencePractice()
        Dim dtSavedPractices As SavedSentencePracticeDisplay.SavedSentencePracticeDataTable

        Try

            Me.Cursor = Cursors.WaitCursor

            dtSavedPractices = CType(dgSentenceSavedPractices.DataSource, SavedSentencePracticeDisplay.SavedSentencePracticeDataTable)

            ' A missing data source means no sentence list has been loaded, so both sentence boxes
            ' are disabled.
            If Not IsNothing(dtSavedPractices) Then

                rtfEntered.Enabled = True
                rtfExpected.Enabled = True

                If dtSavedPractices.Rows.Count > 0 Then

                    ' The current row index is checked against the row count before the row is
                    ' read, so an index left over from an earlier binding is not used.
                    If dgSentenceSavedPractices.CurrentRowIndex < CType(dgSentenceSavedPractices.DataSource, SavedSentencePracticeDisplay.SavedSentencePracticeDataTable).Rows.Count Then

                        lblSentencePracticeTime.Text = dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 0)

                        lblTotalTime_Sentence.Text = dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 1)
                        lblCorrectWords.Text = dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 2)
                        lblIncorrectWords.Text = dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 3)
                        lblCorrectWordPercent.Text = Format(dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 3) / (dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 3) + dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 4)), "##0.00%")
                        lblIncorrectWordPercent.Text = Format(dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 4) / (dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 3) + dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 4)), "##0.00%")

                        ' The first sentence of the selected session is loaded. Column 0 holds the
                        ' practice time text that LoadSentence matches on.
                        Call LoadSentence(dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 0), 1)

                        dgSentenceSavedPractices.Select(dgSentenceSavedPractices.CurrentRowIndex)

                    End If

                End If

            Else
                rtfEntered.Enabled = False
                rtfExpected.Enabled = False

            End If

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            MsgBox(ex.ToString)

        Finally
            If Not IsNothing(dtSavedPractices) Then
                dtSavedPractices.Dispose()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Finds the current user's session whose time text equals PracticeTime. Shows sentence number
    ''' SentenceNumber of that session and fills the word summary for all its sentences.
    ''' </summary>
    Private Sub LoadSentence(ByVal PracticeTime As String, ByVal SentenceNumber As Integer)
        Dim drProfile_Results() As DataRow
        Dim prRow As SaveResults_Sentence.PracticeRow
        Dim drPractice_Results() As DataRow
        Dim prfRow As SaveResults_Sentence.ProfileRow
        Dim dsSavedResults_Sentance As SaveResults_Sentence
        Dim sRow As SaveResults_Sentence.SentencesRow
        Dim drSentence_Results() As DataRow
        Dim mSentences As Sentences
        Dim wRow As SaveResults_Sentence.WordsRow
        Dim drWord_Results() As DataRow
        Dim mWordSummary As WordSummary
        Dim wwsrow As WordSummary.WordSummaryRow
        Dim CorrectWords As Integer
        Dim IncorrectWords As Integer
        Dim iLine As Integer

        Try

            mSentences = New Sentences

            dsSavedResults_Sentance = mSentences.Load_SavedProfileSentences

            If Not IsNothing(dsSavedResults_Sentance) Then

                ' Apostrophes are doubled because the name goes inside a quoted DataTable.Select
                ' filter. A name like O'Neil would otherwise end the literal early and break the
                ' expression.
                drProfile_Results = dsSavedResults_Sentance.Profile.Select("ProfileName='" & Replace(CType(Me.MdiParent, frmMain).UserName, "'", "''") & "'")                            'Get the result information for this user profile

                For Each prfRow In drProfile_Results

                    drPractice_Results = prfRow.GetChildRows("Profile_Practice")

                    For Each prRow In drPractice_Results

                        ' PracticeTime is compared as text, so a session only matches when
                        ' PracticeTime was written with this exact format, including the two
                        ' spaces before the hour and the seconds.
                        If Format(prRow.PracticeDateTime, "MMMM d, yyyy  hh:mm:ss tt") = PracticeTime Then
                            'OK, if equal, this is the practice session that we want.

                            drSentence_Results = prRow.GetChildRows("Practice_Sentences")

                            ' One word summary is built for the matched session, and all of its
                            ' sentences add rows to it.
                            mWordSummary = New WordSummary

                            For Each sRow In drSentence_Results

                                ' Sentences are counted from 1 in child-row order, so
                                ' SentenceNumber 1 is the first sentence saved for the session.
                                iLine += 1

                                'Color up the entered sentence depending on if it is correct or not, and add it to the sentence rich text box (rtfEntered)
                                If SentenceNumber = iLine Then
                                    rtfExpected.Text = sRow.ExpectedSentence
                                    rtfEntered.Text = sRow.EnteredSentence

                                    ' Setting Rtf replaces the plain Text set just above with the
                                    ' marked-up version of the entered sentence.
                                    rtfEntered.Rtf = mSentences.MarkSentence(sRow.EnteredSentence, sRow.ExpectedSentence, rtfEntered.Font, CType(sRow.TotalSeconds, Double), False)

                                    lblWPM.Text = mSentences.WPM.ToString & " WPM"

                                    If mSentences.WPM > 0 Then
                                        If mSentences.WPM <= lblWPM_BackProgress.Width Then
                                            ' The fill is a share of a 125 WPM full scale. With 50
                                            ' WPM and a back bar 250 wide, the width is 50 / 125 *
                                            ' 250 = 100.
                                            lblWPM_TopProgress.Width = ((mSentences.WPM / 125) * lblWPM_BackProgress.Width)
                                        Else
                                            lblWPM_TopProgress.Width = lblWPM_BackProgress.Width                           'Display is limited to the maximum size
                                        End If
                                    Else
                                        lblWPM_TopProgress.Width = 0
                                    End If

                                    ' A target of zero or less means no target is set, so the
                                    ' achieved badge stays hidden.
                                    If gintTargetWPM > 0 Then
                                        If mSentences.WPM >= gintTargetWPM Then
                                            picAchievedWPM_Sentence.Visible = True
                                        Else
                                            picAchievedWPM_Sentence.Visible = False
                                        End If
                                    Else
                                        picAchievedWPM_Sentence.Visible = False
                                    End If

                                    'Show the target WPM
                                    If gintTargetWPM > 0 Then
                                        picTargetWPM.Visible = True
                                        ' This centres the target marker on the target's spot on a
                                        ' 0 to 125 WPM scale. With the bar at Left 10 and Width
                                        ' 250, a target of 50 and a marker 16 wide, Left = 10 +
                                        ' 100 - 8 = 102.
                                        picTargetWPM.Left = lblWPM_BackProgress.Left + ((gintTargetWPM / 125) * lblWPM_BackProgress.Width) - (picTargetWPM.Width / 2)
                                    Else
                                        picTargetWPM.Visible = False
                                    End If

                                    ' Repaints now so the WPM bar and markers show before the rest
                                    ' of the sentence loads.
                                    Me.Refresh()

                                    lblSentenceTime.Text = sRow.SentenceTime

                                End If

                                ' Words are gathered from every sentence of the session, not just
                                ' the one shown. The word grid and the word totals therefore cover
                                ' the whole practice.
                                drWord_Results = sRow.GetChildRows("Sentences_Words")

                                For Each wRow In drWord_Results

                                    wwsrow = mWordSummary.WordSummaryTable.NewWordSummaryRow
                                    wwsrow.Word = wRow.ExpectedWord
                                    wwsrow.Result = wRow.Correct
                                    mWordSummary.WordSummaryTable.AddWordSummaryRow(wwsrow)

                                    If wRow.Correct = True Then
                                        CorrectWords += 1
                                    Else
                                        IncorrectWords += 1
                                    End If

                                Next

                                ' The grid is bound again after each sentence. The last binding
                                ' holds the word rows of all sentences read so far.
                                dgWordSummary.DataSource = mWordSummary.WordSummaryTable
                                Call Common.FormatWordSummaryGrid(dgWordSummary, mWordSummary.WordSummaryTable.TableName, False)

                                lblSentenceCorrectWords.Text = CorrectWords
                                lblSentenceIncorrectWords.Text = IncorrectWords
                                ' CorrectWords and IncorrectWords are Integers, but "/" gives a
                                ' Double. With no words at all this is 0 / 0, which gives NaN
                                ' instead of an exception.
                                lblSentenceCorrectWordPercent.Text = Format(CorrectWords / (CorrectWords + IncorrectWords), "##0.00%")
                                lblSentenceIncorrectWordPercent.Text = Format(IncorrectWords / (CorrectWords + IncorrectWords), "##0.00%")

                            Next

                        End If

                    Next

                Next

            End If

            mSentences = Nothing

        Catch Ex As Exception
            Throw Ex
        Finally
            ' The dataset from Load_SavedProfileSentences is disposed here even when loading fails
            ' part way.
            If Not IsNothing(dsSavedResults_Sentance) Then
                dsSavedResults_Sentance.Dispose()
            End If
            If Not IsNothing(mWordSummary) Then
                mWordSummary.Dispose()
            End If
        End Try

    End Sub

#End Region

#Region " Public Methods "

    ''' <summary>
    ''' Finds the current user's key practice saved at PracticeDateTime and fills the result list
    ''' and percentage labels for it.
    ''' </summary>
    Private Sub LoadKeyResults(ByVal PracticeDateTime As String, ByVal pType As LessonType)
        Dim drPractice_Results() As DataRow
        Dim prRow As SavedResults.PracticeRow
        Dim drProfile_Results() As DataRow
        Dim prfRow As SavedResults.ProfileRow

        Try

            drProfile_Results = mobjSavedResults.Profile.Select("ProfileName='" & Replace(CType(Me.MdiParent, frmMain).UserName, "'", "''") & "'")             'Get the result information for this user profile

            For Each prfRow In drProfile_Results

                drPractice_Results = prfRow.GetChildRows("Profile_Practice")

                For Each prRow In drPractice_Results
                    ' CDate parses the text and the comparison is on the full DateTime, so the
                    ' text has to carry the stored time to the second. Text that CDate cannot
                    ' parse throws, and the caller shows the message.
                    If prRow.PracticeDateTime = CDate(PracticeDateTime) Then
                        'OK, if equal, this is the practice session that we want.
                        Call GenerateResultsList(prRow.GetChildRows("Practice_CharacterEntries"), pType)

                        ' The counts are divided as Doubles, so a TotalKeys of zero gives NaN or
                        ' Infinity in the label instead of throwing.
                        lblPercentageCorrect.Text = Format(CType(prRow.CorrectCount, Double) / CType(prRow.TotalKeys, Double), "##0.00%")
                        lblPercentageIncorrect.Text = Format(CType(prRow.IncorrectCount, Double) / CType(prRow.TotalKeys, Double), "##0.00%")

                    End If
                Next

            Next

        Catch Ex As Exception
            Throw Ex
        End Try

    End Sub
#End Region

#Region " Event Procedures "

    ''' <summary>
    ''' Click and MouseUp both call SelectPractice, so one click can run it twice. It must give the
    ''' same result when repeated.
    ''' </summary>
    Private Sub dgSavedPractices_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSavedPractices.Click

        Try
            Call SelectPractice()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub dgSavedPractices_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgSavedPractices.MouseUp

        Try
            Call SelectPractice()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub TabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged

        Try

            lblLoading.Visible = True           'Added 7/3/08
            lblProgressBar_Top.Width = 0
            lblProgressBar_Back.Visible = True
            lblProgressBar_Top.Visible = True
            Me.Refresh()

            ' Nothing loads until the form has finished loading, so index changes fired while the
            ' form is being built only flash the progress bar.
            If mblnFinishedLoading = True Then          'If the form is finished loading

                ' Every tab's results are hidden first, so stale graphs and totals from another
                ' tab never show while a new list loads.
                picGraph.Visible = False                    'Hide all graphs and results from the user while loading
                lblHomeRowGraphTitle.Visible = False
                lblHomeRowTotals.Visible = False
                pnlHomeRow_Totals.Visible = False

                picRandomGraph.Visible = False
                lblRandomGraphTitle.Visible = False
                lblRandomTotals.Visible = False
                pnlRandom_Totals.Visible = False

                dgWordSummary.Visible = False
                lblSentenceTotals.Visible = False
                pnlSentence_Totals.Visible = False

                picParagraphGraph.Visible = False
                lblParagraphGraphTitle.Visible = False
                lblParagraphTotals.Visible = False
                pnlParagraph_Totals.Visible = False

                Select Case TabControl.SelectedIndex
                    Case 0              'Home row lesson
                        picGraph.Visible = False                    'Hide all graphs and results from the user while loading
                        lblHomeRowGraphTitle.Visible = False
                        lblHomeRowTotals.Visible = False
                        pnlHomeRow_Totals.Visible = False
                        ' The bar moves to 25%, 50%, 75% and 100% around each step. Each Refresh
                        ' repaints it, because loading runs on the UI thread and would otherwise
                        ' block painting.
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.25                                             'Added 7/3/08
                        Me.Refresh()
                        Call Load_HomeRowSavedPractices()                                                                       'Load the list of saved results for the home row lesson
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.5                                              'Added 7/3/08
                        Me.Refresh()
                        picGraph.Visible = True
                        lblHomeRowGraphTitle.Visible = True
                        lblHomeRowTotals.Visible = True
                        pnlHomeRow_Totals.Visible = True
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width                                                    'Added 7/3/08
                        Me.Refresh()

                    Case 1              'Random key lesson
                        picRandomGraph.Visible = False
                        lblRandomGraphTitle.Visible = False
                        lblRandomTotals.Visible = False
                        pnlRandom_Totals.Visible = False
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.25                                             'Added 7/3/08
                        Me.Refresh()
                        Call Load_RandomSavedPractices()                                                                        'Load the list of saved results for the random key lesson
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.5                                              'Added 7/3/08
                        Me.Refresh()
                        ' The row details are filled only after the list is loaded, so they match
                        ' the grid's current row.
                        Call SelectRandomPractice()
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.75                                              'Added 7/3/08
                        Me.Refresh()
                        picRandomGraph.Visible = True
                        lblRandomGraphTitle.Visible = True
                        lblRandomTotals.Visible = True
                        pnlRandom_Totals.Visible = True
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width                                                    'Added 7/3/08
                        Me.Refresh()

                    Case 2              'Sentence
                        dgWordSummary.Visible = False
                        lblSentenceTotals.Visible = False
                        pnlSentence_Totals.Visible = False
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.25                                             'Added 7/3/08
                        Me.Refresh()
                        Call Load_SentenceSavedPractices()
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.5                                              'Added 7/3/08
                        Me.Refresh()
                        Call SelectSentencePractice()
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.75                                             'Added 7/3/08
                        Me.Refresh()
                        dgWordSummary.Visible = True
                        lblSentenceTotals.Visible = True
                        pnlSentence_Totals.Visible = True
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width                                                    'Added 7/3/08
                        Me.Refresh()

                    Case 3              'Paragraphs
                        picParagraphGraph.Visible = False
                        lblParagraphGraphTitle.Visible = False
                        lblParagraphTotals.Visible = False
                        pnlParagraph_Totals.Visible = False
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.25                                             'Added 7/3/08
                        Me.Refresh()
                        Call Load_ParagraphSavedPractices()
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.5                                              'Added 7/3/08
                        Me.Refresh()
                        Call SelectParagraphPractice()
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.75                                             'Added 7/3/08
                        Me.Refresh()
                        picParagraphGraph.Visible = True
                        lblParagraphGraphTitle.Visible = True
                        lblParagraphTotals.Visible = True
                        pnlParagraph_Totals.Visible = True
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width                                                    'Added 7/3/08
                        Me.Refresh()

                End Select

            End If

            lblLoading.Visible = False
            lblProgressBar_Back.Visible = False                                                                             'Added 7/3/08
            lblProgressBar_Top.Visible = False                                                                              'Added 7/3/08
            Me.Refresh()

        Catch ex As Exception
            lblLoading.Visible = False
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Paired with the Click handler below. Both run SelectRandomPractice, so it has to be
    ''' repeatable.
    ''' </summary>
    Private Sub dgRandomSavedPractices_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgRandomSavedPractices.MouseUp

        Try

            SelectRandomPractice()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub dgRandomSavedPractices_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgRandomSavedPractices.Click

        Try
            Call SelectRandomPractice()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Enables each results tab only when the profile in mProfileName has a saved practice of that
    ''' kind.
    ''' </summary>
    Private Sub EnableTabs()
        Dim drPractice_Results() As DataRow
        Dim prRow As SavedResults_Paragraph.PracticeRow
        Dim drProfile_Results() As DataRow
        Dim prfRow As SavedResults_Paragraph.ProfileRow
        Dim dsSavedResults_Paragraph As SavedResults_Paragraph
        Dim dsSavedResults As SavedResults
        Dim pRow As SavedResults.PracticeRow
        Dim pfRow As SavedResults.ProfileRow
        Dim drTemp() As DataRow
        Dim dsSavedResults_Sentance As SaveResults_Sentence
        Dim sprRow As SaveResults_Sentence.PracticeRow
        Dim sprfRow As SaveResults_Sentence.ProfileRow

        Try

            ' All tabs start disabled. A tab is enabled only when a saved practice of its kind is
            ' found for this profile.
            TabControl.TabPages(0).Enabled = False              'Disable all of the tabs to start with
            TabControl.TabPages(1).Enabled = False
            TabControl.TabPages(2).Enabled = False
            TabControl.TabPages(3).Enabled = False

            'Now find out which tabs should be enabled
            If IO.File.Exists(Application.StartupPath & "\Results\TutorResults.xml") = True Then                   'Make sure that there is a saved results file

                dsSavedResults = New SavedResults
                dsSavedResults.ReadXml(Application.StartupPath & "\Results\TutorResults.xml")

                drTemp = dsSavedResults.Profile.Select("ProfileName='" & Replace(mProfileName, "'", "''") & "'")        'Get the result information for this user profile

                For Each pfRow In drTemp

                    drPractice_Results = pfRow.GetChildRows("Profile_Practice")

                    For Each pRow In drPractice_Results

                        ' These type strings must match the saved values exactly. Any other type
                        ' enables no tab.
                        If pRow.Type = "Home Row Lesson" Then
                            TabControl.TabPages(0).Enabled = True
                        ElseIf pRow.Type = "Random Key Lesson" Then
                            TabControl.TabPages(1).Enabled = True
                        End If

                    Next

                Next

            Else                                                                                    'If no results file, leave the tabs disabled
                TabControl.TabPages(0).Enabled = False
                TabControl.TabPages(1).Enabled = False
            End If

            ' Each lesson kind is saved to its own XML file under the Results folder beside the
            ' program. Each file is checked and read on its own.
            If IO.File.Exists(Application.StartupPath & "\Results\TutorResults_Sentence.xml") = True Then

                dsSavedResults_Sentance = New SaveResults_Sentence
                dsSavedResults_Sentance.ReadXml(Application.StartupPath & "\Results\TutorResults_Sentence.xml")

                drTemp = dsSavedResults_Sentance.Profile.Select("ProfileName='" & Replace(mProfileName, "'", "''") & "'")        'Get the result information for this user profile

                For Each sprfRow In drTemp

                    drPractice_Results = sprfRow.GetChildRows("Profile_Practice")

                    ' Any one practice row is enough to enable the tab, so the loop stops after
                    ' the first.
                    For Each sprRow In drPractice_Results
                        TabControl.TabPages(2).Enabled = True
                        Exit For
                    Next

                Next
                ' The WPM bar and target marker are shown whenever the sentence results file
                ' exists, even if this profile has no sentence practice in it.
                lblWPM_TopProgress.Visible = True
                picTargetWPM.Visible = True

            Else                'If there is no saved sentence practice for the currently logged in user then disable the selection tab
                TabControl.TabPages(2).Enabled = False
                lblWPM_TopProgress.Visible = False
                picTargetWPM.Visible = False
            End If

            If IO.File.Exists(Application.StartupPath & "\Results\TutorResults_Paragraph.xml") = True Then

                dsSavedResults_Paragraph = New SavedResults_Paragraph
                dsSavedResults_Paragraph.ReadXml(Application.StartupPath & "\Results\TutorResults_Paragraph.xml")

                drProfile_Results = dsSavedResults_Paragraph.Profile.Select("ProfileName='" & Replace(mProfileName, "'", "''") & "'")         'Get the result information for this user profile

                For Each prfRow In drProfile_Results

                    drPractice_Results = prfRow.GetChildRows("Profile_Practice")

                    For Each prRow In drPractice_Results
                        TabControl.TabPages(3).Enabled = True
                        Exit For
                    Next

                Next
                lblWPMParagraph_TopProgress.Visible = True
                picTargetWPM_Paragraph.Visible = True

            Else                'If there is no saved paragraph practice for the currently logged in user then disable the selection tab
                TabControl.TabPages(3).Enabled = False
                lblWPMParagraph_TopProgress.Visible = False
                picTargetWPM_Paragraph.Visible = False
            End If

        Catch Ex As Exception
            Throw Ex
        End Try

    End Sub


    ''' <summary>
    ''' The form is removed through Common.RemoveForm before Dispose, while it is still intact.
    ''' </summary>
    Private Sub frmSavedPracticeResults_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try

            Call Common.RemoveForm(Me)
            Me.Dispose()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Click and MouseUp both call this, so a single click can load the same sentence twice.
    ''' </summary>
    Private Sub dgSentenceSavedPractices_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSentenceSavedPractices.Click
        SelectSentencePractice()
    End Sub

    Private Sub dgSentenceSavedPractices_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgSentenceSavedPractices.MouseUp
        SelectSentencePractice()
    End Sub

#End Region

End Class
