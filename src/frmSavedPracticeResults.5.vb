Imports HS.Utilities
Partial Public Class frmSavedPracticeResults
    Inherits System.Windows.Forms.Form

#Region "Sub/Vs Form Load/Close"


    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub frmSavedPracticeResults_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Me.Icon = Me.ParentForm.Icon

            Me.Left = 0
            Me.Top = 0

            ' This flag stays False until tab setup and the first tab's data have loaded. If
            ' anything here throws, it remains False.
            mblnFinishedLoading = False

            lblProgressBar_Top.Visible = False
            lblProgressBar_Back.Visible = False

            ' The target is read once when the form loads, so a later change to gintTargetWPM does
            ' not reach these tooltips.
            SetToolTip(picTargetWPM, "Target Words Per Minute - " & gintTargetWPM & " WPM")
            SetToolTip(picTargetWPM_Paragraph, "Target Words Per Minute - " & gintTargetWPM & " WPM")

            SetToolTip(picAchievedWPM_Sentence, "Congratulations!  You have achieved your WPM goal!")
            SetToolTip(picAchievedWPM_Paragraph, "Congratulations!  You have achieved your WPM goal!")

            ' The form must be shown as an MDI child of frmMain. Otherwise the cast or the
            ' UserName access throws, and the Catch below shows the message.
            mProfileName = CType(Me.MdiParent, frmMain).UserName

            Me.Text = "Saved Practice Results - For " & mProfileName

            Call EnableTabs()

            ' Only the first enabled tab of these two is loaded when the form opens. Sentence and
            ' paragraph results are not loaded in this handler.
            If TabControl.TabPages.Item(0).Enabled Then
                Call Load_HomeRowSavedPractices()
            ElseIf TabControl.TabPages.Item(1).Enabled Then
                Call Load_RandomSavedPractices()
            End If

            mblnFinishedLoading = True
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

#End Region

