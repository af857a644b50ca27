' Runs a timed random-key typing drill in an MDI child form and reports how accurately each key
' was typed. Start runs a three-tick countdown on CountToStart, and then StartPractice resets the
' state, shows the first key through LoadCharacters and LoadAscii, and starts two timers.
' ElapsedTime ticks every second for the clock and progress bar, and TimeElapsed fires once when
' the chosen length is up. Each KeyUp compares the pressed key with LastAscii, records the pair in
' mCharacterResults and shows the next key. FinishPractice builds the results grid and per-key
' tallies, and Save appends them to an XML file once a profile is set.
Option Strict Off
Option Explicit On

Imports HS.Utilities

Partial Public Class frmRandomKeyLesson
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' InitializeComponent builds every designer control and timer, so nothing in the form may
    ''' touch them before it runs; it must stay right after the base constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        'Do not add code here.
        If disposing Then
            ' components is Nothing unless the designer created container-owned components, so it
            ' is checked before disposing; those components are released before the base form
            ' cleans up its own handles.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblPracticeMessage2 As System.Windows.Forms.Label
    Friend WithEvents lblPracticeMessage3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblPracticeMessage1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rtfInstructions As System.Windows.Forms.RichTextBox
    Friend WithEvents lblInitDescription1 As System.Windows.Forms.Label
    Friend WithEvents cboPracticeTime As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Three timers with similar names do different jobs. CountToStart paces the 3-2-1 countdown,
    ''' ElapsedTime ticks once a second for the clock, and TimeElapsed is given the whole practice
    ''' length so that its first tick ends the practice.
    ''' </summary>
    Friend WithEvents CountToStart As System.Windows.Forms.Timer
    Friend WithEvents lblInitDescription2 As System.Windows.Forms.Label
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents ElapsedTime As System.Windows.Forms.Timer
    Friend WithEvents lblInitDescription3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents dgCharacterResults As System.Windows.Forms.DataGrid
    Friend WithEvents cboFocus As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Holds the hand images used for finger placement; index 13 is the image shown while no
    ''' practice runs, both at load and after FinishPractice.
    ''' </summary>
    Friend WithEvents ilFingerPositioning As System.Windows.Forms.ImageList
    Friend WithEvents tbRandomKey As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Receives the per-key tallies through its Character_Percentages property at the end of each
    ''' results build.
    ''' </summary>
    Friend WithEvents ucKeyStatisticDisplay As KeyStatisticDisplay
    Friend WithEvents pFingerPlacement As System.Windows.Forms.PictureBox
    Friend WithEvents lblTimeElapsed As System.Windows.Forms.Label
    Friend WithEvents cmdStart As System.Windows.Forms.Button
    Friend WithEvents lblElapsed As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TimeElapsed As System.Windows.Forms.Timer
    Friend WithEvents lblPracticeSaved As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
#End Region

    ''' <summary>
    ''' Holds the entries for the current practice, one per KeyUp; StartPractice replaces it with a
    ''' fresh collection so earlier runs do not leak into the new results.
    ''' </summary>
    Private mCharacterResults As CharacterTutorResults.CharacterResults
    ''' <summary>
    ''' Holds the per-key count and correct tallies. GenerateResultsList rebuilds it from scratch on
    ''' each call and then hands it to the statistic display.
    ''' </summary>
    Private mobjCharPercentages As CharacterPercentages
    ''' <summary>
    ''' Holds the practice length in milliseconds. StartPractice computes it from the time combo and
    ''' uses it as the single-tick interval of TimeElapsed.
    ''' </summary>
    Private mlngTimeSettingInMilliseconds As Long
    ''' <summary>
    ''' Counts whole seconds since the practice began. ElapsedTime_Tick increments it and uses it
    ''' both as the progress bar value and for the clock text.
    ''' </summary>
    Private mElapsedTime As Long
    Private mLastAscii As Integer
    Private mCorrect As String
    Private mFailed As String
    ''' <summary>
    ''' Copy of the last clock text, kept so that PopulateResults can show the total practice time
    ''' after the timers have stopped.
    ''' </summary>
    Private mLast_ElapsedPracticeTime As String
    ''' <summary>
    ''' Set once the grid's table style has been added, so later results builds only rebind the data
    ''' and do not add a second style for the same table.
    ''' </summary>
    Private mblnGridStyleSet As Boolean
    ''' <summary>
    ''' True after the current practice has been saved successfully. It blocks a second save and
    ''' keeps Save disabled on the results tab until StartPractice clears it.
    ''' </summary>
    Private mblnPracticeSaved As Boolean
    Private mStartTime As Date
    Private mEndTime As Date
    ''' <summary>
    ''' Countdown ticks left before the practice begins; cmdStart_Click sets it to 3 and
    ''' CountToStart_Tick lowers it by one on each tick.
    ''' </summary>
    Private mCountDown As Integer


#Region "Variables"

#Region "Results Variables"
#End Region

#End Region

