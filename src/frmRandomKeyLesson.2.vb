Partial Public Class frmRandomKeyLesson
    Inherits System.Windows.Forms.Form

#Region "Variables"

#Region "Results Variables"
#End Region

#End Region

#Region "Properties"

    ''' <summary>
    ''' LastAscii holds the code of the key currently highlighted on the keyboard. LoadCharacters
    ''' reads it to avoid repeats and to restore that key's labels.
    ''' </summary>
    Public Property LastAscii() As Integer
        Get
            Return mLastAscii
        End Get
        Set(ByVal Value As Integer)
            mLastAscii = Value
        End Set
    End Property

#End Region

#Region "Methods"

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' LoadCharacters picks the next practice key, points the hand image at it, highlights its
    ''' labels and restores the previously highlighted ones.
    ''' </summary>
    Private Sub LoadCharacters()
        'Declarations

        Dim ObjControl As Control
        Dim ObjLabel As Label
        Dim objEnableLabel As Label
        Dim IEncodeChar As String
        Dim intAsciiCode As Integer

        Try
            'Get Random Character
            intAsciiCode = LoadAscii()
            IEncodeChar = Chr(intAsciiCode)

            'Check that the previous ascii character isnt the same
            Do While intAsciiCode = LastAscii
                intAsciiCode = LoadAscii()
            Loop

            'Place Proper Hand Graphic
            Set_FingerPosition(pFingerPlacement, _
                ilFingerPositioning, intAsciiCode)

            For Each ObjControl In gbKeyboard.Controls
                If TypeOf ObjControl Is Label Then
                    'Highlight Key
                    If ObjControl.Name = "l" & intAsciiCode Then
                        ObjLabel = ObjControl
                        ObjLabel.ForeColor = Color.Red
                        ObjLabel.BorderStyle = BorderStyle.Fixed3D
                    ElseIf ObjControl.Name = "l" & intAsciiCode & "a" Then
                        ObjLabel = ObjControl
                        ObjLabel.ForeColor = Color.Red
                        ObjLabel.BorderStyle = BorderStyle.Fixed3D
                    ElseIf ObjControl.Name = "l" & LastAscii Then
                        'Restore This Character
                        objEnableLabel = ObjControl
                        objEnableLabel.ForeColor = Color.Black
                        objEnableLabel.BorderStyle = BorderStyle.FixedSingle
                    ElseIf ObjControl.Name = "l" & LastAscii & "a" Then
                        'Restore This Character
                        objEnableLabel = ObjControl
                        objEnableLabel.ForeColor = Color.Black
                        objEnableLabel.BorderStyle = BorderStyle.FixedSingle
                    End If
                End If
            Next
            ' LastAscii is updated only after the scan, because the scan uses the previous value
            ' to find and restore the last highlighted label.
            LastAscii = intAsciiCode
        Catch ex As Exception
            'Well Catch the Error and Rethrow Back
            'Much easier to Debug/Login Error with this Method
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' LoadAscii returns a random code that AsciiValidator accepts for the focus selected in
    ''' cboFocus. It returns only after a code passes validation.
    ''' </summary>
    Private Function LoadAscii() As Integer
        'Declarations
        Dim ArrayCharacters As AsciiValidator
        Dim intResult As Boolean
        Dim intAsciiCode As Integer

        Try
            ArrayCharacters = New AsciiValidator
            ' This is rejection sampling. Each branch draws from a range wider than the allowed
            ' set, and AsciiValidator.Validate decides what to keep. If SelectedIndex matches no
            ' PracticeFocus case, no new code is drawn and the same value is validated again on
            ' every pass.
            Do Until intResult = True
                Select Case cboFocus.SelectedIndex
                    Case AsciiValidator.PracticeFocus.PF_Alphabetic
                        'Choose A Random Character
                        'Lowercase Characters 97 -> 122
                        'Uppercase Characters 65 -> 90
                        intAsciiCode = 9 + (Int(Rnd() * 214))
                    Case AsciiValidator.PracticeFocus.PF_AlphaNumberic
                        'Lowercase Characters 97 -> 122
                        'Uppercase Characters 65 -> 90
                        intAsciiCode = 9 + (Int(Rnd() * 214))
                    Case AsciiValidator.PracticeFocus.PF_Numberic
                        intAsciiCode = 9 + (Int(Rnd() * 214))
                    Case AsciiValidator.PracticeFocus.PF_Letters
                        'Uppercase Characters 65 -> 90
                        intAsciiCode = 65 + (Int(Rnd() * 26))
                    Case AsciiValidator.PracticeFocus.PF_Symbols
                        'Random Symbols
                        intAsciiCode = 48 + (Int(Rnd() * 43))
                    Case AsciiValidator.PracticeFocus.PF_NumberPad
                        'Number Pad
                        intAsciiCode = 48 + (Int(Rnd() * 10))
                    Case AsciiValidator.PracticeFocus.PF_Everything
                        'Whole Keyboard
                        intAsciiCode = 9 + (Int(Rnd() * 214))
                End Select

                'Validate that the Character is Valid
                intResult = ArrayCharacters.Validate(intAsciiCode, cboFocus.SelectedIndex)
            Loop
            ArrayCharacters = Nothing
        Catch ex As Exception
            Throw ex
        End Try
        Return intAsciiCode
    End Function

    ''' <summary>
    ''' FinishPractice ends the session. It stops timing, restores the Start and Stop buttons,
    ''' builds the results, offers to show them, and resets the keyboard and hand image.
    ''' </summary>
    Private Sub FinishPractice()
        Try
            'Hide Icons
            picCorrect.Visible = False
            picIncorrect.Visible = False

            'Fill Progress Bar
            CType(Me.MdiParent, frmMain).StatusBar.progressBar.Value = CType(MdiParent, frmMain).StatusBar.progressBar.Maximum

            'Stop Clock
            TimeElapsed.Stop()
            ' Both timers are stopped, so no tick can fire while the results prompt is open.
            ElapsedTime.Stop()

            'Enable Start/Disable Stop 
            cmdStart.Enabled = True
            cmdStop.Enabled = False
            ' Tab index 1 is the one selected when the user asks to see results. It is enabled
            ' here, before the prompt, so that it can be selected.
            tbRandomKey.TabPages(1).Enabled = True

            'Populate Result Grid, Give Statistics
            PopulateResults()

            'Display Results
            If Not IsNothing(mCharacterResults) Then
                If MsgBox("Your finished!" & ControlChars.CrLf & _
                            ControlChars.CrLf & "Would you like to see your results?", _
                            MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    'Show Results
                    'Change Tab To Results
                    tbRandomKey.SelectedIndex = 1
                End If
            Else
                'Display Nothing
                MsgBox("Your finished!")
            End If

            'Clear elapsed time
            mElapsedTime = Nothing

            'Reset Tabbing Discriptions
            Set_Descriptions(False)
            Set_KeyBackground(False)

            'Reset Finger Image
            pFingerPlacement.Image = ilFingerPositioning.Images(13)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' UpdateCharacterPercentages adds one attempt to the expected key's count, plus one correct
    ''' when Correct is True.
    ''' </summary>
    Private Sub UpdateCharacterPercentages(ByVal ExpectedChar As String, ByVal Correct As Boolean)
        'Calculate Correct/InCorrect Count Percentages
        Try
            ' The key is upper-cased first, so "a" and "A" are counted under the same key. Named
            ' keys must arrive as the upper-case words in these cases, for example "CAPS LOCK"
            ' with its space. A key that matches no case is not counted. A Nothing key throws
            ' before any count changes.
            Select Case ExpectedChar.ToUpper
                Case "A" 'A
                    mobjCharPercentages.A_Count = mobjCharPercentages.A_Count + 1
                    If Correct Then mobjCharPercentages.A_Correct = mobjCharPercentages.A_Correct + 1
                Case "=" 'Equals
                    mobjCharPercentages.Equal_Count = mobjCharPercentages.Equal_Count + 1
                    If Correct Then mobjCharPercentages.Equal_Correct = mobjCharPercentages.Equal_Correct + 1

                Case "-" 'Dash
                    mobjCharPercentages.Dash_Count = mobjCharPercentages.Dash_Count + 1
                    If Correct Then mobjCharPercentages.Dash_Correct = mobjCharPercentages.Dash_Correct + 1
                Case "0" 'Zero
                    mobjCharPercentages.Zero_Count = mobjCharPercentages.Zero_Count + 1
                    If Correct Then mobjCharPercentages.Zero_Correct = mobjCharPercentages.Zero_Correct + 1
                Case "9" 'Nine
                    mobjCharPercentages.Nine_Count = mobjCharPercentages.Nine_Count + 1
                    If Correct Then mobjCharPercentages.Nine_Correct = mobjCharPercentages.Nine_Correct + 1
                Case "8" 'Eight
                    mobjCharPercentages.Eight_Count = mobjCharPercentages.Eight_Count + 1
                    If Correct Then mobjCharPercentages.Eight_Correct = mobjCharPercentages.Eight_Correct + 1
                Case "7" 'Seven
                    mobjCharPercentages.Seven_Count = mobjCharPercentages.Seven_Count + 1
                    If Correct Then mobjCharPercentages.Seven_Correct = mobjCharPercentages.Seven_Correct + 1
                Case "6" 'Six
                    mobjCharPercentages.Six_Count = mobjCharPercentages.Six_Count + 1
                    If Correct Then mobjCharPercentages.Six_Correct = mobjCharPercentages.Six_Correct + 1
                Case "5" 'Five
                    mobjCharPercentages.Five_Count = mobjCharPercentages.Five_Count + 1
                    If Correct Then mobjCharPercentages.Five_Correct = mobjCharPercentages.Five_Correct + 1
                Case "4" 'Four
                    mobjCharPercentages.Four_Count = mobjCharPercentages.Four_Count + 1
                    If Correct Then mobjCharPercentages.Four_Correct = mobjCharPercentages.Four_Correct + 1
                Case "3" 'Three
                    mobjCharPercentages.Three_Count = mobjCharPercentages.Three_Count + 1
                    If Correct Then mobjCharPercentages.Three_Correct = mobjCharPercentages.Three_Correct + 1
                Case "2" 'Two
                    mobjCharPercentages.Two_Count = mobjCharPercentages.Two_Count + 1
                    If Correct Then mobjCharPercentages.Two_Correct = mobjCharPercentages.Two_Correct + 1
                Case "1" 'One
                    mobjCharPercentages.One_Count = mobjCharPercentages.One_Count + 1
                    If Correct Then mobjCharPercentages.One_Correct = mobjCharPercentages.One_Correct + 1
                Case "`"
                    mobjCharPercentages.LeftApostrophe_Count = mobjCharPercentages.LeftApostrophe_Count + 1
                    If Correct Then mobjCharPercentages.LeftApostrophe_Count = mobjCharPercentages.LeftApostrophe_Count + 1
                Case "SPACE"
                    mobjCharPercentages.Space_Count = mobjCharPercentages.Space_Count + 1
                    If Correct Then mobjCharPercentages.Space_Correct = mobjCharPercentages.Space_Correct + 1
                Case "ALT"
                    mobjCharPercentages.Alt_Count = mobjCharPercentages.Alt_Count + 1
                    If Correct Then mobjCharPercentages.Alt_Correct = mobjCharPercentages.Alt_Correct + 1
                Case "CONTROL"
                    mobjCharPercentages.Control_Count = mobjCharPercentages.Control_Count + 1
                    If Correct Then mobjCharPercentages.Control_Correct = mobjCharPercentages.Control_Correct + 1
                Case "/"
                    mobjCharPercentages.ForwardSlash_Count = mobjCharPercentages.ForwardSlash_Count + 1
                    If Correct Then mobjCharPercentages.ForwardSlash_Correct = mobjCharPercentages.ForwardSlash_Correct + 1
                Case "PERIOD"
                    mobjCharPercentages.Period_Count = mobjCharPercentages.Period_Count + 1
                    If Correct Then mobjCharPercentages.Period_Correct = mobjCharPercentages.Period_Correct + 1
                Case "COMMA"
                    mobjCharPercentages.Comma_Count = mobjCharPercentages.Comma_Count + 1
                    If Correct Then mobjCharPercentages.Comma_Correct = mobjCharPercentages.Comma_Correct + 1
                Case "M"
                    mobjCharPercentages.M_Count = mobjCharPercentages.M_Count + 1
                    If Correct Then mobjCharPercentages.M_Correct = mobjCharPercentages.M_Correct + 1
                Case "N"
                    mobjCharPercentages.N_Count = mobjCharPercentages.N_Count + 1
                    If Correct Then mobjCharPercentages.N_Correct = mobjCharPercentages.N_Correct + 1
                Case "B"
                    mobjCharPercentages.B_Count = mobjCharPercentages.B_Count + 1
                    If Correct Then mobjCharPercentages.B_Correct = mobjCharPercentages.B_Correct + 1
                Case "V"
                    mobjCharPercentages.V_Count = mobjCharPercentages.V_Count + 1
                    If Correct Then mobjCharPercentages.V_Correct = mobjCharPercentages.V_Correct + 1
                Case "C"
                    mobjCharPercentages.C_Count = mobjCharPercentages.C_Count + 1
                    If Correct Then mobjCharPercentages.C_Correct = mobjCharPercentages.C_Correct + 1
                Case "X"
                    mobjCharPercentages.X_Count = mobjCharPercentages.X_Count + 1
                    If Correct Then mobjCharPercentages.X_Correct = mobjCharPercentages.X_Correct + 1
                Case "Z"
                    mobjCharPercentages.Z_Count = mobjCharPercentages.Z_Count + 1
                    If Correct Then mobjCharPercentages.Z_Correct = mobjCharPercentages.Z_Correct + 1
                Case "SHIFT"
                    mobjCharPercentages.Shift_Count = mobjCharPercentages.Shift_Count + 1
                    If Correct Then mobjCharPercentages.Shift_Correct = mobjCharPercentages.Shift_Correct + 1
                Case "\"
                    mobjCharPercentages.BackSlash_Count = mobjCharPercentages.BackSlash_Count + 1
                    If Correct Then mobjCharPercentages.BackSlash_Correct = mobjCharPercentages.BackSlash_Correct + 1
                Case "["
                    mobjCharPercentages.LeftBracket_Count = mobjCharPercentages.LeftBracket_Count + 1
                    If Correct Then mobjCharPercentages.LeftBracket_Correct = mobjCharPercentages.LeftBracket_Correct + 1
                Case "]"
                    mobjCharPercentages.RightBracket_Count = mobjCharPercentages.RightBracket_Count + 1
                    If Correct Then mobjCharPercentages.RightBracket_Correct = mobjCharPercentages.RightBracket_Correct + 1
                Case "P"
                    mobjCharPercentages.P_Count = mobjCharPercentages.P_Count + 1
                    If Correct Then mobjCharPercentages.P_Correct = mobjCharPercentages.P_Correct + 1
                Case "O"
                    mobjCharPercentages.O_Count = mobjCharPercentages.O_Count + 1
                    If Correct Then mobjCharPercentages.O_Correct = mobjCharPercentages.O_Correct + 1
                Case "I"
                    mobjCharPercentages.I_Count = mobjCharPercentages.I_Count + 1
                    If Correct Then mobjCharPercentages.I_Correct = mobjCharPercentages.I_Correct + 1
                Case "U"
                    mobjCharPercentages.U_Count = mobjCharPercentages.U_Count + 1
                    If Correct Then mobjCharPercentages.U_Correct = mobjCharPercentages.U_Correct + 1
                Case "Y"
                    mobjCharPercentages.Y_Count = mobjCharPercentages.Y_Count + 1
                    If Correct Then mobjCharPercentages.Y_Correct = mobjCharPercentages.Y_Correct + 1
                Case "T"
                    mobjCharPercentages.T_Count = mobjCharPercentages.T_Count + 1
                    If Correct Then mobjCharPercentages.T_Correct = mobjCharPercentages.T_Correct + 1
                Case "R"
                    mobjCharPercentages.R_Count = mobjCharPercentages.R_Count + 1
                    If Correct Then mobjCharPercentages.R_Correct = mobjCharPercentages.R_Correct + 1
                Case "E"
                    mobjCharPercentages.E_Count = mobjCharPercentages.E_Count + 1
                    If Correct Then mobjCharPercentages.E_Correct = mobjCharPercentages.E_Correct + 1
                Case "Q"
                    mobjCharPercentages.Q_Count = mobjCharPercentages.Q_Count + 1
                    If Correct Then mobjCharPercentages.Q_Correct = mobjCharPercentages.Q_Correct + 1
                Case "W"
                    mobjCharPercentages.W_Count = mobjCharPercentages.W_Count + 1
                    If Correct Then mobjCharPercentages.W_Correct = mobjCharPercentages.W_Correct + 1
                Case "TAB"
                    mobjCharPercentages.Tab_Count = mobjCharPercentages.Tab_Count + 1
                    If Correct Then mobjCharPercentages.Tab_Correct = mobjCharPercentages.Tab_Correct + 1
                Case "G"
                    mobjCharPercentages.G_Count = mobjCharPercentages.G_Count + 1
                    If Correct Then mobjCharPercentages.G_Correct = mobjCharPercentages.G_Correct + 1
                Case "H"
                    mobjCharPercentages.H_Count = mobjCharPercentages.H_Count + 1
                    If Correct Then mobjCharPercentages.H_Correct = mobjCharPercentages.H_Correct + 1
                Case "S"
                    mobjCharPercentages.S_Count = mobjCharPercentages.S_Count + 1
                    If Correct Then mobjCharPercentages.S_Correct = mobjCharPercentages.S_Correct + 1
                Case "D"
                    mobjCharPercentages.D_Count = mobjCharPercentages.D_Count + 1
                    If Correct Then mobjCharPercentages.D_Correct = mobjCharPercentages.D_Correct + 1
                Case "F"
                    mobjCharPercentages.F_Count = mobjCharPercentages.F_Count + 1
                    If Correct Then mobjCharPercentages.F_Correct = mobjCharPercentages.F_Correct + 1
                Case "J"
                    mobjCharPercentages.J_Count = mobjCharPercentages.J_Count + 1
                    If Correct Then mobjCharPercentages.J_Correct = mobjCharPercentages.J_Correct + 1
                Case "K"
                    mobjCharPercentages.K_Count = mobjCharPercentages.K_Count + 1
                    If Correct Then mobjCharPercentages.K_Correct = mobjCharPercentages.K_Correct + 1
                Case "L"
                    mobjCharPercentages.L_Count = mobjCharPercentages.L_Count + 1
                    If Correct Then mobjCharPercentages.L_Correct = mobjCharPercentages.L_Correct + 1
                Case ";"
                    mobjCharPercentages.Semi_Count = mobjCharPercentages.Semi_Count + 1
                    If Correct Then mobjCharPercentages.Semi_Correct = mobjCharPercentages.Semi_Correct + 1
                Case "'"
                    mobjCharPercentages.Apostrophe_Count = mobjCharPercentages.Apostrophe_Count + 1
                    If Correct Then mobjCharPercentages.Apostrophe_Correct = mobjCharPercentages.Apostrophe_Correct + 1
                Case "ENTER"
                    mobjCharPercentages.Enter_Count = mobjCharPercentages.Enter_Count + 1
                    If Correct Then mobjCharPercentages.Enter_Correct = mobjCharPercentages.Enter_Correct + 1
                Case "CAPS LOCK"
                    mobjCharPercentages.CAPS_Count = mobjCharPercentages.CAPS_Count + 1
                    If Correct Then mobjCharPercentages.CAPS_Correct = mobjCharPercentages.CAPS_Correct + 1
            End Select
        Catch ex As Exception
            'Well Catch the Error and Rethrow Back
            'Much easier to Debug/Login Error with this Method
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' GenerateResultsList turns the keystroke log into result rows, per-key counts, and total and
    ''' percentage labels.
    ''' </summary>
    Private Sub GenerateResultsList()
        'Declarations
        Dim intCountCorrect, intCount, intCountIncorrect As Long
        Dim objCharacterResults As CharacterResults
        Dim objNewRow As CharacterResults.CharacterResultsRow
        Dim objTable As DataTable
        Dim objView As DataView

        Try
            'Initialize Result Object
            objCharacterResults = New CharacterResults

            'Initialize Character Percentages
            mobjCharPercentages = New CharacterPercentages

            ' mCharacterResults must be set before this runs. If it is Nothing, reading Count
            ' throws. The error is then shown by the handler below and is not rethrown.
            Do While intCount < mCharacterResults.Count
                'Create A New Character Results Row
                objNewRow = objCharacterResults._CharacterResults.NewCharacterResultsRow

                'Set Character Entered/Expected 
                objNewRow.EnteredCharacter = mCharacterResults(intCount).EnteredCharacter
                objNewRow.ExpectedCharacter = mCharacterResults(intCount).ExpectedCharacter

                'Verifies that the Expected Character was Entered
                If mCharacterResults(intCount).EnteredCharacter = _
                    mCharacterResults(intCount).ExpectedCharacter Then
                    objNewRow.Result = True

                    'Calculate Correct/InCorrect Count Percentages
                    UpdateCharacterPercentages(mCharacterResults(intCount).ExpectedCharacter, True)
                    intCountCorrect = intCountCorrect + 1
                Else
                    objNewRow.Result = False

                    'Calculate Correct/InCorrect Count Percentages
                    UpdateCharacterPercentages(mCharacterResults(intCount).ExpectedCharacter, False)
                    intCountIncorrect = intCountIncorrect + 1

                End If

                objCharacterResults._CharacterResults.AddCharacterResultsRow(objNewRow)
                intCount = intCount + 1
            Loop

            'Update Statistic Percentage Display
            ucKeyStatisticDisplay.Character_Percentages = mobjCharPercentages

            'Set Correct/InCorrect/Total Count
            lblCorrect.Text = intCountCorrect
            lblIncorrect.Text = intCountIncorrect
            lblTotal.Text = intCountCorrect + intCountIncorrect

            ' With no keystrokes, the percentage labels keep whatever text they had before, which
            ' avoids a division by zero.
            If intCountCorrect + intCountIncorrect > 0 Then
                ' Format with "%" multiplies by 100. For example, 3 correct and 1 wrong shows
                ' "25.00%" here and "75.00%" below.
                lblPercentageIncorrect.Text = Format((intCountIncorrect / (intCountCorrect + intCountIncorrect)), "##0.00%")
                lblPercentageCorrect.Text = Format((intCountCorrect / (intCountCorrect + intCountIncorrect)), "##0.00%")
            End If

            ' Marks all added rows as unchanged before the result set is passed to FormatGrid.
            objCharacterResults.AcceptChanges()

            '<ShowResultsInGrid> 'Simple Data Grid Binding
            'Create Data Table
            objTable = New DataTable("CharacterResults")
            'Create Data View
            objView = New DataView(objTable)

            'Format Grid Here
            FormatGrid(objCharacterResults)
        Catch ex As Exception
            ' Unlike the other methods, errors here are shown to the user and not rethrown. A
            ' failure partway through leaves the count labels as they were.
            MsgBox(ex.ToString)
        End Try
    End Sub

#End Region

End Class