#Region "Load Saved Practice Information"

    Private Sub Load_HomeRowSavedPractices()
        Try
            ' If no results file exists, the home-row tab stays empty and no error is raised.
            If IO.File.Exists(Application.StartupPath & "\Results\TutorResults.xml") Then
                ' A new dataset is read from disk on every call, so the grid shows what is
                ' currently saved in the file.
                mobjSavedResults = New SavedResults
                mobjSavedResults.ReadXml(Application.StartupPath & "\Results\TutorResults.xml")

                Dim dr() As System.Data.DataRow
                Dim child() As System.Data.DataRow
                Dim c As SavedResults.ProfileRow

                Dim practice As SavedResults.PracticeRow
                Dim ds As SavedPracticeDisplay
                Dim dsr As SavedPracticeDisplay.SavedPracticeRow

                ' Single quotes are doubled because the name sits inside a quoted literal in the
                ' DataTable.Select filter; a profile named Al's becomes ProfileName='Al''s', and
                ' an undoubled quote would end the literal early and make the filter fail to
                ' parse.
                dr = mobjSavedResults.Profile.Select("ProfileName='" & Replace(mProfileName, "'", "''") & "'")
                ' The display dataset is created only when the profile exists. When it does not,
                ' ds stays Nothing, the loops below run zero times, and the IsNothing check at the
                ' end leaves the grid unbound.
                If dr.Length > 0 Then
                    ds = New SavedPracticeDisplay
                End If
                For Each c In dr
                    child = c.GetChildRows("Profile_Practice")
                    For Each practice In child
                        ' Home-row, random-key and other practices share one Practice table, so
                        ' the exact Type string decides which rows this grid lists.
                        If practice.Type = "Home Row Lesson" Then
                            dsr = ds.SavedPractice.NewSavedPracticeRow

                            ' Full month name, day without padding, two spaces, then a 12-hour
                            ' time with seconds and AM/PM.
                            dsr.PracticeTime = Format(practice.PracticeDateTime, "MMMM d, yyyy  hh:mm:ss tt")
                            dsr.Focus = practice.Focus
                            dsr.TotalTime = practice.TotalTime
                            dsr.TotalKeys = practice.TotalKeys
                            ' For example, 45 correct out of 50 keys gives 45 / 50 * 100 = 90,
                            ' shown as "90.00%"; "##0.00" always prints two decimals. If TotalKeys
                            ' is zero, the Double division does not throw; it gives NaN or
                            ' infinity, and that value is formatted.
                            dsr.Accuracy = Format((CDbl(practice.CorrectCount) / CDbl(practice.TotalKeys)) * 100, "##0.00") & "%"
                            ds.SavedPractice.AddSavedPracticeRow(dsr)
                        End If
                    Next
                Next
                If Not IsNothing(ds) Then
                    ' The DataSource is bound before the table style is added so that adding a
                    ' style whose MappingName matches the bound table fills GridColumnStyles;
                    ' FormatSavedPracticesGrid indexes those columns and needs them to exist.
                    dgSavedPractices.DataSource = ds.SavedPractice

                    Call FormatSavedPracticesGrid(ds.SavedPractice.TableName)
                    WriteGraphData(picGraph, 328, 160, Pens.Gray, Pens.Red, ds.SavedPractice)

                    ' The count shown is only the practices that matched this tab's lesson type.
                    dgSavedPractices.CaptionText = "Saved Practices - (" & ds.SavedPractice.Rows.Count & " practices have been saved)"
                    dgSavedPractices.Select(0)
                    SelectPractice()
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub Load_RandomSavedPractices()
        Try
            If IO.File.Exists(Application.StartupPath & "\Results\TutorResults.xml") Then
                mobjSavedResults = New SavedResults
                mobjSavedResults.ReadXml(Application.StartupPath & "\Results\TutorResults.xml")

                Dim dr() As System.Data.DataRow
                Dim child() As System.Data.DataRow
                Dim c As SavedResults.ProfileRow

                Dim practice As SavedResults.PracticeRow
                Dim ds As SavedPracticeDisplay
                Dim dsr As SavedPracticeDisplay.SavedPracticeRow

                dr = mobjSavedResults.Profile.Select("ProfileName='" & Replace(mProfileName, "'", "''") & "'")
                If dr.Length > 0 Then
                    ds = New SavedPracticeDisplay
                End If
                For Each c In dr
                    child = c.GetChildRows("Profile_Practice")
                    For Each practice In child
                        ' This uses the same steps as Load_HomeRowSavedPractices, but keeps only
                        ' "Random Key Lesson" practices and fills the random-key grid, graph and
                        ' labels.
                        If practice.Type = "Random Key Lesson" Then
                            dsr = ds.SavedPractice.NewSavedPracticeRow

                            dsr.PracticeTime = Format(practice.PracticeDateTime, "MMMM d, yyyy  hh:mm:ss tt")
                            dsr.Focus = practice.Focus
                            dsr.TotalTime = practice.TotalTime
                            dsr.TotalKeys = practice.TotalKeys
                            dsr.Accuracy = Format((CDbl(practice.CorrectCount) / CDbl(practice.TotalKeys)) * 100, "##0.00") & "%"
                            ds.SavedPractice.AddSavedPracticeRow(dsr)
                        End If
                    Next
                Next


                If Not IsNothing(ds) Then
                    dgRandomSavedPractices.DataSource = ds.SavedPractice

                    Call FormatRandomSavedPracticesGrid(ds.SavedPractice.TableName)
                    WriteGraphData(picRandomGraph, 328, 160, Pens.Gray, Pens.Red, ds.SavedPractice)

                    dgRandomSavedPractices.CaptionText = "Saved Practices - (" & ds.SavedPractice.Rows.Count & " practices have been saved)"
                    dgRandomSavedPractices.Select(0)
                    SelectRandomPractice()
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub Load_SentenceSavedPractices()
        Try

            Dim dr() As System.Data.DataRow
            Dim child() As System.Data.DataRow
            Dim c As SaveResults_Sentence.ProfileRow

            Dim practice As SaveResults_Sentence.PracticeRow
            Dim ds As SavedSentencePracticeDisplay
            Dim dsr As SavedSentencePracticeDisplay.SavedSentencePracticeRow

            Dim obj As Sentences
            Dim objResults As SaveResults_Sentence
            obj = New Sentences
            objResults = obj.Load_SavedProfileSentences

            ' Only the returned dataset is used after this point, so the Sentences instance is
            ' released.
            obj = Nothing

            ' Load_SavedProfileSentences can return Nothing. In that case the sentence grid is
            ' left as it was.
            If Not IsNothing(objResults) Then
                dr = objResults.Profile.Select("ProfileName='" & Replace(mProfileName, "'", "''") & "'")
                If dr.Length > 0 Then
                    ds = New SavedSentencePracticeDisplay
                End If
                For Each c In dr
                    child = c.GetChildRows("Profile_Practice")
                    For Each practice In child
                        ' No Type filter is applied here. Every sentence practice saved for the
                        ' profile is listed.
                        dsr = ds.SavedSentencePractice.NewSavedSentencePracticeRow

                        dsr.PracticeTime = Format(practice.PracticeDateTime, "MMMM d, yyyy  hh:mm:ss tt")
                        dsr.TotalTime = practice.TotalTime
                        dsr.TotalWordsCorrect = practice.CorrectWordCount
                        dsr.TotalWordsIncorrect = practice.IncorrectWordCount
                        ' CInt makes this a numeric sum whatever type the columns hold. For
                        ' example, 12 correct and 3 incorrect give 15; adding the values as
                        ' strings would join them into "123".
                        dsr.TotalWords = CInt(practice.CorrectWordCount) + CInt(practice.IncorrectWordCount)
                        dsr.WPM = practice.WPM

                        ds.SavedSentencePractice.AddSavedSentencePracticeRow(dsr)
                    Next
                Next

                If Not IsNothing(ds) Then
                    dgSentenceSavedPractices.DataSource = ds.SavedSentencePractice

                    Call FormatSentenceSavedPracticesGrid(ds.SavedSentencePractice.TableName)
                    WriteSentenceGraphData(picSentenceGraph, 196, 181, Pens.Gray, Pens.Red, ds.SavedSentencePractice)

                    dgSentenceSavedPractices.CaptionText = "Saved Practices - (" & ds.SavedSentencePractice.Rows.Count & " practices have been saved)"
                    dgSentenceSavedPractices.Select(0)
                    SelectSentencePractice()
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' This builds the per-key statistics and the keystroke grid for one practice, from its
    ''' character entries. pLessonType chooses whether the home-row or random-key controls receive
    ''' the results.
    ''' </summary>
    Private Sub GenerateResultsList(ByVal pCharacterEntries() As System.Data.DataRow, ByVal pLessonType As LessonType)
        Dim dvResults As System.Data.DataView
        Dim dtResults As System.Data.DataTable
        Dim intNumberCorrect As Long
        Dim intNumberIncorrect As Long

        Try
            Dim results As CharacterTutorResults.CharacterResults
            Dim result As CharacterTutorResults.CharacterResult
            Dim c As Long

            Dim r As SavedResults.CharacterEntriesRow
            results = New CharacterTutorResults.CharacterResults

            ' Each entry is cast to SavedResults.CharacterEntriesRow, so callers must pass rows
            ' from that table; any other row type fails at run time.
            For Each r In pCharacterEntries
                result = New CharacterTutorResults.CharacterResult
                result.EnteredCharacter = r.EnteredChar
                result.ExpectedCharacter = r.ExpectedChar
                results.Add(result)
            Next

            Dim objResults As CharacterResults
            Dim row As CharacterResults.CharacterResultsRow

            objResults = New CharacterResults

            ' A fresh instance on every call keeps counts from a previously shown practice out of
            ' these totals.
            mobjCharPercentages = New CharacterPercentages

            For c = 0 To results.Count - 1
                row = objResults.CharacterResults.NewCharacterResultsRow()
                row.EnteredCharacter = results(c).EnteredCharacter
                row.ExpectedCharacter = results(c).ExpectedCharacter
                If results(c).EnteredCharacter = results(c).ExpectedCharacter Then
                    row.Result = True

                    Call UpdateCharacterPercentages(results(c).ExpectedCharacter, True)
                    intNumberCorrect = intNumberCorrect + 1
                Else
                    row.Result = False

                    ' A mistyped key counts against the key that was expected, not the key that
                    ' was pressed, so the per-key figures show which target keys the learner
                    ' misses.
                    Call UpdateCharacterPercentages(results(c).ExpectedCharacter, False)
                    intNumberIncorrect = intNumberIncorrect + 1
                End If

                objResults.CharacterResults.AddCharacterResultsRow(row)
            Next
            ' Only HomeRow and Random update the display. Any other lesson type is counted and
            ' then dropped.
            Select Case pLessonType
                Case LessonType.HomeRow
                    ucKeyStatisticDisplay.Character_Percentages = mobjCharPercentages

                    lblCorrect.Text = intNumberCorrect
                    lblIncorrect.Text = intNumberIncorrect
                    lblTotal.Text = (intNumberCorrect + intNumberIncorrect)
                    If (intNumberCorrect + intNumberIncorrect) > 0 Then
                        ' The "%" in the format multiplies by 100. For example, 47 correct and 3
                        ' incorrect give a total of 50, shown as "6.00%" incorrect and "94.00%"
                        ' correct. With no entries the division is skipped and both percentage
                        ' labels keep their previous text.
                        lblPercentageIncorrect.Text = Format(intNumberIncorrect / (intNumberCorrect + intNumberIncorrect), "##0.00%")
                        lblPercentageCorrect.Text = Format(intNumberCorrect / (intNumberCorrect + intNumberIncorrect), "##0.00%")
                    End If

                    ' The rows are marked unchanged before binding, so the grid shows them as
                    ' loaded data rather than pending additions.
                    objResults.AcceptChanges()

                    dtResults = New DataTable("CharacterResults")
                    dvResults = New System.Data.DataView(dtResults)

                    Call Me.FormatGrid(objResults)
                Case LessonType.Random
                    ucRandomKeyStatisticDisplay.Character_Percentages = mobjCharPercentages

                    lblCorrect_Random.Text = intNumberCorrect
                    lblIncorrect_Random.Text = intNumberIncorrect
                    lblTotal_Random.Text = (intNumberCorrect + intNumberIncorrect)
                    If (intNumberCorrect + intNumberIncorrect) > 0 Then
                        lblPercentageIncorrect_Random.Text = Format(intNumberIncorrect / (intNumberCorrect + intNumberIncorrect), "##0.00%")
                        lblPercentageCorrect_Random.Text = Format(intNumberCorrect / (intNumberCorrect + intNumberIncorrect), "##0.00%")
                    End If

                    objResults.AcceptChanges()

                    dtResults = New DataTable("CharacterResults")
                    dvResults = New System.Data.DataView(dtResults)

                    Call Me.FormatGrid_Random(objResults)

            End Select

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

#End Region

#Region "Format Grid"

    ''' <summary>
    ''' This builds the home-row grid's table style the first time it is needed. It expects the grid
    ''' to be bound already to a table named MappingTableName with at least five columns.
    ''' </summary>
    Private Sub FormatSavedPracticesGrid(ByVal MappingTableName As String)
        Dim blnTableExists As Boolean
        Dim ts As DataGridTableStyle
        Try
            'Format the DataGrid Table Style
            'first, check to see if this has been done
            'if it has not been done, then do it.
            'with DataGridFlicker, the datagrid resets itself every time the datasource is changed.
            'if the table style has been made previously, then you can just change the datasource and all is smooth.
            'if this code is run every time the dataSource changes, then it create a new "MappingName" every time.
            'it throws an error by default if it tries to make a new style with an existing mappingname.
            'first find out if the dgSavedPractices.TableStyles already has a DataGridTableStyle with a MappingName of pDataSet.Tables(0).TableName
            For Each ts In dgSavedPractices.TableStyles
                If ts.MappingName = MappingTableName Then
                    blnTableExists = True
                End If
            Next

            'if <> true then it did not find one
            If Not blnTableExists Then
                'Format the DataGrid Table Style
                ts = New DataGridTableStyle
                'this code will only run once per session
                ts.MappingName = MappingTableName
                ' The style is added to the grid before its column styles are read, because
                ' GridColumnStyles(0) to (4) are filled from the bound table only once the style
                ' belongs to the grid. The indexes assume the SavedPractice columns appear in the
                ' order these headers name.
                dgSavedPractices.TableStyles.Add(ts)

                'now add the style info
                ts.SelectionBackColor = Color.Yellow
                ts.SelectionForeColor = Color.Black
                ts.AlternatingBackColor = Color.LightYellow
                ts.ReadOnly = True

                ts.GridColumnStyles(0).HeaderText = "Practice Date/Time"
                ts.GridColumnStyles(0).Width = 184

                ts.GridColumnStyles(1).HeaderText = "Focus"
                ts.GridColumnStyles(1).Width = 100
                ts.GridColumnStyles(1).Alignment = HorizontalAlignment.Left

                ts.GridColumnStyles(2).HeaderText = "Total Time"
                ts.GridColumnStyles(2).Width = 115
                ts.GridColumnStyles(2).Alignment = HorizontalAlignment.Left

                ts.GridColumnStyles(3).HeaderText = "Total Keys"
                ts.GridColumnStyles(3).Width = 67
                ts.GridColumnStyles(3).Alignment = HorizontalAlignment.Center

                ts.GridColumnStyles(4).HeaderText = "Accuracy"
                ts.GridColumnStyles(4).Width = 85
                ts.GridColumnStyles(4).Alignment = HorizontalAlignment.Center

            End If


        Catch ex As Exception
            Throw ex
        Finally
            If Not IsNothing(ts) Then
                ts.Dispose()
            End If
        End Try
    End Sub

    Private Sub FormatRandomSavedPracticesGrid(ByVal MappingTableName As String)
        Dim blnTableExists As Boolean
        Dim ts As DataGridTableStyle
        Try
            'Format the DataGrid Table Style
            'first, check to see if this has been done
            'if it has not been done, then do it.
            'with DataGridFlicker, the datagrid resets itself every time the datasource is changed.
            'if the table style has been made previously, then you can just change the datasource and all is smooth.
            'if this code is run every time the dataSource changes, then it create a new "MappingName" every time.
            'it throws an error by default if it tries to make a new style with an existing mappingname.
            'first find out if the dgRandomSavedPractices.TableStyles already has a DataGridTableStyle with a MappingName of pDataSet.Tables(0).TableName
            For Each ts In dgRandomSavedPractices.TableStyles
                If ts.MappingName = MappingTableName Then
                    blnTableExists = True
                End If
            Next

            'if <> true then it did not find one
            If Not blnTableExists Then
                'Format the DataGrid Table Style
                ts = New DataGridTableStyle
                'this code will only run once per session
                ts.MappingName = MappingTableName
                dgRandomSavedPractices.TableStyles.Add(ts)

                'now add the style info
                ts.SelectionBackColor = Color.Yellow
                ts.SelectionForeColor = Color.Black
                ts.AlternatingBackColor = Color.LightYellow
                ts.ReadOnly = True

                ts.GridColumnStyles(0).HeaderText = "Practice Date/Time"
                ts.GridColumnStyles(0).Width = 184

                ts.GridColumnStyles(1).HeaderText = "Focus"
                ts.GridColumnStyles(1).Width = 100
                ts.GridColumnStyles(1).Alignment = HorizontalAlignment.Left

                ts.GridColumnStyles(2).HeaderText = "Total Time"
                ts.GridColumnStyles(2).Width = 115
                ts.GridColumnStyles(2).Alignment = HorizontalAlignment.Left

                ts.GridColumnStyles(3).HeaderText = "Total Keys"
                ts.GridColumnStyles(3).Width = 67
                ts.GridColumnStyles(3).Alignment = HorizontalAlignment.Center

                ts.GridColumnStyles(4).HeaderText = "Accuracy"
                ts.GridColumnStyles(4).Width = 85
                ts.GridColumnStyles(4).Alignment = HorizontalAlignment.Center

            End If
            If Not IsNothing(ts) Then
                ts.Dispose()
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub FormatSentenceSavedPracticesGrid(ByVal MappingTableName As String)
        Dim blnTableExists As Boolean
        Dim ts As DataGridTableStyle
        Try
            'Format the DataGrid Table Style
            'first, check to see if this has been done
            'if it has not been done, then do it.
            'with DataGridFlicker, the datagrid resets itself every time the datasource is changed.
            'if the table style has been made previously, then you can just change the datasource and all is smooth.
            'if this code is run every time the dataSource changes, then it create a new "MappingName" every time.
            'it throws an error by default if it tries to make a new style with an existing mappingname.
            'first find out if the dgSentenceSavedPractices.TableStyles already has a DataGridTableStyle with a MappingName of pDataSet.Tables(0).TableName
            For Each ts In dgSentenceSavedPractices.TableStyles
                If ts.MappingName = MappingTableName Then
                    blnTableExists = True
                End If
            Next

            'if <> true then it did not find one
            If Not blnTableExists Then
                'Format the DataGrid Table Style
                ts = New DataGridTableStyle
                'this code will only run once per session
                ts.MappingName = MappingTableName
                dgSentenceSavedPractices.TableStyles.Add(ts)

                'now add the style info
                ts.SelectionBackColor = Color.Yellow
                ts.SelectionForeColor = Color.Black
                ts.AlternatingBackColor = Color.LightYellow
                ts.ReadOnly = True

                ts.GridColumnStyles(0).HeaderText = "Practice Date/Time"
                ts.GridColumnStyles(0).Width = 174

                ts.GridColumnStyles(1).HeaderText = "Total Time"
                ts.GridColumnStyles(1).Width = 104
                ts.GridColumnStyles(1).Alignment = HorizontalAlignment.Left

                ts.GridColumnStyles(2).HeaderText = "Correct Words"
                ts.GridColumnStyles(2).Width = 79
                ts.GridColumnStyles(2).Alignment = HorizontalAlignment.Center

                ts.GridColumnStyles(3).HeaderText = "Incorrect Words"
                ts.GridColumnStyles(3).Width = 88
                ts.GridColumnStyles(3).Alignment = HorizontalAlignment.Center

                ts.GridColumnStyles(4).HeaderText = "Total Words"
                ts.GridColumnStyles(4).Width = 65
                ts.GridColumnStyles(4).Alignment = HorizontalAlignment.Center

                ts.GridColumnStyles(5).HeaderText = "WPM"
                ts.GridColumnStyles(5).Width = 45
                ts.GridColumnStyles(5).Alignment = HorizontalAlignment.Center

            End If
            If Not IsNothing(ts) Then
                ts.Dispose()
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' This has the same column layout as the sentence grid. Both expect six columns in the order
    ''' the headers name.
    ''' </summary>
    Private Sub FormatParagraphSavedPracticesGrid(ByVal MappingTableName As String)
        Dim blnTableExists As Boolean
        Dim ts As DataGridTableStyle
        Try
            'Format the DataGrid Table Style
            'first, check to see if this has been done
            'if it has not been done, then do it.
            'with DataGridFlicker, the datagrid resets itself every time the datasource is changed.
            'if the table style has been made previously, then you can just change the datasource and all is smooth.
            'if this code is run every time the dataSource changes, then it create a new "MappingName" every time.
            'it throws an error by default if it tries to make a new style with an existing mappingname.
            'first find out if the dgSavedParagraphs.TableStyles already has a DataGridTableStyle with a MappingName of pDataSet.Tables(0).TableName
            For Each ts In dgSavedParagraphs.TableStyles
                If ts.MappingName = MappingTableName Then
                    blnTableExists = True
                End If
            Next

            'if <> true then it did not find one
            If Not blnTableExists Then
                'Format the DataGrid Table Style
                ts = New DataGridTableStyle
                'this code will only run once per session
                ts.MappingName = MappingTableName
                dgSavedParagraphs.TableStyles.Add(ts)

                'now add the style info
                ts.SelectionBackColor = Color.Yellow
                ts.SelectionForeColor = Color.Black
                ts.AlternatingBackColor = Color.LightYellow
                ts.ReadOnly = True

                ts.GridColumnStyles(0).HeaderText = "Practice Date/Time"
                ts.GridColumnStyles(0).Width = 174

                ts.GridColumnStyles(1).HeaderText = "Total Time"
                ts.GridColumnStyles(1).Width = 104
                ts.GridColumnStyles(1).Alignment = HorizontalAlignment.Left

                ts.GridColumnStyles(2).HeaderText = "Correct Words"
                ts.GridColumnStyles(2).Width = 79
                ts.GridColumnStyles(2).Alignment = HorizontalAlignment.Center

                ts.GridColumnStyles(3).HeaderText = "Incorrect Words"
                ts.GridColumnStyles(3).Width = 88
                ts.GridColumnStyles(3).Alignment = HorizontalAlignment.Center

                ts.GridColumnStyles(4).HeaderText = "Total Words"
                ts.GridColumnStyles(4).Width = 65
                ts.GridColumnStyles(4).Alignment = HorizontalAlignment.Center

                ts.GridColumnStyles(5).HeaderText = "WPM"
                ts.GridColumnStyles(5).Width = 45
                ts.GridColumnStyles(5).Alignment = HorizontalAlignment.Center

            End If
            If Not IsNothing(ts) Then
                ts.Dispose()
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub FormatGrid(ByVal pCharacterResults As CharacterResults)
        Dim blnTableExists As Boolean
        Dim ts As DataGridTableStyle
        Try
            ' The grid is bound here, before the table style is added below, so the style gets its
            ' three column styles from the CharacterResults table before they are indexed.
            dgCharacterResults.DataSource = pCharacterResults.CharacterResults

            'Format the DataGrid Table Style
            'first, check to see if this has been done
            'if it has not been done, then do it.
            'with DataGridFlicker, the datagrid resets itself every time the datasource is changed.
            'if the table style has been made previously, then you can just change the datasource and all is smooth.
            'if this code is run every time the dataSource changes, then it create a new "MappingName" every time.
            'it throws an error by default if it tries to make a new style with an existing mappingname.
            'first find out if the dgCharacterResults.TableStyles already has a DataGridTableStyle with a MappingName of pDataSet.Tables(0).TableName
            For Each ts In dgCharacterResults.TableStyles
                If ts.MappingName = pCharacterResults.CharacterResults.TableName Then
                    blnTableExists = True
                End If
            Next

            'if <> true then it did not find one
            If Not blnTableExists Then
                'Format the DataGrid Table Style
                ts = New DataGridTableStyle
                'this code will only run once per session
                ts.MappingName = pCharacterResults.CharacterResults.TableName
                dgCharacterResults.TableStyles.Add(ts)

                'now add the style info
                ts.SelectionBackColor = Color.Yellow
                ts.SelectionForeColor = Color.Black
                ts.AlternatingBackColor = Color.LightYellow
                ts.ReadOnly = True

                ts.GridColumnStyles(0).HeaderText = "Entered Key"
                ts.GridColumnStyles(0).Width = 73

                ts.GridColumnStyles(1).HeaderText = "Expected Key"
                ts.GridColumnStyles(1).Width = 76

                ts.GridColumnStyles(2).HeaderText = "Result"
                ts.GridColumnStyles(2).Width = 41

                If Not IsNothing(ts) Then
                    ts.Dispose()
                End If

                ' This is set only on the call that creates the style. Later calls find the
                ' existing mapping and leave it unchanged.
                mblnGridStyleSet = True
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

End Class