#Region "Properties"

    ''' <summary>
    ''' Key code of the key currently shown. LoadCharacters writes it after highlighting, and
    ''' gbKeyboard_KeyUp reads it as the expected key, so it must still hold the shown key when
    ''' KeyUp runs. It starts at 0 before the first practice.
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

    ''' <summary>
    ''' Closing the form raises the Closing event, whose handler stops the timers and resets the
    ''' main form's progress bar.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Picks the next key and moves the on-screen highlight to it. A key may have two labels, one
    ''' named l plus its code and one with a trailing a. Both are marked red with a raised border,
    ''' while the labels of the previous key go back to black with a single border. The old code is
    ''' still needed inside the loop to find those labels, so LastAscii is only updated after it.
    ''' </summary>
    Private Sub LoadCharacters()
        'Declarations

        Dim ObjControl As Control
        Dim ObjLabel As Label
        Dim objEnableLabel As Label
        Dim intAsciiCode As Integer

        Try
            'Get Random Character
            intAsciiCode = LoadAscii()

            'Check that the previous ascii character isnt the same
            Do While intAsciiCode = LastAscii
                ' Draws again until the code differs from the last one. The same key never appears
                ' twice in a row, and the restore branch below never matches a label that was just
                ' highlighted.
                intAsciiCode = LoadAscii()
            Loop

            'Place Proper Hand Graphic
            Set_FingerPosition(pFingerPlacement, _
                ilFingerPositioning, intAsciiCode)

            ' Labels are matched by name only; a Label in gbKeyboard whose name fits neither
            ' pattern for the new or old code is left untouched.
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
            ' Stored last so that the next call can restore these labels, and so that the next
            ' KeyUp compares the pressed key against this key.
            LastAscii = intAsciiCode
        Catch ex As Exception
            'Well Catch the Error and Rethrow Back
            'Much easier to Debug/Login Error with this Method
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns a random key code allowed for the focus chosen in cboFocus. It draws from a range
    ''' picked by that focus and keeps drawing until AsciiValidator.Validate accepts the code. The
    ''' range therefore only bounds the search, and the validator decides which codes are allowed.
    ''' The Case values compare the combo index with PracticeFocus members, so the combo items must
    ''' be in the same order as that enumeration.
    ''' </summary>
    Private Function LoadAscii() As Integer
        'Declarations
        Dim objValidator As AsciiValidator
        Dim blnValidCharacter As Boolean
        Dim intAsciiCode As Integer

        Try
            objValidator = New AsciiValidator
            Do Until blnValidCharacter = True
                Select Case cboFocus.SelectedIndex
                    Case AsciiValidator.PracticeFocus.TopRow
                        'Choose A Random Character
                        'Lowercase Characters 97 -> 122
                        'Uppercase Characters 65 -> 90
                        intAsciiCode = 9 + (Int(Rnd() * 214))
                    Case AsciiValidator.PracticeFocus.MiddleRow
                        'Lowercase Characters 97 -> 122
                        'Uppercase Characters 65 -> 90
                        intAsciiCode = 9 + (Int(Rnd() * 214))
                    Case AsciiValidator.PracticeFocus.BottomRow
                        ' Rnd returns a value in [0, 1), so 9 + Int(Rnd() * 214) spans 9 to 222.
                        ' For example, Rnd() = 0.5 gives 9 + 107 = 116. A wider range means more
                        ' draws are rejected before Validate returns True.
                        intAsciiCode = 9 + (Int(Rnd() * 214))
                    ' Int(Rnd() * 26) yields 0 to 25, so this focus draws codes 65 to 90.
                    Case AsciiValidator.PracticeFocus.Letters
                        'Uppercase Characters 65 -> 90
                        intAsciiCode = 65 + (Int(Rnd() * 26))
                    ' Int(Rnd() * 43) yields 0 to 42, so this focus draws codes 48 to 90; Validate
                    ' then decides which of these are allowed.
                    Case AsciiValidator.PracticeFocus.LettersNumbers
                        'Random Symbols
                        intAsciiCode = 48 + (Int(Rnd() * 43))
                    ' Int(Rnd() * 10) yields 0 to 9, so this focus draws only codes 48 to 57.
                    Case AsciiValidator.PracticeFocus.Numbers
                        'Number Pad
                        intAsciiCode = 48 + (Int(Rnd() * 10))
                    Case AsciiValidator.PracticeFocus.All
                        'Whole Keyboard
                        intAsciiCode = 9 + (Int(Rnd() * 214))
                End Select

                'Validate that the Character is Valid
                blnValidCharacter = objValidator.Validate(intAsciiCode, cboFocus.SelectedIndex)
            Loop
            objValidator = Nothing
        Catch ex As Exception
            Throw ex
        End Try
        Return intAsciiCode
    End Function

    ''' <summary>
    ''' Ends a practice; it is reached from the single TimeElapsed tick or from the Stop button. The
    ''' timers are stopped first so that no further tick can call this again or move the progress
    ''' bar. The buttons and the results tab are then restored before PopulateResults fills the
    ''' grid, so the user can switch to that tab from the prompt.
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
            ' TimeElapsed would otherwise end the practice again after another full period.
            ' ElapsedTime is stopped so the clock text and mLast_ElapsedPracticeTime stay at their
            ' final value.
            ElapsedTime.Stop()

            'Enable Start/Disable Stop 
            cmdStart.Enabled = True
            cmdStop.Enabled = False
            ' Tab page 1 holds the results. StartPractice disables it during the run, and it is
            ' enabled here before the prompt below may select it.
            tbRandomKey.TabPages(1).Enabled = True

            'Populate Result Grid, Give Statistics
            PopulateResults()

            'Display Results
            If Not IsNothing(mCharacterResults) Then
                ' Answering Yes sets SelectedIndex to 1, which raises
                ' tbRandomKey_SelectedIndexChanged and so enables Save while the new results are
                ' unsaved.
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
            ' Passing False resets every key label to the plain background and single border,
            ' which clears the focus highlighting and the raised border of the last key shown.
            Set_KeyBackground(False)

            'Reset Finger Image
            pFingerPlacement.Image = ilFingerPositioning.Images(13)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Adds one to the count for the expected key and, when Correct is True, one to its correct
    ''' count. ExpectedChar is upper-cased first, so a lower-case letter is tallied under its
    ''' capital. A value that matches no Case is not tallied here, but it still counts in the totals
    ''' of GenerateResultsList.
    ''' </summary>
    Private Sub UpdateCharacterPercentages(ByVal ExpectedChar As String, ByVal Correct As Boolean)
        'Calculate Correct/InCorrect Count Percentages
        Try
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
                Case "!" 'One
                    mobjCharPercentages.One_Count = mobjCharPercentages.One_Count + 1
                    If Correct Then mobjCharPercentages.One_Correct = mobjCharPercentages.One_Correct + 1
                Case "`"
                    mobjCharPercentages.LeftApostrophe_Count = mobjCharPercentages.LeftApostrophe_Count + 1
                    If Correct Then mobjCharPercentages.LeftApostrophe_Correct = mobjCharPercentages.LeftApostrophe_Correct + 1
                ' These multi-word cases match only that exact upper-case text, including the
                ' single space between the words.
                Case "SPACE BAR"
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
                Case "."
                    mobjCharPercentages.Period_Count = mobjCharPercentages.Period_Count + 1
                    If Correct Then mobjCharPercentages.Period_Correct = mobjCharPercentages.Period_Correct + 1
                Case ","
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
    ''' Turns the raw entries of mCharacterResults into a typed CharacterResults table for the grid
    ''' and builds the totals. Each entry becomes one row whose Result is True only when the entered
    ''' and expected strings are equal. The same comparison feeds UpdateCharacterPercentages and the
    ''' correct and incorrect counters. Errors are shown in a message box instead of being passed
    ''' up, so FinishPractice still goes on to its prompt.
    ''' </summary>
    Private Sub GenerateResultsList()
        'Declarations
        Dim intCountCorrect, intCount, intCountIncorrect As Long
        Dim objCharacterResults As CharacterResults
        Dim objNewRow As CharacterResults.CharacterResultsRow

        Try
            'Initialize Result Object
            objCharacterResults = New CharacterResults

            'Initialize Character Percentages
            mobjCharPercentages = New CharacterPercentages

            ' The fresh CharacterPercentages created above keeps the tallies to this practice
            ' only; the loop walks the entries by index from 0 to Count - 1.
            Do While intCount < mCharacterResults.Count
                'Create A New Character Results Row
                objNewRow = objCharacterResults.CharacterResults.NewCharacterResultsRow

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

                ' Each row is added only after all of its fields are set, so the table never holds
                ' a half-filled row.
                objCharacterResults.CharacterResults.AddCharacterResultsRow(objNewRow)
                intCount = intCount + 1
            Loop

            'Update Statistic Percentage Display
            ucKeyStatisticDisplay.Character_Percentages = mobjCharPercentages

            'Set Correct/InCorrect/Total Count
            lblCorrect.Text = intCountCorrect
            ' Option Strict Off lets these Long counts be assigned to Text, and summed for the
            ' total, without explicit conversion.
            lblIncorrect.Text = intCountIncorrect
            lblTotal.Text = intCountCorrect + intCountIncorrect

            ' Guards the division: with no entries both counts are 0, and the percentage labels
            ' keep whatever they showed before. With 45 correct and 5 incorrect, 5 / 50 = 0.1
            ' formats as 10.00% and 45 / 50 = 0.9 formats as 90.00%.
            If intCountCorrect + intCountIncorrect > 0 Then
                lblPercentageIncorrect.Text = Format((intCountIncorrect / (intCountCorrect + intCountIncorrect)), "##0.00%")
                lblPercentageCorrect.Text = Format((intCountCorrect / (intCountCorrect + intCountIncorrect)), "##0.00%")
            End If

            ' Marks every new row as unchanged before the table is bound to the grid.
            objCharacterResults.AcceptChanges()

            'Format Grid Here
            FormatGrid(objCharacterResults)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

#End Region


#Region " Windows Form Designer generated code "

#End Region

#Region " Declarations "

#End Region

#Region " General Procedures "

    ''' <summary>
    ''' Binds the results table to the grid and, on the first call only, adds a table style for it.
    ''' The style is added after DataSource is set and its MappingName matches the table name, so
    ''' adding it fills GridColumnStyles from the table's columns. Indexes 0, 1 and 2 then address
    ''' the first three columns. The grid rejects a second style with the same mapping name, which
    ''' is why mblnGridStyleSet guards this block.
    ''' </summary>
    Private Sub FormatGrid(ByVal pCharacterResults As CharacterResults)

        Try
            ' Set on every call so that each finished practice shows its own table.
            Me.dgCharacterResults.DataSource = pCharacterResults.CharacterResults

            If mblnGridStyleSet = False Then

                Dim objGridStyle As DataGridTableStyle = New DataGridTableStyle()
                objGridStyle.MappingName = pCharacterResults.CharacterResults.TableName

                dgCharacterResults.TableStyles.Add(objGridStyle)

                objGridStyle.SelectionBackColor = Color.Yellow
                objGridStyle.SelectionForeColor = Color.Black
                objGridStyle.AlternatingBackColor = Color.LightYellow

                objGridStyle.ReadOnly = True

                objGridStyle.GridColumnStyles(0).HeaderText = "Entered Key"
                objGridStyle.GridColumnStyles(0).Width = 86

                objGridStyle.GridColumnStyles(1).HeaderText = "Expected Key"
                objGridStyle.GridColumnStyles(1).Width = 86

                objGridStyle.GridColumnStyles(2).HeaderText = "Result"
                objGridStyle.GridColumnStyles(2).Width = 50

                If Not IsNothing(objGridStyle) Then
                    objGridStyle.Dispose()
                End If

                mblnGridStyleSet = True

            End If

        Catch exc As Exception
            Throw exc

        End Try

    End Sub

    ''' <summary>
    ''' Fills the grid and the totals, then copies the last clock text into the total time label;
    ''' SaveResults later reads all of these labels back.
    ''' </summary>
    Private Sub PopulateResults()

        Try
            ' Load the statistics control applicable to the practice.
            Me.GenerateResultsList()
            Me.lblTotalTime.Text = Me.mLast_ElapsedPracticeTime


        Catch exc As Exception
            Throw exc

        End Try

    End Sub

