Partial Public Class frmHomeRowLesson
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the code of the previous target key, so the next pick can differ from it and its key
    ''' labels can be reset to the normal look.
    ''' </summary>
    Public Property LastAscii() As Integer
        Get
            Return mLastAscii
        End Get
        Set(ByVal Value As Integer)
            mLastAscii = Value
        End Set
    End Property

    ''' <summary>
    ''' Picks the next home-row target, highlights its key labels and restores the labels of the
    ''' previous target. A key may be drawn by a label named "l" plus its code and by a second one
    ''' with an "a" suffix, e.g. code 74 gives "l74" and "l74a". Both get the same styling.
    ''' </summary>
    Private Sub LoadCharacters()
        Dim intAscii As Integer
        Dim lblL As Label
        Dim curControl As Control

        Try
            intAscii = LoadAscii()

            Dim strChar As String = Chr(intAscii)

            ' Draws again while the new code equals the last one, so the same key is never asked
            ' twice in a row. This also keeps the highlight and reset branches below from matching
            ' the same label.
            Do While Not intAscii <> LastAscii
                intAscii = LoadAscii()
            Loop

            ' The finger picture is chosen from the code passed as text, not from the character.
            Set_FingerPosition(pFingerPlacement, ilFingerPositioning, intAscii.ToString)

            ' The highlight tests come before the reset tests. The reroll above keeps the two sets
            ' of names apart, so no label is both highlighted and reset in one pass.
            For Each curControl In gbKeyboard.Controls
                If TypeOf (curControl) Is Label Then
                    If curControl.Name = "l" & intAscii.ToString Then
                        lblL = CType(curControl, Label)
                        lblL.ForeColor = Color.Red
                        lblL.BorderStyle = BorderStyle.Fixed3D
                    Else
                        If curControl.Name = "l" & intAscii.ToString & "a" Then
                            lblL = CType(curControl, Label)
                            lblL.ForeColor = Color.Red
                            lblL.BorderStyle = BorderStyle.Fixed3D
                        Else
                            If curControl.Name = "l" & LastAscii.ToString Then
                                Dim lblL2 As Label = CType(curControl, Label)
                                lblL2.ForeColor = Color.Black
                                lblL2.BorderStyle = BorderStyle.FixedSingle
                            Else
                                If curControl.Name = "l" & LastAscii.ToString & "a" Then
                                    Dim lblL2 As Label = CType(curControl, Label)
                                    lblL2.ForeColor = Color.Black
                                    lblL2.BorderStyle = BorderStyle.FixedSingle
                                End If
                            End If
                        End If
                    End If
                End If
            Next

            ' Saved only after the labels are updated. The reset branches above must still see the
            ' previous code during this pass.
            LastAscii = intAscii

        Catch exp As Exception
            Throw exp
        End Try
    End Sub

    ''' <summary>
    ''' Returns a random code that the validator accepts for home-row practice. Rnd() is in [0, 1),
    ''' so the candidate runs from 65 to 186 (65 + 0 up to 65 + 121). If the validator accepts
    ''' nothing in that range, this loop never ends.
    ''' </summary>
    Private Function LoadAscii() As Integer
        Dim intAsciiValue As Integer
        Dim blnValidCharacter As Boolean

        Try
            Dim objValidator As New AsciiValidator

            blnValidCharacter = False
            Do While blnValidCharacter = False
                intAsciiValue = CInt(65 + Int(Rnd() * 122))

                ' Codes outside the home row are thrown away and redrawn, so a call may take
                ' several draws.
                blnValidCharacter = objValidator.Validate(intAsciiValue, AsciiValidator.PracticeFocus.HomeRow)
            Loop

            objValidator = Nothing
        Catch exp As Exception
            Throw exp
        End Try

        Return intAsciiValue
    End Function

    ''' <summary>
    ''' Ends a practice run: it stops the timers, re-enables Start and the results tab, builds the
    ''' results and offers to show them.
    ''' </summary>
    Private Sub FinishPractice()
        Try
            lblStatus.Visible = False
            picCorrect.Visible = False
            picIncorrect.Visible = False

            ' Fills the main window's progress bar to its maximum. This needs MdiParent to be a
            ' frmMain; any other parent makes the cast throw.
            CType(MdiParent, frmMain).StatusBar.progressBar.Value = CType(MdiParent, frmMain).StatusBar.progressBar.Maximum

            TimeElapsed.Stop()
            ElapsedTime.Stop()

            cmdStart.Enabled = True
            cmdStop.Enabled = False
            ' Tab page 1 is the results page. It is enabled here so that selecting it below is
            ' allowed.
            Me.tbHomeRow.TabPages(1).Enabled = True

            ' Results are built before the prompt, so the grid and labels are already filled if
            ' the user chooses to view them.
            PopulateResults()

            If IsNothing(mCharacterResults) = False Then
                Dim objResult As Microsoft.VisualBasic.MsgBoxResult
                objResult = MsgBox("Your finished!" & vbCrLf & vbCrLf & "Would you like to see your results?", Microsoft.VisualBasic.MsgBoxStyle.YesNo)

                If objResult = Microsoft.VisualBasic.MsgBoxResult.Yes Then
                    tbHomeRow.SelectedIndex = 1
                End If
            Else
                'No practice has yet been executed
                MsgBox("Your finished!")
            End If

            ' Cleared after the results are built, because the results code reads the time from
            ' its own field.
            mElapsedTime = 0
            Set_HomeRowBackground(True)
            Set_Descriptions(False)

            pFingerPlacement.Image = ilFingerPositioning.Images(13)
        Catch exp As Exception
            Throw exp
        End Try
    End Sub

    ''' <summary>
    ''' Adds one to the count for the expected key and one to its correct count when Correct is
    ''' True. The input is upper-cased, so "a" and "A" count as the same key. Named keys arrive as
    ''' words such as "SPACE", "TAB" or "CAPS LOCK". A value that matches no case is ignored, and
    ''' Nothing makes ToUpper throw.
    ''' </summary>
    Private Sub UpdateCharacterPercentages(ByVal ExpectedChar As String, ByVal Correct As Boolean)
        Try
            Dim character_string As String = ExpectedChar.ToUpper
            Select Case character_string
                Case "A"
                    mobjCharPercentages.A_Count = mobjCharPercentages.A_Count + 1
                    If Correct Then
                        mobjCharPercentages.A_Correct = mobjCharPercentages.A_Correct + 1
                    End If
                Case "="
                    mobjCharPercentages.Equal_Count = mobjCharPercentages.Equal_Count + 1
                    If Correct Then
                        mobjCharPercentages.Equal_Correct = mobjCharPercentages.Equal_Correct + 1
                    End If
                Case "-"
                    mobjCharPercentages.Dash_Count = mobjCharPercentages.Dash_Count + 1
                    If Correct Then
                        mobjCharPercentages.Dash_Correct = mobjCharPercentages.Dash_Correct + 1
                    End If
                Case "0"
                    mobjCharPercentages.Zero_Count = mobjCharPercentages.Zero_Count + 1
                    If Correct Then
                        mobjCharPercentages.Zero_Correct = mobjCharPercentages.Zero_Correct + 1
                    End If
                Case "9"
                    mobjCharPercentages.Nine_Count = mobjCharPercentages.Nine_Count + 1
                    If Correct Then
                        mobjCharPercentages.Nine_Correct = mobjCharPercentages.Nine_Correct + 1
                    End If
                Case "8"
                    mobjCharPercentages.Eight_Count = mobjCharPercentages.Eight_Count + 1
                    If Correct Then
                        mobjCharPercentages.Eight_Correct = mobjCharPercentages.Eight_Correct + 1
                    End If
                Case "7"
                    mobjCharPercentages.Seven_Count = mobjCharPercentages.Seven_Count + 1
                    If Correct Then
                        mobjCharPercentages.Seven_Correct = mobjCharPercentages.Seven_Correct + 1
                    End If
                Case "6"
                    mobjCharPercentages.Six_Count = mobjCharPercentages.Six_Count + 1
                    If Correct Then
                        mobjCharPercentages.Six_Correct = mobjCharPercentages.Six_Correct + 1
                    End If
                Case "5"
                    mobjCharPercentages.Five_Count = mobjCharPercentages.Five_Count + 1
                    If Correct Then
                        mobjCharPercentages.Five_Correct = mobjCharPercentages.Five_Correct + 1
                    End If
                Case "4"
                    mobjCharPercentages.Four_Count = mobjCharPercentages.Four_Count + 1
                    If Correct Then
                        mobjCharPercentages.Four_Correct = mobjCharPercentages.Four_Correct + 1
                    End If
                Case "3"
                    mobjCharPercentages.Three_Count = mobjCharPercentages.Three_Count + 1
                    If Correct Then
                        mobjCharPercentages.Three_Correct = mobjCharPercentages.Three_Correct + 1
                    End If
                Case "2"
                    mobjCharPercentages.Two_Count = mobjCharPercentages.Two_Count + 1
                    If Correct Then
                        mobjCharPercentages.Two_Correct = mobjCharPercentages.Two_Correct + 1
                    End If
                Case "1"
                    mobjCharPercentages.One_Count = mobjCharPercentages.One_Count + 1
                    If Correct Then
                        mobjCharPercentages.One_Correct = mobjCharPercentages.One_Correct + 1
                    End If
                Case "`"
                    mobjCharPercentages.LeftApostrophe_Count = mobjCharPercentages.LeftApostrophe_Count + 1
                    If Correct Then
                        mobjCharPercentages.LeftApostrophe_Count = mobjCharPercentages.LeftApostrophe_Count + 1
                    End If
                Case "SPACE"
                    mobjCharPercentages.Space_Count = mobjCharPercentages.Space_Count + 1
                    If Correct Then
                        mobjCharPercentages.Space_Correct = mobjCharPercentages.Space_Correct + 1
                    End If
                Case "ALT"
                    mobjCharPercentages.Alt_Count = mobjCharPercentages.Alt_Count + 1
                    If Correct Then
                        mobjCharPercentages.Alt_Correct = mobjCharPercentages.Alt_Correct + 1
                    End If
                Case "CONTROL"
                    mobjCharPercentages.Control_Count = mobjCharPercentages.Control_Count + 1
                    If Correct Then
                        mobjCharPercentages.Control_Correct = mobjCharPercentages.Control_Correct + 1
                    End If
                Case "/"
                    mobjCharPercentages.ForwardSlash_Count = mobjCharPercentages.ForwardSlash_Count + 1
                    If Correct Then
                        mobjCharPercentages.ForwardSlash_Correct = mobjCharPercentages.ForwardSlash_Correct + 1
                    End If
                Case "PERIOD"
                    mobjCharPercentages.Period_Count = mobjCharPercentages.Period_Count + 1
                    If Correct Then
                        mobjCharPercentages.Period_Correct = mobjCharPercentages.Period_Correct + 1
                    End If
                Case "COMMA"
                    mobjCharPercentages.Comma_Count = mobjCharPercentages.Comma_Count + 1
                    If Correct Then
                        mobjCharPercentages.Comma_Correct = mobjCharPercentages.Comma_Correct + 1
                    End If
                Case "M"
                    mobjCharPercentages.M_Count = mobjCharPercentages.M_Count + 1
                    If Correct Then
                        mobjCharPercentages.M_Correct = mobjCharPercentages.M_Correct + 1
                    End If
                Case "N"
                    mobjCharPercentages.N_Count = mobjCharPercentages.N_Count + 1
                    If Correct Then
                        mobjCharPercentages.N_Correct = mobjCharPercentages.N_Correct + 1
                    End If
                Case "B"
                    mobjCharPercentages.B_Count = mobjCharPercentages.B_Count + 1
                    If Correct Then
                        mobjCharPercentages.B_Correct = mobjCharPercentages.B_Correct + 1
                    End If
                Case "V"
                    mobjCharPercentages.V_Count = mobjCharPercentages.V_Count + 1
                    If Correct Then
                        mobjCharPercentages.V_Correct = mobjCharPercentages.V_Correct + 1
                    End If
                Case "C"
                    mobjCharPercentages.C_Count = mobjCharPercentages.C_Count + 1
                    If Correct Then
                        mobjCharPercentages.C_Correct = mobjCharPercentages.C_Correct + 1
                    End If
                Case "X"
                    mobjCharPercentages.X_Count = mobjCharPercentages.X_Count + 1
                    If Correct Then
                        mobjCharPercentages.X_Correct = mobjCharPercentages.X_Correct + 1
                    End If
                Case "Z"
                    mobjCharPercentages.Z_Count = mobjCharPercentages.Z_Count + 1
                    If Correct Then
                        mobjCharPercentages.Z_Correct = mobjCharPercentages.Z_Correct + 1
                    End If
                Case "SHIFT"
                    mobjCharPercentages.Shift_Count = mobjCharPercentages.Shift_Count + 1
                    If Correct Then
                        mobjCharPercentages.Shift_Correct = mobjCharPercentages.Shift_Correct + 1
                    End If
                Case "\"
                    mobjCharPercentages.BackSlash_Count = mobjCharPercentages.BackSlash_Count + 1
                    If Correct Then
                        mobjCharPercentages.BackSlash_Correct = mobjCharPercentages.BackSlash_Correct + 1
                    End If
                Case "["
                    mobjCharPercentages.LeftBracket_Count = mobjCharPercentages.LeftBracket_Count + 1
                    If Correct Then
                        mobjCharPercentages.LeftBracket_Correct = mobjCharPercentages.LeftBracket_Correct + 1
                    End If
                Case "]"
                    mobjCharPercentages.RightBracket_Count = mobjCharPercentages.RightBracket_Count + 1
                    If Correct Then
                        mobjCharPercentages.RightBracket_Correct = mobjCharPercentages.RightBracket_Correct + 1
                    End If
                Case "P"
                    mobjCharPercentages.P_Count = mobjCharPercentages.P_Count + 1
                    If Correct Then
                        mobjCharPercentages.P_Correct = mobjCharPercentages.P_Correct + 1
                    End If
                Case "O"
                    mobjCharPercentages.O_Count = mobjCharPercentages.O_Count + 1
                    If Correct Then
                        mobjCharPercentages.O_Correct = mobjCharPercentages.O_Correct + 1
                    End If
                Case "I"
                    mobjCharPercentages.I_Count = mobjCharPercentages.I_Count + 1
                    If Correct Then
                        mobjCharPercentages.I_Correct = mobjCharPercentages.I_Correct + 1
                    End If
                Case "U"
                    mobjCharPercentages.U_Count = mobjCharPercentages.U_Count + 1
                    If Correct Then
                        mobjCharPercentages.U_Correct = mobjCharPercentages.U_Correct + 1
                    End If
                Case "Y"
                    mobjCharPercentages.Y_Count = mobjCharPercentages.Y_Count + 1
                    If Correct Then
                        mobjCharPercentages.Y_Correct = mobjCharPercentages.Y_Correct + 1
                    End If
                Case "T"
                    mobjCharPercentages.T_Count = mobjCharPercentages.T_Count + 1
                    If Correct Then
                        mobjCharPercentages.T_Correct = mobjCharPercentages.T_Correct + 1
                    End If
                Case "R"
                    mobjCharPercentages.R_Count = mobjCharPercentages.R_Count + 1
                    If Correct Then
                        mobjCharPercentages.R_Correct = mobjCharPercentages.R_Correct + 1
                    End If
                Case "E"
                    mobjCharPercentages.E_Count = mobjCharPercentages.E_Count + 1
                    If Correct Then
                        mobjCharPercentages.E_Correct = mobjCharPercentages.E_Correct + 1
                    End If
                Case "Q"
                    mobjCharPercentages.Q_Count = mobjCharPercentages.Q_Count + 1
                    If Correct Then
                        mobjCharPercentages.Q_Correct = mobjCharPercentages.Q_Correct + 1
                    End If
                Case "W"
                    mobjCharPercentages.W_Count = mobjCharPercentages.W_Count + 1
                    If Correct Then
                        mobjCharPercentages.W_Correct = mobjCharPercentages.W_Correct + 1
                    End If
                Case "TAB"
                    mobjCharPercentages.Tab_Count = mobjCharPercentages.Tab_Count + 1
                    If Correct Then
                        mobjCharPercentages.Tab_Correct = mobjCharPercentages.Tab_Correct + 1
                    End If
                Case "G"
                    mobjCharPercentages.G_Count = mobjCharPercentages.G_Count + 1
                    If Correct Then
                        mobjCharPercentages.G_Correct = mobjCharPercentages.G_Correct + 1
                    End If
                Case "H"
                    mobjCharPercentages.H_Count = mobjCharPercentages.H_Count + 1
                    If Correct Then
                        mobjCharPercentages.H_Correct = mobjCharPercentages.H_Correct + 1
                    End If
                Case "S"
                    mobjCharPercentages.S_Count = mobjCharPercentages.S_Count + 1
                    If Correct Then
                        mobjCharPercentages.S_Correct = mobjCharPercentages.S_Correct + 1
                    End If
                Case "D"
                    mobjCharPercentages.D_Count = mobjCharPercentages.D_Count + 1
                    If Correct Then
                        mobjCharPercentages.D_Correct = mobjCharPercentages.D_Correct + 1
                    End If
                Case "F"
                    mobjCharPercentages.F_Count = mobjCharPercentages.F_Count + 1
                    If Correct Then
                        mobjCharPercentages.F_Correct = mobjCharPercentages.F_Correct + 1
                    End If
                Case "J"
                    mobjCharPercentages.J_Count = mobjCharPercentages.J_Count + 1
                    If Correct Then
                        mobjCharPercentages.J_Correct = mobjCharPercentages.J_Correct + 1
                    End If
                Case "K"
                    mobjCharPercentages.K_Count = mobjCharPercentages.K_Count + 1
                    If Correct Then
                        mobjCharPercentages.K_Correct = mobjCharPercentages.K_Correct + 1
                    End If
                Case "L"
                    mobjCharPercentages.L_Count = mobjCharPercentages.L_Count + 1
                    If Correct Then
                        mobjCharPercentages.L_Correct = mobjCharPercentages.L_Correct + 1
                    End If
                Case ";"
                    mobjCharPercentages.Semi_Count = mobjCharPercentages.Semi_Count + 1
                    If Correct Then
                        mobjCharPercentages.Semi_Correct = mobjCharPercentages.Semi_Correct + 1
                    End If
                Case "'"
                    mobjCharPercentages.Apostrophe_Count = mobjCharPercentages.Apostrophe_Count + 1
                    If Correct Then
                        mobjCharPercentages.Apostrophe_Correct = mobjCharPercentages.Apostrophe_Correct + 1
                    End If
                Case "ENTER"
                    mobjCharPercentages.Enter_Count = mobjCharPercentages.Enter_Count + 1
                    If Correct Then
                        mobjCharPercentages.Enter_Correct = mobjCharPercentages.Enter_Correct + 1
                    End If
                Case "CAPS LOCK"
                    mobjCharPercentages.CAPS_Count = mobjCharPercentages.CAPS_Count + 1
                    If Correct Then
                        mobjCharPercentages.CAPS_Correct = mobjCharPercentages.CAPS_Correct + 1
                    End If
            End Select

        Catch exp As Exception
            Throw exp
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the results table and all counts from mCharacterResults on each call.
    ''' mobjCharPercentages is replaced first, so earlier calls never add to these counts.
    ''' </summary>
    Private Sub GenerateResultsList()
        Dim intTotalCorrect, intTotalIncorrect As Integer

        Try
            Dim objCharResults As New CharacterResults
            Dim objCharacterResults As CharacterResults.CharacterResultsRow
            mobjCharPercentages = New CharacterPercentages

            ' A Long index, converted with CInt for each list access.
            Dim intTotal As New Long

            Do While intTotal < mCharacterResults.Count
                objCharacterResults = objCharResults.CharacterResults.NewCharacterResultsRow
                objCharacterResults.EnteredCharacter = CStr(mCharacterResults(CInt(intTotal)).EnteredCharacter)
                objCharacterResults.ExpectedCharacter = CStr(mCharacterResults(CInt(intTotal)).ExpectedCharacter)
                ' Each entry is scored once. Its row, its per-key count and one of the two totals
                ' are all updated together, so the totals always add up to the number of rows.
                If mCharacterResults(CInt(intTotal)).EnteredCharacter = mCharacterResults(CInt(intTotal)).ExpectedCharacter Then
                    objCharacterResults.Result = True

                    UpdateCharacterPercentages(CStr(mCharacterResults(CInt(intTotal)).ExpectedCharacter), True)

                    intTotalCorrect = intTotalCorrect + 1
                Else
                    objCharacterResults.Result = False

                    UpdateCharacterPercentages(CStr(mCharacterResults(CInt(intTotal)).ExpectedCharacter), False)

                    intTotalIncorrect = intTotalIncorrect + 1
                End If

                objCharResults.CharacterResults.AddCharacterResultsRow(objCharacterResults)

                intTotal += 1
            Loop

            ' Hands the finished counts to the key statistics display after the loop, so it never
            ' sees a partly filled object.
            Me.KeyStatisticDisplay.Character_Percentages = mobjCharPercentages

            'summary section
            lblCorrect.Text = CStr(intTotalCorrect)
            lblIncorrect.Text = CStr(intTotalIncorrect)
            lblTotal.Text = CStr(intTotalCorrect + intTotalIncorrect)
            ' The percentages are set only when at least one entry exists, which avoids dividing
            ' by zero. With no entries the two percentage labels keep their earlier text. Example:
            ' 45 correct and 5 incorrect give 45 / 50 = 0.9, shown as "90.00%", and 5 / 50 shown
            ' as "10.00%".
            If intTotalCorrect + intTotalIncorrect > 0 Then
                lblPercentageCorrect.Text = Format(CDbl(intTotalCorrect) / CDbl(intTotalCorrect + intTotalIncorrect), "##0.00%")
                lblPercentageIncorrect.Text = Format(CDbl(intTotalIncorrect) / CDbl(intTotalCorrect + intTotalIncorrect), "##0.00%")
            End If

            ' Marks every added row as unchanged before the table is bound to the grid.
            objCharResults.AcceptChanges()

            Dim objDataview As DataView
            Dim objCharacterResultsTable As New DataTable("CharacterResults")

            objDataview = New DataView(objCharacterResultsTable)

            FormatGrid(objCharResults)
        Catch exp As Exception
            ' Errors here are shown as text and not rethrown, so FinishPractice still reaches its
            ' prompt.
            MsgBox(exp.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Binds the results table to the grid on every call, but builds the column style only once,
    ''' guarded by mblnGridStyleSet.
    ''' </summary>
    Private Sub FormatGrid(ByVal pCharacterResults As CharacterResults)
        Try
            dgCharacterResults.DataSource = pCharacterResults.CharacterResults

            If mblnGridStyleSet = False Then
                'DataGrid formattting
                'Set the style

                'This is here so the datagrid only gets formatted once
                Dim objGridStyle As New DataGridTableStyle

                ' Must equal the bound table's name, or the grid will not apply this style.
                objGridStyle.MappingName = pCharacterResults.CharacterResults.TableName

                ' Adding the style while the grid is bound to a table of that name fills
                ' GridColumnStyles. That is why the columns are indexed only after this line, and
                ' why DataSource is set first.
                dgCharacterResults.TableStyles.Add(objGridStyle)

                objGridStyle.SelectionBackColor = Color.Yellow
                objGridStyle.SelectionForeColor = Color.Black
                objGridStyle.AlternatingBackColor = Color.LightYellow
                objGridStyle.ReadOnly = True

                ' Column positions 0, 1 and 2 follow the column order of the CharacterResults
                ' table: entered key, expected key, result. Reordering that table's columns would
                ' put these headers on the wrong data.
                objGridStyle.GridColumnStyles(0).HeaderText = "Entered Key"
                objGridStyle.GridColumnStyles(0).Width = 86
                objGridStyle.GridColumnStyles(0).Alignment = HorizontalAlignment.Left

                objGridStyle.GridColumnStyles(1).HeaderText = "Expected Key"
                objGridStyle.GridColumnStyles(1).Width = 86
                objGridStyle.GridColumnStyles(1).Alignment = HorizontalAlignment.Left

                objGridStyle.GridColumnStyles(2).HeaderText = "Result"
                objGridStyle.GridColumnStyles(2).Width = 50
                objGridStyle.GridColumnStyles(2).Alignment = HorizontalAlignment.Center

                If IsNothing(objGridStyle) = False Then
                    objGridStyle.Dispose()
                End If

                ' Set only after the style has been fully applied. If an exception is thrown
                ' above, formatting is tried again on the next call.
                mblnGridStyleSet = True
            End If
        Catch exp As Exception
            Throw exp
        End Try
    End Sub

    ''' <summary>
    ''' Fills the results grid and summary labels, then shows the time recorded for the last
    ''' practice.
    ''' </summary>
    Private Sub PopulateResults()
        Try
            GenerateResultsList()
            lblTotalTime.Text = mLast_ElapsedPracticeTime
        Catch exp As Exception
            Throw exp
        End Try
    End Sub

End Class
