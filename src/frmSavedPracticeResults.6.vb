Imports HS.Utilities

Partial Public Class frmSavedPracticeResults
    Inherits System.Windows.Forms.Form

#Region " Class Level Declarations "

#End Region

#Region " Private Helper Classes "

    ''' <summary>
    ''' Binds the random-lesson results grid to the CharacterResults table. It adds a table style
    ''' keyed on that table's name only if the grid has none yet, so later calls rebind the data but
    ''' keep the first style.
    ''' </summary>
    Private Sub FormatGrid_Random(ByVal pCharacterResults As CharacterResults)

        Dim blnExists As Boolean
        Dim objTheGridStyle As DataGridTableStyle
        Dim objE As Exception

        Try
            ' The data source is set before the style is added. When a style whose MappingName
            ' matches the bound table is added, the DataGrid builds its column styles from the
            ' table's columns. The GridColumnStyles(0) to (2) lookups below depend on that having
            ' happened.
            Me.dgCharacterResults_Random.DataSource = pCharacterResults.CharacterResults

            ' The TableStyles collection rejects a second style with the same MappingName, so an
            ' existing one is looked for first.
            For Each objTheGridStyle In Me.dgCharacterResults_Random.TableStyles
                If objTheGridStyle.MappingName = pCharacterResults.CharacterResults.TableName Then
                    blnExists = True
                End If
            Next


            ' blnExists starts as False, so a grid with no styles always gets one here.
            If blnExists = False Then

                ' -- Create the custom GridTableStyle. 
                objTheGridStyle = New DataGridTableStyle()

                ' -- Indicate the data the grid will contain.
                objTheGridStyle.MappingName = pCharacterResults.CharacterResults.TableName

                ' -- Add the custom style to the DataGrid. 
                Me.dgCharacterResults_Random.TableStyles.Add(objTheGridStyle)

                ' -- Set the default style for the grid.
                objTheGridStyle.SelectionBackColor = System.Drawing.Color.Yellow
                ' Selected rows show black on yellow, and every other row is light yellow so rows
                ' are easier to follow.
                objTheGridStyle.SelectionForeColor = Color.Black
                objTheGridStyle.AlternatingBackColor = Color.LightYellow
                ' The grid is view-only: saved results are shown, never edited here.
                objTheGridStyle.ReadOnly = True

                ' Columns 0, 1 and 2 of the results table are taken to be entered key, expected
                ' key and result, in that order. Widths are in pixels, 73 + 76 + 41 = 190 in all.
                objTheGridStyle.GridColumnStyles(0).HeaderText = "Entered Key"
                objTheGridStyle.GridColumnStyles(0).Width = 73
                objTheGridStyle.GridColumnStyles(1).HeaderText = "Expected Key"
                objTheGridStyle.GridColumnStyles(1).Width = 76
                objTheGridStyle.GridColumnStyles(2).HeaderText = "Result"
                objTheGridStyle.GridColumnStyles(2).Width = 41

                If Not IsNothing(objTheGridStyle) Then
                    objTheGridStyle.Dispose()
                    objTheGridStyle = Nothing
                End If

                ' -- Set the mblnGridStyleSet flag so it won't be called again. 
                mblnGridStyleSet = True

            End If


        Catch ex As Exception
            ' Any failure goes back to the caller instead of being handled here.
            objE = ex
            Throw objE
        End Try

    End Sub

    ''' <summary>
    ''' Adds one keystroke to the tally for the expected key and, when Correct is True, one hit. For
    ''' example, a key typed 8 times with 6 hits ends with A_Count = 8 and A_Correct = 6.
    ''' </summary>
    Private Sub UpdateCharacterPercentages(ByVal ExpectedChar As String, ByVal Correct As Boolean)

        Dim objE As Exception

        Try

            ' Matching ignores letter case, so an expected "a" counts toward A. There is no Case
            ' Else: a value not listed here, or spelled differently, changes no count. A Nothing
            ' value fails on ToUpper and the error goes to the caller.
            Select Case ExpectedChar.ToUpper

                Case "A"

                    mobjCharPercentages.A_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.A_Correct += 1
                    End If

                Case "="

                    mobjCharPercentages.Equal_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Equal_Correct += 1
                    End If

                Case "-"

                    mobjCharPercentages.Dash_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Dash_Correct += 1
                    End If

                Case "0"

                    mobjCharPercentages.Zero_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Zero_Correct += 1
                    End If

                Case "9"

                    mobjCharPercentages.Nine_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Nine_Correct += 1
                    End If

                Case "8"

                    mobjCharPercentages.Eight_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Eight_Correct += 1
                    End If

                Case "7"

                    mobjCharPercentages.Seven_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Seven_Correct += 1
                    End If

                Case "6"

                    mobjCharPercentages.Six_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Six_Correct += 1
                    End If

                Case "5"

                    mobjCharPercentages.Five_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Five_Correct += 1
                    End If

                Case "4"

                    mobjCharPercentages.Four_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Four_Correct += 1
                    End If

                Case "3"

                    mobjCharPercentages.Three_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Three_Correct += 1
                    End If

                Case "2"

                    mobjCharPercentages.Two_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Two_Correct += 1
                    End If

                Case "1"

                    mobjCharPercentages.One_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.One_Correct += 1
                    End If

                Case "`"

                    mobjCharPercentages.LeftApostrophe_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.LeftApostrophe_Count += 1
                    End If

                ' Named keys are matched by word, not by the character they type. An expected " "
                ' does not match "SPACE" and is not counted.
                Case "SPACE"

                    mobjCharPercentages.Space_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Space_Correct += 1
                    End If

                Case "ALT"

                    mobjCharPercentages.Alt_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Alt_Correct += 1
                    End If

                Case "CONTROL"

                    mobjCharPercentages.Control_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Control_Correct += 1
                    End If


                Case "/"

                    mobjCharPercentages.ForwardSlash_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.ForwardSlash_Correct += 1
                    End If


                ' Period and comma are matched as the words "PERIOD" and "COMMA", while "/", ";",
                ' "'" and the brackets are matched as the characters themselves. An expected "."
                ' or "," is not counted.
                Case "PERIOD"

                    mobjCharPercentages.Period_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Period_Correct += 1
                    End If


                Case "COMMA"

                    mobjCharPercentages.Comma_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Comma_Correct += 1
                    End If

                Case "M"

                    mobjCharPercentages.M_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.M_Correct += 1
                    End If


                Case "N"

                    mobjCharPercentages.N_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.N_Correct += 1
                    End If

                Case "B"

                    mobjCharPercentages.B_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.B_Correct += 1
                    End If

                Case "V"

                    mobjCharPercentages.V_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.V_Correct += 1
                    End If


                Case "C"

                    mobjCharPercentages.C_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.C_Correct += 1
                    End If


                Case "X"

                    mobjCharPercentages.X_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.X_Correct += 1
                    End If


                Case "Z"

                    mobjCharPercentages.Z_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Z_Correct += 1
                    End If

                Case "SHIFT"

                    mobjCharPercentages.Shift_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Shift_Correct += 1
                    End If

                ' "\" is an ordinary character in a Visual Basic string, so this matches a single
                ' backslash.
                Case "\"

                    mobjCharPercentages.BackSlash_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.BackSlash_Correct += 1
                    End If

                Case "["

                    mobjCharPercentages.LeftBracket_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.LeftBracket_Correct += 1
                    End If

                Case "]"

                    mobjCharPercentages.RightBracket_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.RightBracket_Correct += 1
                    End If

                Case "P"

                    mobjCharPercentages.P_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.P_Correct += 1
                    End If

                Case "O"

                    mobjCharPercentages.O_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.O_Correct += 1
                    End If

                Case "I"

                    mobjCharPercentages.I_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.I_Correct += 1
                    End If

                Case "U"

                    mobjCharPercentages.U_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.U_Correct += 1
                    End If

                Case "Y"

                    mobjCharPercentages.Y_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Y_Correct += 1
                    End If

                Case "T"

                    mobjCharPercentages.T_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.T_Correct += 1
                    End If

                Case "R"

                    mobjCharPercentages.R_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.R_Correct += 1
                    End If


                Case "E"

                    mobjCharPercentages.E_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.E_Correct += 1
                    End If

                Case "Q"

                    mobjCharPercentages.Q_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Q_Correct += 1
                    End If

                Case "W"

                    mobjCharPercentages.W_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.W_Correct += 1
                    End If

                Case "TAB"

                    mobjCharPercentages.Tab_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Tab_Correct += 1
                    End If


                Case "G"

                    mobjCharPercentages.G_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.G_Correct += 1
                    End If

                Case "H"

                    mobjCharPercentages.H_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.H_Correct += 1
                    End If


                Case "S"

                    mobjCharPercentages.S_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.S_Correct += 1
                    End If

                Case "D"

                    mobjCharPercentages.D_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.D_Correct += 1
                    End If

                Case "F"

                    mobjCharPercentages.F_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.F_Correct += 1
                    End If

                Case "J"

                    mobjCharPercentages.J_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.J_Correct += 1
                    End If

                Case "K"

                    mobjCharPercentages.K_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.K_Correct += 1
                    End If

                Case "L"

                    mobjCharPercentages.L_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.L_Correct += 1
                    End If


                Case ";"

                    mobjCharPercentages.Semi_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Semi_Correct += 1
                    End If

                Case "'"

                    mobjCharPercentages.Apostrophe_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Apostrophe_Correct += 1
                    End If

                Case "ENTER"

                    mobjCharPercentages.Enter_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Enter_Correct += 1
                    End If


                ' The name includes the space and must match exactly; "CAPSLOCK" is not counted.
                Case "CAPS LOCK"

                    mobjCharPercentages.CAPS_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.CAPS_Correct += 1
                    End If

            End Select

        Catch ex As Exception
            objE = ex
            Throw objE
        End Try

    End Sub

    ''' <summary>
    ''' Shows the selected home-row session from dgSavedPractices in the labels and loads its key
    ''' results. The grid's columns are read by position: 0 total time, 1 focus, 2 total keystrokes,
    ''' 3 correct, 4 incorrect.
    ''' </summary>
    Private Sub SelectPractice()

        Dim dtSavedPractice As SavedPracticeDisplay.SavedPracticeDataTable

        Try

            Me.Cursor = Cursors.WaitCursor

            ' A data source of another type fails the cast and ends up in the message box below.
            ' No data source at all gives Nothing, and the labels are left as they were.
            dtSavedPractice = CType(dgSavedPractices.DataSource, SavedPracticeDisplay.SavedPracticeDataTable)

            ' -- Make sure that there is at least one row in the grid's datatable. 
            ' -- Also, verify that the row index is within the min/max bounds of 
            ' -- the datatable's rowcount. 
            If Not IsNothing(dtSavedPractice) Then

                ' AndAlso stops at an empty table. The upper-bound check stops a CurrentRowIndex
                ' left over from a longer list from reading past the last row.
                If dtSavedPractice.Rows.Count > 0 _
                    AndAlso _
                    dgSavedPractices.CurrentRowIndex < CType(dgSavedPractices.DataSource, SavedPracticeDisplay.SavedPracticeDataTable).Rows.Count Then

                    ' CStr fails on a DBNull cell. The error is reported in the message box, and
                    ' any labels already filled keep their new text.
                    Me.lblTotalTime.Text = CStr(dgSavedPractices(dgSavedPractices.CurrentRowIndex, 0))
                    Me.lblFocus.Text = CStr(dgSavedPractices(dgSavedPractices.CurrentRowIndex, 1))
                    Me.lblTotal.Text = CStr(dgSavedPractices(dgSavedPractices.CurrentRowIndex, 2))
                    Me.lblCorrect.Text = CStr(dgSavedPractices(dgSavedPractices.CurrentRowIndex, 3))
                    Me.lblIncorrect.Text = CStr(dgSavedPractices(dgSavedPractices.CurrentRowIndex, 4))

                    'Populate the character results grid with the key results 
                    'for this totaltime.

                    LoadKeyResults(dgSavedPractices(dgSavedPractices.CurrentRowIndex, 0), LessonType.HomeRow)

                    'Select the current row in the grid. 
                    dgSavedPractices.Select(dgSavedPractices.CurrentRowIndex)

                End If

            End If

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            ' Errors are shown to the user here rather than passed on, so a failed selection
            ' leaves the form open.
            MsgBox(ex.ToString)
        Finally

            If Not IsNothing(dtSavedPractice) Then
                dtSavedPractice.Dispose()
                dtSavedPractice = Nothing
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Same steps as SelectPractice, for dgRandomSavedPractices. It writes to the _Random labels
    ''' and loads key results as a Random lesson.
    ''' </summary>
    Private Sub SelectRandomPractice()

        Dim dtSavedPractice As SavedPracticeDisplay.SavedPracticeDataTable

        Try

            Me.Cursor = Cursors.WaitCursor

            dtSavedPractice = CType(dgRandomSavedPractices.DataSource, SavedPracticeDisplay.SavedPracticeDataTable)

            ' -- Make sure that there is at least one row in the grid's datatable. 
            ' -- Also, verify that the row index is within the min/max bounds of 
            ' -- the datatable's rowcount. 
            If Not IsNothing(dtSavedPractice) Then

                ' Same bounds rule as in SelectPractice: skip an empty table or a row index past
                ' its last row.
                If dtSavedPractice.Rows.Count > 0 _
                    AndAlso _
                    dgRandomSavedPractices.CurrentRowIndex < CType(dgRandomSavedPractices.DataSource, SavedPracticeDisplay.SavedPracticeDataTable).Rows.Count Then

                    Me.lblTotalTime_Random.Text = CStr(dgRandomSavedPractices(dgRandomSavedPractices.CurrentRowIndex, 0))
                    ' Focus is written to lblFocus, the same label SelectPractice fills, so it
                    ' shows whichever session was picked last.
                    Me.lblFocus.Text = CStr(dgRandomSavedPractices(dgRandomSavedPractices.CurrentRowIndex, 1))
                    Me.lblTotal_Random.Text = CStr(dgRandomSavedPractices(dgRandomSavedPractices.CurrentRowIndex, 2))
                    Me.lblCorrect_Random.Text = CStr(dgRandomSavedPractices(dgRandomSavedPractices.CurrentRowIndex, 3))
                    Me.lblIncorrect_Random.Text = CStr(dgRandomSavedPractices(dgRandomSavedPractices.CurrentRowIndex, 4))

                    'Populate the character results grid with the key results 
                    'for this totaltime.

                    LoadKeyResults(dgRandomSavedPractices(dgRandomSavedPractices.CurrentRowIndex, 0), LessonType.Random)

                    'Select the current row in the grid. 
                    dgRandomSavedPractices.Select(dgRandomSavedPractices.CurrentRowIndex)

                End If

            End If

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            ' As in SelectPractice, a failure is only reported to the user.
            MsgBox(ex.ToString)
        Finally

            If Not IsNothing(dtSavedPractice) Then
                dtSavedPractice.Dispose()
                dtSavedPractice = Nothing
            End If

        End Try

    End Sub

#End Region

End Class