#End Region

#Region " Timer Events "

    ''' <summary>
    ''' Its interval equals the whole practice length, so its first tick is the end of the practice.
    ''' </summary>
    Private Sub TimeElapsed_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimeElapsed.Tick

        Try
            Me.FinishPractice()

        Catch exc As Exception
            MsgBox(exc.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Runs once a second while a practice is on. The count drives the progress bar, whose Maximum
    ''' StartPractice set to the practice length in seconds, and the clock text. Each branch covers
    ''' one minute. For 125 seconds, the 120 to 179 branch gives 125 - 120 = 5 and shows 2 Minutes,
    ''' 5 seconds, while 61 seconds shows 1 Minute, 1 second. At 360 or more no branch matches, and
    ''' the text stays as it was.
    ''' </summary>
    Private Sub ElapsedTime_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ElapsedTime.Tick

        'Determines the amount of time that has elapsed since the test started.
        mElapsedTime += 1
        DirectCast(Me.MdiParent, frmMain).StatusBar.progressBar.Value = CInt(mElapsedTime)
        If mElapsedTime < 60 Then
            If mElapsedTime = 1 Then
                Me.lblTimeElapsed.Text = mElapsedTime & " second"
            Else
                Me.lblTimeElapsed.Text = mElapsedTime & " seconds"
            End If
        ElseIf mElapsedTime >= 60 And mElapsedTime < 120 Then 'if the elapsed time is greater than 1 minute
            If mElapsedTime - 60 = 0 Then
                Me.lblTimeElapsed.Text = "1 Minute"
            ElseIf mElapsedTime - 60 = 1 Then
                Me.lblTimeElapsed.Text = "1 Minute, " & mElapsedTime - 60 & " second"
            Else
                Me.lblTimeElapsed.Text = "1 Minute, " & mElapsedTime - 60 & " seconds"
            End If
        ElseIf mElapsedTime >= 120 And mElapsedTime < 180 Then 'if the elapsed time is greater than 2 minutes
            If mElapsedTime - 120 = 0 Then
                Me.lblTimeElapsed.Text = "2 Minutes"
            ElseIf mElapsedTime - 120 = 1 Then
                Me.lblTimeElapsed.Text = "2 Minutes, " & mElapsedTime - 120 & " second"
            Else
                Me.lblTimeElapsed.Text = "2 Minutes, " & mElapsedTime - 120 & " seconds"
            End If
        ElseIf mElapsedTime >= 180 And mElapsedTime < 240 Then 'if the elapsed time is greater than 3 minutes
            If mElapsedTime - 180 = 0 Then
                Me.lblTimeElapsed.Text = "3 Minutes"
            ElseIf mElapsedTime - 180 = 1 Then
                Me.lblTimeElapsed.Text = "3 Minutes, " & mElapsedTime - 180 & " second"
            Else
                Me.lblTimeElapsed.Text = "3 Minutes, " & mElapsedTime - 180 & " seconds"
            End If
        ElseIf mElapsedTime >= 240 And mElapsedTime < 300 Then 'if the elapsed time is greater than 4 minutes
            If mElapsedTime - 240 = 0 Then
                Me.lblTimeElapsed.Text = "4 Minutes"
            ElseIf mElapsedTime - 240 = 1 Then
                Me.lblTimeElapsed.Text = "4 Minutes, " & mElapsedTime - 240 & " second"
            Else
                Me.lblTimeElapsed.Text = "4 Minutes, " & mElapsedTime - 240 & " seconds"
            End If
        ElseIf mElapsedTime >= 300 And mElapsedTime < 360 Then 'if the elapsed time is greater than 5 minutes
            If mElapsedTime - 300 = 0 Then
                Me.lblTimeElapsed.Text = "5 Minutes"
            ElseIf mElapsedTime - 300 = 1 Then
                Me.lblTimeElapsed.Text = "5 Minutes, " & mElapsedTime - 300 & " second"
            Else
                Me.lblTimeElapsed.Text = "5 Minutes, " & mElapsedTime - 300 & " seconds"
            End If
        End If

        ' Saved on every tick so the final value survives into lblTotalTime after the timers stop.
        mLast_ElapsedPracticeTime = Me.lblTimeElapsed.Text

    End Sub

