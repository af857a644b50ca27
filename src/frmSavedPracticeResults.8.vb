Imports System.Drawing.Drawing2D
Imports HS.Utilities

Partial Public Class frmSavedPracticeResults
    Inherits System.Windows.Forms.Form

#Region " Private Enumerations "
    Private Enum LessonType
        HomeRow = 1
        Random = 2
        Sentence = 3
    End Enum
#End Region

#Region "Form Items "
#End Region

#Region "Paragraphs"
#Region "Loading"
    ''' <summary>
    ''' Loads the saved practices for the current user.
    ''' </summary>
    Private Sub Load_ParagraphSavedPractices()
        Dim dr As TypingTutor.SavedParagraphPracticeDisplay.SavedParagraphPracticeDisplayRow
        Dim dt As TypingTutor.SavedParagraphPracticeDisplay
        Dim oPar As Paragraphs = Nothing
        Dim sr As SavedResults_Paragraph = Nothing
        Dim pr As SavedResults_Paragraph.PracticeRow
        Dim drChild() As DataRow
        Dim drUser() As DataRow
        Dim drProfile As SavedResults_Paragraph.ProfileRow

        Try
            oPar = New Paragraphs
            sr = oPar.Load_SavedProfilePractices
            oPar = Nothing

            If Not IsNothing(sr) Then
                ' Apostrophes are doubled so that a profile name containing a quote does not break
                ' the Select filter expression.
                drUser = sr.Profile.Select("ProfileName='" & Replace(mProfileName, "'", "''") & "'")

                ' The display table is only created when a matching profile exists; otherwise dt
                ' stays Nothing and the grid and graph are left untouched below.
                If drUser.Length > 0 Then
                    dt = New TypingTutor.SavedParagraphPracticeDisplay
                End If

                For Each drProfile In drUser
                    drChild = drProfile.GetChildRows("Profile_Practice")

                    For Each pr In drChild
                        dr = dt.f.NewSavedParagraphPracticeDisplayRow
                        ' This exact format string is the key that LoadParagraph matches in its
                        ' own Format call, so both must stay identical or no practice will ever be
                        ' found.
                        dr.PracticeTime = Format(pr.PracticeDateTime, "MMMM d, yyyy  hh:mm:ss tt")
                        dr.TotalTime = pr.TotalTime
                        dr.TotalWordsCorrect = CLng(pr.CorrectWordCount)
                        dr.TotalWordsIncorrect = CLng(pr.IncorrectWordCount)
                        ' TotalWords is the sum of both counts, e.g. 40 correct and 5 incorrect
                        ' give 45.
                        dr.TotalWords = CType(pr.IncorrectWordCount, Integer) + CType(pr.CorrectWordCount, Integer)
                        dr.WPM = pr.WPM
                        dt.f.AddSavedParagraphPracticeDisplayRow(dr)
                    Next
                Next

                If Not IsNothing(dt) Then
                    dgSavedParagraphs.DataSource = dt.f

                    'Format grid
                    FormatParagraphSavedPracticesGrid(dt.f.TableName)

                    ManageGraph.WriteParagraphGraphData(picParagraphGraph, 272, 184, Pens.Gray, Pens.Red, dt.f)


                    dgSavedParagraphs.CaptionText = "Saved Practices - " & _
                        "(" & CType(dt.f.Rows.Count, String) & " " & _
                        "practices have been saved)"

                    'Select the first row to begin with
                    dgSavedParagraphs.Select(0)
                    SelectParagraphPractice()
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Selecting"
    ''' <summary>
    ''' Selects the current row in the saved results grid then builds
    ''' the typing results view for the selected row.
    ''' </summary>
    Private Sub SelectParagraphPractice()
        Dim intWPM As Integer
        Dim dt As TypingTutor.SavedParagraphPracticeDisplay.SavedParagraphPracticeDisplayDataTable

        Try
            Me.Cursor = Cursors.WaitCursor
            dt = CType(dgSavedParagraphs.DataSource, TypingTutor.SavedParagraphPracticeDisplay.SavedParagraphPracticeDisplayDataTable)
            If Not IsNothing(dt) Then
                rtfEnteredResults_Paragraph.Enabled = True
                rtfExpectedResults_Paragraph.Enabled = True
                If dt.Rows.Count > 0 Then
                    If dgSavedParagraphs.CurrentRowIndex < CType(dgSavedParagraphs.DataSource, TypingTutor.SavedParagraphPracticeDisplay.SavedParagraphPracticeDisplayDataTable).Rows.Count Then
                        ' Cell indexes assume the display table's column order: 0 is the practice
                        ' time, 1 the total time, 3 correct words, 4 incorrect words and 5 the
                        ' WPM.
                        lblPracticeTime_Paragraph.Text = CType(dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 0), String)
                        lblTotalTime_Paragraph.Text = CType(dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 1), String)
                        lblCorrectWords_Paragraph.Text = CType(dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 3), String)
                        lblIncorrectWords_Paragraph.Text = CType(dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 4), String)
                        ' The percentage is correct over correct plus incorrect, e.g. 45 correct
                        ' and 5 incorrect show 90.00%.
                        lblCorrectWordPercent_Paragraph.Text = Format(dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 3) / (dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 3) + dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 4)), "##0.00%")
                        lblIncorrectWordPercent_Paragraph.Text = Format(dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 4) / (dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 3) + dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 4)), "##0.00%")

                        intWPM = CType(dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 5), Integer)
                        lblWPM_Paragraph.Text = intWPM.ToString & " WPM"

                        ' The achieved badge is shown only when a target is set and the selected
                        ' WPM reaches it.
                        If gintTargetWPM > 0 Then
                            If intWPM >= gintTargetWPM Then
                                picAchievedWPM_Paragraph.Visible = True
                            Else
                                picAchievedWPM_Paragraph.Visible = False
                            End If
                        Else
                            picAchievedWPM_Paragraph.Visible = False
                        End If

                        If dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 5) > 0 Then
                            If (intWPM <= lblWPMParagraph_BackProgress.Width) Then
                                ' The bar is scaled so that 125 WPM fills the back bar, e.g. 50
                                ' WPM on a 250 px bar gives 100 px.
                                lblWPMParagraph_TopProgress.Width = CInt(intWPM / 125 * lblWPMParagraph_BackProgress.Width)
                            Else
                                lblWPMParagraph_TopProgress.Width = lblWPMParagraph_BackProgress.Width
                            End If
                        Else
                            lblWPMParagraph_TopProgress.Width = 0
                        End If

                        If gintTargetWPM > 0 Then
                            picTargetWPM_Paragraph.Visible = True
                            ' Centres the target marker on the same 125 WPM scale, e.g. target 50,
                            ' bar left 10, bar width 250 and marker width 16 give 10 + 100 - 8 =
                            ' 102.
                            picTargetWPM_Paragraph.Left = CInt(lblWPM_BackProgress.Left + (gintTargetWPM / 125 * lblWPMParagraph_BackProgress.Width) - (picTargetWPM_Paragraph.Width / 2))
                        Else
                            picTargetWPM_Paragraph.Visible = False
                        End If


                        ' Repaints the updated labels before the slower reload of the paragraph
                        ' below.
                        Me.Refresh()

                        ' Column 0 holds the formatted practice time, which LoadParagraph uses to
                        ' find the matching practice.
                        LoadParagraph(CType(dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 0), String))
                        dgSavedParagraphs.Select(dgSavedParagraphs.CurrentRowIndex)
                    End If
                End If
            Else
                rtfEnteredResults_Paragraph.Enabled = False
                rtfExpectedResults_Paragraph.Enabled = False
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If Not IsNothing(dt) Then dt.Dispose()
        End Try
    End Sub
#End Region

#Region "Displaying"
    ''' <summary>
    ''' Loads the paragraph that correspondes to the practice time selected
    ''' in the grid of saved practices.
    ''' </summary>
    Private Sub LoadParagraph(ByVal PracticeTime As String)
        Dim intCorrect, intParagraph, intIncorrect As Integer
        Dim drChild() As DataRow
        Dim dr As SavedResults_Paragraph.ParagraphsRow
        Dim WordDrChildren() As DataRow
        Dim WordDr As SavedResults_Paragraph.WordsRow
        Dim oPar As Paragraphs
        Dim sr As SavedResults_Paragraph
        Dim drUser() As DataRow
        Dim drProfile As SavedResults_Paragraph.ProfileRow
        Dim drPractice As SavedResults_Paragraph.PracticeRow
        Dim ws As WordSummary

        Try
            oPar = New Paragraphs
            sr = oPar.Load_SavedProfilePractices

            If Not IsNothing(sr) Then
                ' The form must be shown as an MDI child of frmMain, or this cast throws; the
                ' quote doubling guards the filter as above.
                drUser = sr.Profile.Select("ProfileName='" & Replace(CType(MdiParent, frmMain).UserName, "'", "''") & "'")

                For Each drProfile In drUser
                    drChild = drProfile.GetChildRows("Profile_Practice")

                    For Each drPractice In drChild
                        ' Practices are matched by their time formatted to the second, so two
                        ' practices saved within the same second would both match and both be
                        ' shown.
                        If Format(drPractice.PracticeDateTime, "MMMM d, yyyy  hh:mm:ss tt") = PracticeTime Then
                            drChild = drPractice.GetChildRows("Practice_Paragraphs")

                            ws = New WordSummary

                            ' Each paragraph overwrites both text boxes, so only the last
                            ' paragraph of the practice stays visible.
                            For Each dr In drChild
                                intParagraph += 1

                                rtfExpectedResults_Paragraph.Text = dr.ExpectedParagraph
                                rtfEnteredResults_Paragraph.Text = dr.EnteredParagraph
                                ' Replaces the plain text just set with the marked RTF version of
                                ' the entered paragraph.
                                rtfEnteredResults_Paragraph.Rtf = oPar.MarkParagraph(dr.EnteredParagraph, dr.ExpectedParagraph, rtfEntered.Font, CType(dr.ParagraphTotalSeconds, Double), False)
                                lblTotalTime_Paragraph.Text = CType(dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 1), String)

                                WordDrChildren = dr.GetChildRows("Paragraphs_Words")
                                For Each WordDr In WordDrChildren
                                    Dim drNew As WordSummary.WordSummaryRow

                                    ' The word summary is created once per practice, so words from
                                    ' every paragraph accumulate in one list.
                                    drNew = ws.a.NewWordSummaryRow
                                    drNew.Word = WordDr.ExpectedWord
                                    drNew.Result = WordDr.Correct
                                    ws.a.AddWordSummaryRow(drNew)

                                    If WordDr.Correct Then
                                        intCorrect += 1
                                    Else
                                        intIncorrect += 1
                                    End If
                                Next

                                dgWordSummary_Paragraph.DataSource = ws.a

                                Common.FormatParagraphWordSummaryGrid(dgWordSummary_Paragraph, ws.a.TableName, False)
                            Next
                        End If
                    Next
                Next
            End If

            oPar = Nothing
        Catch ex As Exception
            Throw ex
        Finally
            If Not IsNothing(sr) Then sr.Dispose()
            If Not IsNothing(ws) Then ws.Dispose()
        End Try
    End Sub

    Private Sub dgSavedParagraphs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSavedParagraphs.Click
        SelectParagraphPractice()
    End Sub
    Private Sub dgSavedParagraphs_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgSavedParagraphs.MouseUp
        SelectParagraphPractice()
    End Sub
#End Region

#End Region

End Class