#End Region

#Region " Form Event(s) "

    ''' <summary>
    ''' Stops both timers before the form goes away so no tick runs against the closing form. It
    ''' then sets the main form's progress bar back to 0 and removes this form from the common list.
    ''' </summary>
    Private Sub frmRandomKeyLesson_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Try
            'Stop the timers
            Me.TimeElapsed.Stop()
            Me.ElapsedTime.Stop()
            DirectCast(Me.MdiParent, frmMain).StatusBar.progressBar.Value = 0
            'Remove form from List
            Common.RemoveForm(Me)
            'Free Resources
            Me.Dispose()


        Catch exc As Exception
            MsgBox(exc.ToString)

        End Try

    End Sub


    ''' <summary>
    ''' Reflect the keyboard based on the focus.
    ''' </summary>
    ''' <param name="blnHightlight"></param>
    ''' <remarks></remarks>
    Private Sub Set_KeyBackground(ByVal blnHightlight As Boolean)

        Try
            'Storage for keys to highlight
            Dim objValidate As AsciiValidator = New AsciiValidator()
            ' eFocus mirrors the combo index; an index that matches no Case leaves it at the
            ' enumeration's default value.
            Dim eFocus As AsciiValidator.PracticeFocus
            Dim strKeyValue As String
            Dim lblKey As Label

            Select Case Me.cboFocus.SelectedIndex
                Case AsciiValidator.PracticeFocus.TopRow
                    eFocus = AsciiValidator.PracticeFocus.TopRow

                Case AsciiValidator.PracticeFocus.MiddleRow
                    eFocus = AsciiValidator.PracticeFocus.MiddleRow

                Case AsciiValidator.PracticeFocus.BottomRow
                    eFocus = AsciiValidator.PracticeFocus.BottomRow

                Case AsciiValidator.PracticeFocus.Letters
                    eFocus = AsciiValidator.PracticeFocus.Letters

                Case AsciiValidator.PracticeFocus.LettersNumbers
                    eFocus = AsciiValidator.PracticeFocus.LettersNumbers

                Case AsciiValidator.PracticeFocus.Numbers
                    eFocus = AsciiValidator.PracticeFocus.Numbers

                Case AsciiValidator.PracticeFocus.All
                    eFocus = AsciiValidator.PracticeFocus.All

            End Select

            ' With True, each key label is coloured by whether Validate accepts its code for the
            ' focus; with False, every key label goes back to the neutral background and single
            ' border.
            If blnHightlight Then

                For Each lblKey In Me.gbKeyboard.Controls 'loop through each of the controls embedded within the group box

                    If TypeOf lblKey Is Label Then
                        'Extract the key value from the key name.
                        If lblKey.Name.Length = 2 Then

                            ' The key code is taken from the label name, which is l followed by
                            ' the code and an optional a. So l9 gives 9, l65 gives 65, l122 gives
                            ' 122 because its fourth character is a digit, and l65a gives 65
                            ' because its fourth character is not. The parse relies on every Label
                            ' in gbKeyboard following that pattern, since CInt below needs digits.
                            strKeyValue = Mid(lblKey.Name, 2, 1)

                        ElseIf lblKey.Name.Length = 3 Then

                            strKeyValue = Mid(lblKey.Name, 2, 2)

                        ElseIf lblKey.Name.Length = 4 Then
                            'Check for a number
                            If IsNumeric(Mid(lblKey.Name, 4, 1)) Then

                                strKeyValue = Mid(lblKey.Name, 2, 3)

                            Else

                                strKeyValue = Mid(lblKey.Name, 2, 2)

                            End If

                        End If

                        ' The All focus lights every key without asking the validator.
                        If Me.cboFocus.SelectedIndex = AsciiValidator.PracticeFocus.All Then
                            lblKey.BackColor = Color.Yellow
                        Else
                            If objValidate.Validate(CInt(strKeyValue), eFocus) Then
                                lblKey.BackColor = Color.Yellow
                            Else
                                lblKey.BackColor = Color.Gainsboro
                            End If

                        End If

                    End If

                Next

            Else

                ' This branch also resets the border, undoing the raised border that
                ' LoadCharacters gives the shown key.
                For Each lblKey In Me.gbKeyboard.Controls 'loop through each of the controls embedded within the group box

                    If TypeOf lblKey Is Label Then
                        lblKey.BackColor = Color.Gainsboro
                        lblKey.BorderStyle = BorderStyle.FixedSingle

                    End If

                Next

            End If

        Catch exc As Exception
            Throw exc

        End Try

    End Sub

    ''' <summary>
    ''' True shows the in-practice messages and hides the start descriptions, and False does the
    ''' reverse, so exactly one of the two groups is visible at a time.
    ''' </summary>
    Private Sub Set_Descriptions(ByVal blnPracticeInprogress As Boolean)

        Try

            If blnPracticeInprogress Then
                Me.lblPracticeMessage1.Visible = True
                Me.lblPracticeMessage2.Visible = True
                Me.lblPracticeMessage3.Visible = True
                Me.lblInitDescription1.Visible = False
                Me.lblInitDescription2.Visible = False
                Me.lblInitDescription3.Visible = False
            Else
                Me.lblInitDescription1.Visible = True
                Me.lblInitDescription2.Visible = True
                Me.lblInitDescription3.Visible = True
                Me.lblPracticeMessage1.Visible = False
                Me.lblPracticeMessage2.Visible = False
                Me.lblPracticeMessage3.Visible = False
            End If


        Catch exc As Exception
            Throw exc

        End Try

    End Sub

    ''' <summary>
    ''' Writes the instruction text and marks two words in bold red. Find with Reverse searches from
    ''' the end of the text, so it selects the last occurrence of each word. That picks the only
    ''' "never" and the "always" in the second paragraph, not the first. Each Find moves the
    ''' selection, so the font and colour must be set right after it.
    ''' </summary>
    Private Sub Load_Instructions()
        'Formatting form
        Const INSTUCTIONTEXT As String = _
                                "To become a proficient typist; you should always strive to never look at the keyboard while typing." & _
                                ControlChars.CrLf & ControlChars.CrLf & _
                                "You should always be looking at the material you are typing or the computer screen.  This will allow you to focus on what you are actually typing; thereby, improving your typing results."

        Dim bfBold As Font

        Me.rtfInstructions.Text = INSTUCTIONTEXT
        ' The bold font is built from the box's current font, keeping its family and size.
        bfBold = New Font(Me.rtfInstructions.Font, FontStyle.Bold)

        Me.rtfInstructions.Find("never", RichTextBoxFinds.Reverse)
        Me.rtfInstructions.SelectionFont = bfBold
        Me.rtfInstructions.SelectionColor = Color.Red

        Me.rtfInstructions.Find("always", RichTextBoxFinds.Reverse)
        Me.rtfInstructions.SelectionFont = bfBold
        Me.rtfInstructions.SelectionColor = Color.Red
    End Sub

    ''' <summary>
    ''' Puts the form in its idle state: status icons hidden, the resting hand image, start
    ''' descriptions, instructions, default combo choices, key highlighting, the clock hidden and
    ''' Stop disabled.
    ''' </summary>
    Private Sub frmRandomKeyLesson_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            'Set the form's icon.
            Me.Icon = Me.ParentForm.Icon
            ' Hide some of the labels and pictureboxes
            Me.lblStatus.Visible = False
            Me.picCorrect.Visible = False
            Me.picIncorrect.Visible = False

            'Inital Practice hand positions
            Me.pFingerPlacement.Image = Me.ilFingerPositioning.Images(13)
            ' Fixed size for the hand images shown in this picture box.
            Me.pFingerPlacement.Width = 192
            Me.pFingerPlacement.Height = 122

            Me.Set_Descriptions(False)


            Me.Load_Instructions()

            ' Position the form so that the title bar is visible.
            Me.Left = 0
            Me.Top = 0
            ' Load the combo boxes
            Me.cboPracticeTime.SelectedIndex = 0
            ' Setting the index raises cboFocus_SelectedIndexChanged, which already highlights the
            ' keys for the first focus.
            Me.cboFocus.SelectedIndex = 0

            If Me.cboFocus.SelectedIndex = 0 Then
                Me.Set_KeyBackground(True)
            End If
            'Hide and disbale some of the controls.
            Me.lblElapsed.Visible = False
            Me.lblTimeElapsed.Visible = False
            'Disable the cmdStop.
            Me.cmdStop.Enabled = False


        Catch exc As Exception
            MsgBox(exc.ToString)

        End Try

    End Sub

#End Region

#Region " Practice Procedures "

    ''' <summary>
    ''' Only starts the countdown; the practice itself begins in StartPractice once CountToStart has
    ''' ticked three times. The label shows 3 at once, and the ticks then show 2, 1 and Go!.
    ''' </summary>
    Private Sub cmdStart_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdStart.Click
        Try

            'Start a countdown to the actual start of the "lesson"


            Me.mCountDown = 3 'set the countdown duration time

            Me.lblStatus.Visible = True
            Me.lblStatus.Text = "3"
            Me.lblStatus.ForeColor = Color.Black

            ' Hides the saved notice from an earlier practice as soon as a new one is requested.
            Me.lblPracticeSaved.Visible = False
            Me.CountToStart.Start()

        Catch exc As Exception
            MsgBox(exc.ToString)

        End Try
    End Sub

    ''' <summary>
    ''' Resets all practice state and starts the run. The countdown timer is stopped first;
    ''' otherwise its next tick would take mCountDown below zero, where it never equals 0 again, and
    ''' the label would keep counting down. Randomize seeds Rnd from the system timer, so each run
    ''' draws a different key sequence. The first key is shown before the timers start.
    ''' </summary>
    Private Sub StartPractice()

        Try
            'Stop the count timer
            Me.CountToStart.Stop()

            Randomize()
            mblnPracticeSaved = False
            Me.lblPracticeSaved.Visible = False
            ' The results tab is disabled while typing; FinishPractice enables it again.
            Me.tbRandomKey.TabPages(1).Enabled = False
            Me.Set_KeyBackground(False)

            'Reset the timers and other controls
            mElapsedTime = 0
            Me.lblTimeElapsed.Text = ""
            Me.Set_Descriptions(True)

            ' Stopping both timers before starting them again below makes their intervals count
            ' from this moment.
            Me.TimeElapsed.Stop()
            Me.ElapsedTime.Stop()


            ' The old entries are dropped so the new practice records only its own keys.
            mCharacterResults = Nothing
            'Set the results class
            mCharacterResults = New CharacterTutorResults.CharacterResults()

            ' Held in milliseconds, because TimeElapsed.Interval takes milliseconds. For example,
            ' SelectedIndex 2 gives (2 + 1) * 60 * 1000 = 180000.
            mlngTimeSettingInMilliseconds = ((Me.cboPracticeTime.SelectedIndex + 1) * 60) * 1000 'convert the minutes into milliseconds

            ' The bar counts seconds to match the one-second ElapsedTime ticks, so SelectedIndex 0
            ' gives a Maximum of 60.
            DirectCast(Me.MdiParent, frmMain).StatusBar.progressBar.Maximum = (Me.cboPracticeTime.SelectedIndex + 1) * 60
            DirectCast(Me.MdiParent, frmMain).StatusBar.progressBar.Value = 0

            'load first random character
            Me.LoadCharacters()

            'Start the timers
            Me.TimeElapsed.Interval = CInt(mlngTimeSettingInMilliseconds)
            ' TimeElapsed fires once after the whole practice length and FinishPractice stops it,
            ' so it acts as a one-shot end timer.
            Me.TimeElapsed.Start()

            ' ElapsedTime ticks once a second to advance the clock and the progress bar.
            Me.ElapsedTime.Interval = 1000
            Me.ElapsedTime.Start()
            'Set focus to the keyboard objects
            Me.gbKeyboard.Focus()

            'Display elapsed time label and value.
            Me.lblElapsed.Visible = True
            Me.lblTimeElapsed.Visible = True

            'Disable the cmdStart
            Me.cmdStart.Enabled = False
            'Enable cmdStop
            Me.cmdStop.Enabled = True

        Catch exc As Exception
            MsgBox(exc.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Ends the practice early; FinishPractice builds results from whatever keys were typed so far.
    ''' </summary>
    Private Sub cmdStop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdStop.Click
        FinishPractice()
    End Sub

#End Region

#Region " Save Method(s) "

    ''' <summary>
    ''' Saves only when the grid holds results and the parent is the main form. While the main
    ''' form's UserName is empty or Guest, it shows the profile dialog; the explanation appears only
    ''' before the first showing. If the name is still empty afterwards, the user may answer No to
    ''' stop asking. A Guest name keeps the loop going without that question. Results are written
    ''' only once a real name is set.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSave.Click

        Dim objProfile As frmProfile = Nothing

        Try
            If Not IsNothing(Me.dgCharacterResults.DataSource) Then
                If Me.MdiParent.Name = "frmMain" Then
                    'No profile exists. Ask for a specific profile, create a new one, or save with a guest profile
                    objProfile = New frmProfile

                    Dim blnContinue As Boolean = True
                    Dim blnPrompted As Boolean

                    While blnContinue = True And (DirectCast(Me.MdiParent, frmMain).UserName = "" Or DirectCast(Me.MdiParent, frmMain).UserName = "Guest")

                        If Not blnPrompted Then
                            MsgBox("You have not set a profile for this practice." & ControlChars.CrLf & ControlChars.CrLf & _
                                       "Please select and existing profile or create a new profile using the following screen.", MsgBoxStyle.Information)
                        End If

                        blnPrompted = True

                        ' The same dialog instance is shown on each pass and disposed once in
                        ' Finally, since a form shown with ShowDialog is not disposed when it
                        ' closes.
                        objProfile.MDIForm(Me.MdiParent)
                        objProfile.ShowDialog(Me)

                        'Check if user established a profile through the popup screen
                        If DirectCast(Me.MdiParent, frmMain).UserName = "" Then
                            'give user an option to leave the settings screen
                            If MsgBox("You have still not set a profile." & ControlChars.CrLf & ControlChars.CrLf & _
                                        "Would you like to try setting a profile?", MsgBoxStyle.YesNo, "No Profile") = MsgBoxResult.No Then
                                blnContinue = False
                            End If

                        End If

                    End While

                    ' Empty and Guest names are excluded again here because the loop can also end
                    ' through the No answer.
                    If Not (DirectCast(Me.MdiParent, frmMain).UserName = "") And Not (DirectCast(Me.MdiParent, frmMain).UserName = "Guest") Then
                        Me.SaveResults()

                    End If
                End If

            End If

        Catch exc As Exception
            MsgBox(exc.ToString)

        Finally
            If Not IsNothing(objProfile) Then
                objProfile.Dispose()

            End If

        End Try
    End Sub

    ''' <summary>
    ''' Appends the current practice to the results file. If the file exists, it is read into a
    ''' SavedResults data set first. One profile row, one practice row and one entry row per grid
    ''' row are then added, and the whole set is written back, so earlier practices are kept.
    ''' mblnPracticeSaved blocks a second save of the same practice. Errors pass up to
    ''' cmdSave_Click, which shows them.
    ''' </summary>
    Private Sub SaveResults()
        Try
            If Not mblnPracticeSaved Then
                ' Checks that the grid is bound to a results table, which FormatGrid sets after a
                ' finished practice.
                If TypeOf Me.dgCharacterResults.DataSource Is CharacterResults.CharacterResultsDataTable Then
                    Dim objCharacterResults As CharacterResults.CharacterResultsDataTable
                    Dim objCharacterResult As CharacterResults.CharacterResultsRow

                    Dim objProfile As SavedResults.ProfileRow
                    Dim objPractice As SavedResults.PracticeRow
                    Dim objResults As SavedResults.CharacterEntriesRow

                    Dim ObjData As SavedResults

                    objCharacterResults = CType(Me.dgCharacterResults.DataSource, CharacterResults.CharacterResultsDataTable)


                    ' An empty table skips all file access and only tells the user there is
                    ' nothing to save.
                    If objCharacterResults.Rows.Count > 0 Then

                        ObjData = New SavedResults
                        ' A missing file only means there is nothing earlier to load; WriteXml
                        ' below still needs the Results folder under the start-up path to exist.
                        If System.IO.File.Exists(Application.StartupPath & "\Results\TutorResults.xml") Then
                            ObjData.ReadXml(Application.StartupPath & "\Results\TutorResults.xml")

                        End If

                        'Fill a profile record
                        objProfile = ObjData.Profile.NewProfileRow
                        ' A new profile row is added on every save, even when a row with the same
                        ' name already exists.
                        objProfile.ProfileName = CType(Me.MdiParent, frmMain).UserName
                        ObjData.Profile.AddProfileRow(objProfile)

                        'Fill the practice record
                        objPractice = ObjData.Practice.NewPracticeRow
                        ' The totals are read back from the result labels filled by
                        ' GenerateResultsList and converted implicitly to the row's column types.
                        objPractice.TotalKeys = Me.lblTotal.Text
                        objPractice.TotalTime = Me.lblTotalTime.Text
                        ' Round-tripping through a string drops the fraction of a second from the
                        ' timestamp.
                        objPractice.PracticeDateTime = CDate(Now.ToString)
                        objPractice.CorrectCount = Me.lblCorrect.Text
                        objPractice.IncorrectCount = Me.lblIncorrect.Text
                        objPractice.CorrectPercent = Me.lblPercentageCorrect.Text
                        objPractice.IncorrectPercent = Me.lblPercentageIncorrect.Text

                        objPractice.Type = CONST_RANDOM_TYPE
                        objPractice.Focus = Me.cboFocus.Text

                        ' SetParentRow links the practice to the new profile through the data
                        ' set's relation, and each entry row below is linked to this practice the
                        ' same way.
                        objPractice.SetParentRow(objProfile)
                        ObjData.Practice.AddPracticeRow(objPractice)

                        'fill in the results records
                        For Each objCharacterResult In objCharacterResults.Rows
                            objResults = ObjData.CharacterEntries.NewCharacterEntriesRow
                            objResults.EnteredChar = objCharacterResult.EnteredCharacter
                            objResults.ExpectedChar = objCharacterResult.ExpectedCharacter
                            ' The Boolean result is stored as its string form, True or False.
                            objResults.Result = CStr(objCharacterResult.Result)
                            objResults.SetParentRow(objPractice)
                            ObjData.CharacterEntries.AddCharacterEntriesRow(objResults)
                        Next

                        ObjData.WriteXml(Application.StartupPath & "\Results\TutorResults.xml")

                        MsgBox("Results saved successfully!", MsgBoxStyle.Information)
                        ' The flag is set only after a successful write. An exception jumps past
                        ' this line and past the button disabling, so a failed save can be
                        ' retried.
                        mblnPracticeSaved = True
                        Me.lblPracticeSaved.Visible = True

                    Else
                        MsgBox("There are no results to save.", MsgBoxStyle.Information)
                    End If

                    ' Also disables Save when the table was empty, so the no-results message is
                    ' not shown again.
                    Me.cmdSave.Enabled = False


                End If
            End If
        Catch exc As Exception
            Throw exc
        End Try
    End Sub

#End Region

#Region " Tab Event(s)"

    ''' <summary>
    ''' Save is enabled only while the results tab is selected and enabled, the grid holds data and
    ''' the practice is unsaved; every other case disables it. A disabled tab page can still be
    ''' selected, which is why Enabled is checked here as well.
    ''' </summary>
    Private Sub tbRandomKey_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbRandomKey.SelectedIndexChanged
        If Me.tbRandomKey.SelectedIndex = 1 Then
            If Me.tbRandomKey.TabPages(1).Enabled Then
                If IsNothing(Me.dgCharacterResults.DataSource) Then

                    Me.cmdSave.Enabled = False

                Else
                    If mblnPracticeSaved = False Then 'allow for saving

                        Me.cmdSave.Enabled = True
                    End If
                End If

            Else

                Me.cmdSave.Enabled = False
            End If
        Else
            Me.cmdSave.Enabled = False
        End If
    End Sub

#End Region

#Region " Count Down To Start Event(s) "

    ''' <summary>
    ''' Each tick lowers the count by one. At 0 it shows Go! in green and calls StartPractice, which
    ''' stops this timer; otherwise it shows the remaining count.
    ''' </summary>
    Private Sub CountToStart_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CountToStart.Tick

        mCountDown = mCountDown - 1

        If mCountDown = 0 Then
            Me.lblStatus.ForeColor = Color.Green
            Me.lblStatus.Text = "Go!"

            StartPractice()
        Else
            Me.lblStatus.Text = mCountDown.ToString

        End If

    End Sub

#End Region

#Region " Focus Event(s) "

    ''' <summary>
    ''' Repaints the key highlighting for the new focus; LoadAscii reads the same combo index when
    ''' it picks keys.
    ''' </summary>
    Private Sub cboFocus_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFocus.SelectedIndexChanged

        Me.Set_KeyBackground(True)

    End Sub

#End Region

#Region " Key Event(s) "

    ''' <summary>
    ''' Records one keystroke. The pressed key's KeyValue and the code of the key on screen,
    ''' LastAscii, both go through Common.TranslateKeyToCharacter, so both sides of the comparison
    ''' use the same translation. The correct or incorrect icon is shown and the pair is added to
    ''' mCharacterResults. Only then does LoadCharacters replace LastAscii with the next key;
    ''' calling it earlier would compare against the wrong key. Because the handler uses KeyUp, each
    ''' key counts once, on release.
    ''' </summary>
    Private Sub gbKeyboard_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gbKeyboard.KeyUp

        Try
            'Add the character to the grid
            Dim objCharResult As New CharacterTutorResults.CharacterResult

            'Determine if character is correct
            objCharResult.EnteredCharacter = Common.TranslateKeyToCharacter(e.KeyValue, True)

            objCharResult.ExpectedCharacter = Common.TranslateKeyToCharacter(Me.LastAscii, True)

            ' Update the lables and status pictureboxes
            Me.lblStatus.Visible = False
            ' This is the same equality test that GenerateResultsList applies later, so the icon
            ' and the saved result agree.
            If objCharResult.EnteredCharacter = objCharResult.ExpectedCharacter Then
                Me.picCorrect.Visible = True
                Me.picIncorrect.Visible = False

            Else
                Me.picIncorrect.Visible = True
                Me.picCorrect.Visible = False

            End If


            'determine if correct and mark the result based on that
            mCharacterResults.Add(objCharResult)
            objCharResult = Nothing

            'Load another character to the screen
            Me.LoadCharacters()

        Catch exc As Exception
            Throw exc

        End Try

    End Sub

#End Region

End Class
