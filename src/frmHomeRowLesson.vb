' Runs a timed typing drill that highlights one key at a time on an on-screen keyboard and logs
' each released key against it. The Start button begins a countdown on CountToStart, and its last
' tick calls StartPractice to reset state and start two timers. gbKeyboard_KeyUp then records each
' keystroke and calls LoadCharacters for the next key. FinishPractice, reached from Stop or when
' the practice-length timer fires, builds the results grid and summary; cmdSave_Click then insists
' on a named profile and SaveResults appends the run to an XML file. Progress is mirrored on the
' status bar of frmMain, the expected MdiParent.
Imports System.Threading
Imports System.IO
Partial Public Class frmHomeRowLesson
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the finger-placement picture; LoadCharacters changes it through Set_FingerPosition for
    ''' each new key, and Load and FinishPractice put image 13 of ilFingerPositioning back.
    ''' </summary>
    Friend WithEvents pFingerPlacement As System.Windows.Forms.PictureBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents lblPracticeSaved As System.Windows.Forms.Label
    ''' <summary>
    ''' Labels named "l" plus a number, sometimes with a trailing "a", stand for keys;
    ''' LoadCharacters looks them up by that exact name among gbKeyboard's controls, so renaming one
    ''' stops it from being highlighted.
    ''' </summary>
    Friend WithEvents l81 As System.Windows.Forms.Label
    Friend WithEvents l87 As System.Windows.Forms.Label
    Friend WithEvents l69 As System.Windows.Forms.Label
    Friend WithEvents l82 As System.Windows.Forms.Label
    Friend WithEvents l84 As System.Windows.Forms.Label
    ''' <summary>
    ''' picCorrect and picIncorrect give instant feedback: gbKeyboard_KeyUp shows exactly one of
    ''' them per keystroke, and FinishPractice hides both.
    ''' </summary>
    Friend WithEvents picCorrect As System.Windows.Forms.PictureBox
    Friend WithEvents l89 As System.Windows.Forms.Label
    Friend WithEvents l85 As System.Windows.Forms.Label
    Friend WithEvents l73 As System.Windows.Forms.Label
    Friend WithEvents l79 As System.Windows.Forms.Label
    Friend WithEvents l9 As System.Windows.Forms.Label
    Friend WithEvents l80 As System.Windows.Forms.Label
    ''' <summary>
    ''' Enabled only by tbHomeRow_SelectedIndexChanged; SaveResults disables it again after a save
    ''' attempt.
    ''' </summary>
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents ilFingerPositioning As System.Windows.Forms.ImageList
    Friend WithEvents picIncorrect As System.Windows.Forms.PictureBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    ''' <summary>
    ''' Drives the countdown before a run; each tick lowers mCountDown, and StartPractice stops it
    ''' once the count reaches zero.
    ''' </summary>
    Friend WithEvents CountToStart As System.Windows.Forms.Timer
    Friend WithEvents l219 As System.Windows.Forms.Label
    ''' <summary>
    ''' The selected index sets the practice length in StartPractice: index n means n + 1 minutes.
    ''' </summary>
    Friend WithEvents cboPracticeTime As System.Windows.Forms.ComboBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblTotalTime As System.Windows.Forms.Label
    Friend WithEvents lblPercentageIncorrect As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblPercentageCorrect As System.Windows.Forms.Label
    Friend WithEvents l221 As System.Windows.Forms.Label
    Friend WithEvents lblIncorrect As System.Windows.Forms.Label
    Friend WithEvents lblCorrect As System.Windows.Forms.Label
    Friend WithEvents rtfInstructions As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents l65 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents l83 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Fires once the whole practice length has passed, because its interval is that length in
    ''' milliseconds; FinishPractice stops it so it ends each run only once.
    ''' </summary>
    Friend WithEvents TimeElapsed As System.Windows.Forms.Timer
    Friend WithEvents l68 As System.Windows.Forms.Label
    ''' <summary>
    ''' Tab page 1 holds the results; StartPractice disables it for the length of a run and
    ''' FinishPractice enables it again.
    ''' </summary>
    Friend WithEvents tbHomeRow As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents lblElapsed As System.Windows.Forms.Label
    Friend WithEvents l70 As System.Windows.Forms.Label
    Friend WithEvents l71 As System.Windows.Forms.Label
    Friend WithEvents l72 As System.Windows.Forms.Label
    Friend WithEvents l74 As System.Windows.Forms.Label
    Friend WithEvents cmdStart As System.Windows.Forms.Button
    Friend WithEvents l75 As System.Windows.Forms.Label
    Friend WithEvents lblTimeElapsed As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents dgCharacterResults As System.Windows.Forms.DataGrid
    Friend WithEvents lblInitDescription3 As System.Windows.Forms.Label
    Friend WithEvents lblInitDescription2 As System.Windows.Forms.Label
    Friend WithEvents l76 As System.Windows.Forms.Label
    Friend WithEvents lblInitDescription1 As System.Windows.Forms.Label
    Friend WithEvents lblPracticeMessage1 As System.Windows.Forms.Label
    Friend WithEvents lblPracticeMessage2 As System.Windows.Forms.Label
    Friend WithEvents lblPracticeMessage3 As System.Windows.Forms.Label
    Friend WithEvents l20 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents l186 As System.Windows.Forms.Label
    Friend WithEvents l222 As System.Windows.Forms.Label
    Friend WithEvents l13 As System.Windows.Forms.Label
    Friend WithEvents l49 As System.Windows.Forms.Label
    ''' <summary>
    ''' Ticks every second during a run, advancing mElapsedTime, the status-bar progress and the
    ''' elapsed-time label.
    ''' </summary>
    Friend WithEvents ElapsedTime As System.Windows.Forms.Timer
    Friend WithEvents l50 As System.Windows.Forms.Label
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents l51 As System.Windows.Forms.Label
    ''' <summary>
    ''' Receives the per-key tallies built in GenerateResultsList through its Character_Percentages
    ''' property.
    ''' </summary>
    Friend WithEvents KeyStatisticDisplay As TypingTutor.KeyStatisticDisplay
    ''' <summary>
    ''' Container of the on-screen key labels; its KeyUp event records each keystroke, and
    ''' LoadCharacters recolors the labels inside it.
    ''' </summary>
    Friend WithEvents gbKeyboard As System.Windows.Forms.GroupBox
    Friend WithEvents l220 As System.Windows.Forms.Label
    Friend WithEvents l17a As System.Windows.Forms.Label
    Friend WithEvents l52 As System.Windows.Forms.Label
    Friend WithEvents l53 As System.Windows.Forms.Label
    Friend WithEvents l54 As System.Windows.Forms.Label
    Friend WithEvents l55 As System.Windows.Forms.Label
    Friend WithEvents l56 As System.Windows.Forms.Label
    Friend WithEvents l57 As System.Windows.Forms.Label
    Friend WithEvents l18a As System.Windows.Forms.Label
    Friend WithEvents l17 As System.Windows.Forms.Label
    Friend WithEvents l32 As System.Windows.Forms.Label
    Friend WithEvents l18 As System.Windows.Forms.Label
    Friend WithEvents l16a As System.Windows.Forms.Label
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents l191 As System.Windows.Forms.Label
    Friend WithEvents l16 As System.Windows.Forms.Label
    Friend WithEvents l190 As System.Windows.Forms.Label
    Friend WithEvents l192 As System.Windows.Forms.Label
    Friend WithEvents l188 As System.Windows.Forms.Label
    Friend WithEvents l77 As System.Windows.Forms.Label
    Friend WithEvents l78 As System.Windows.Forms.Label
    Friend WithEvents l66 As System.Windows.Forms.Label
    Friend WithEvents l86 As System.Windows.Forms.Label
    Friend WithEvents l67 As System.Windows.Forms.Label
    Friend WithEvents l88 As System.Windows.Forms.Label
    Friend WithEvents l90 As System.Windows.Forms.Label
    Friend WithEvents l187 As System.Windows.Forms.Label
    Friend WithEvents l189 As System.Windows.Forms.Label
    Friend WithEvents l48 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim mEndTime As Date
    ''' <summary>
    ''' Practice length in milliseconds, computed in StartPractice from cboPracticeTime and used as
    ''' TimeElapsed's interval.
    ''' </summary>
    Dim mlngTimeSettingInMilliseconds As Long

    ''' <summary>
    ''' Key number of the key the user is currently asked to press; it is 0 until the first
    ''' LoadCharacters call, and gbKeyboard_KeyUp compares each typed key with it after translation.
    ''' </summary>
    Dim mLastAscii As Integer

    Dim mCorrect As String
    Dim mFailed As String

    ''' <summary>
    ''' Log of every keystroke in the current run; StartPractice replaces it with an empty
    ''' collection, gbKeyboard_KeyUp appends to it and GenerateResultsList reads it. It is Nothing
    ''' until the first run starts.
    ''' </summary>
    Dim mCharacterResults As CharacterTutorResults.CharacterResults
    ''' <summary>
    ''' Seconds since the run started, advanced by ElapsedTime_Tick and set back to 0 in
    ''' StartPractice and FinishPractice.
    ''' </summary>
    Dim mElapsedTime As Long
    ''' <summary>
    ''' Last text shown in lblTimeElapsed, kept so PopulateResults can copy the run's length into
    ''' lblTotalTime.
    ''' </summary>
    Dim mLast_ElapsedPracticeTime As String

    ''' <summary>
    ''' Set once FormatGrid has styled the grid, so the table style is added to dgCharacterResults
    ''' only once per form.
    ''' </summary>
    Dim mblnGridStyleSet As Boolean
    ''' <summary>
    ''' Per-key counts and correct counts, rebuilt from scratch on every GenerateResultsList call.
    ''' </summary>
    Private mobjCharPercentages As CharacterPercentages
    ''' <summary>
    ''' True once SaveResults has written the current run; it blocks a second save of the same run
    ''' and is cleared by StartPractice.
    ''' </summary>
    Dim mblnPracticeSaved As Boolean
    ''' <summary>
    ''' Remaining countdown steps; cmdStart_Click sets it to 3 and CountToStart_Tick counts it down
    ''' to 0.
    ''' </summary>
    Private mCountDown As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when called with disposing True; the base class is
        ' called in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Public, so code outside the form can read or set the expected key; setting it changes which
    ''' labels LoadCharacters returns to black on its next call.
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
    ''' Picks the next key, different from the previous one, shows its finger placement, and marks
    ''' its labels red with a 3D border while returning the previous key's labels to black with a
    ''' single border.
    ''' </summary>
    Private Sub LoadCharacters()
        Dim intAscii As Integer
        Dim lblKey As Label
        Dim curControl As Control

        Try
            intAscii = LoadAscii()

            ' "Not intAscii <> LastAscii" is true while the new key equals the last one, so the
            ' draw repeats; if LastAscii is 70 and the draw gives 70, another is drawn, so the
            ' same key never comes twice in a row. On the first call LastAscii is 0, which
            ' LoadAscii never returns, so one draw is enough.
            Do While Not intAscii <> LastAscii
                intAscii = LoadAscii()
            Loop

            ' Passes the key number as text so Set_FingerPosition can choose the matching picture
            ' from ilFingerPositioning.
            Set_FingerPosition(pFingerPlacement, ilFingerPositioning, intAscii.ToString)

            ' Each label is checked against four names: the new key with and without the "a"
            ' suffix, then the previous key with and without it, so a key drawn as two labels,
            ' such as l16 and l16a, is handled as one. Because the new key differs from the
            ' previous one, no label matches both groups.
            For Each curControl In gbKeyboard.Controls
                If TypeOf (curControl) Is Label Then
                    If curControl.Name = "l" & intAscii.ToString Then
                        lblKey = CType(curControl, Label)
                        lblKey.ForeColor = Color.Red
                        lblKey.BorderStyle = BorderStyle.Fixed3D
                    Else
                        If curControl.Name = "l" & intAscii.ToString & "a" Then
                            lblKey = CType(curControl, Label)
                            lblKey.ForeColor = Color.Red
                            lblKey.BorderStyle = BorderStyle.Fixed3D
                        Else
                            If curControl.Name = "l" & LastAscii.ToString Then
                                Dim lblPreviousKey As Label = CType(curControl, Label)
                                lblPreviousKey.ForeColor = Color.Black
                                lblPreviousKey.BorderStyle = BorderStyle.FixedSingle
                            Else
                                If curControl.Name = "l" & LastAscii.ToString & "a" Then
                                    Dim lblPreviousKey As Label = CType(curControl, Label)
                                    lblPreviousKey.ForeColor = Color.Black
                                    lblPreviousKey.BorderStyle = BorderStyle.FixedSingle
                                End If
                            End If
                        End If
                    End If
                End If
            Next

            ' Stored only after the loop, which still needed the old value to find and reset the
            ' previous key's labels; gbKeyboard_KeyUp then reads this as the key currently shown.
            LastAscii = intAscii

        Catch exp As Exception
            Throw exp
        End Try
    End Sub

    ''' <summary>
    ''' Returns a random key number accepted by AsciiValidator for the HomeRow focus, drawing again
    ''' until Validate accepts one.
    ''' </summary>
    Private Function LoadAscii() As Integer
        Dim intAsciiValue As Integer
        Dim blnValidCharacter As Boolean

        Try
            Dim objValidator As New AsciiValidator

            blnValidCharacter = False
            Do While blnValidCharacter = False
                ' Rnd returns a value from 0 up to but not including 1, so Int(Rnd() * 122) is 0
                ' to 121 and the candidate is 65 to 186; a Rnd of 0.5 gives 65 + 61 = 126. The
                ' loop ends only when the validator accepts a value in this range, and the
                ' sequence depends on the Randomize call in StartPractice.
                intAsciiValue = CInt(65 + Int(Rnd() * 122))

                blnValidCharacter = objValidator.Validate(intAsciiValue, AsciiValidator.PracticeFocus.HomeRow)
            Loop

            objValidator = Nothing
        Catch exp As Exception
            Throw exp
        End Try

        Return intAsciiValue
    End Function

    ''' <summary>
    ''' Ends a run, whether TimeElapsed fired or Stop was clicked. It stops both timers, fills the
    ''' progress bar, restores the buttons and the results tab, builds the results and offers to
    ''' open them. It then restores the idle look of the keyboard and instructions.
    ''' </summary>
    Private Sub FinishPractice()
        Try
            lblStatus.Visible = False
            picCorrect.Visible = False
            picIncorrect.Visible = False

            ' The bar is filled to Maximum so it reads complete whether the run used its full time
            ' or was stopped early.
            CType(MdiParent, frmMain).StatusBar.progressBar.Value = CType(MdiParent, frmMain).StatusBar.progressBar.Maximum

            ' Both timers are stopped before the results are built, so no tick can change
            ' mElapsedTime or call FinishPractice again while the message box below waits.
            TimeElapsed.Stop()
            ElapsedTime.Stop()

            ' Start enabled and Stop disabled, the reverse of what StartPractice sets.
            cmdStart.Enabled = True
            cmdStop.Enabled = False
            Me.tbHomeRow.TabPages(1).Enabled = True

            ' Results are built before the prompt so the results tab is already filled if the user
            ' chooses to open it.
            PopulateResults()

            ' StartPractice creates mCharacterResults, so it is Nothing only when no run has
            ' started on this form.
            If IsNothing(mCharacterResults) = False Then
                If MsgBox("Your finished!" & vbCrLf & vbCrLf & "Would you like to see your results?", Microsoft.VisualBasic.MsgBoxStyle.YesNo) = Microsoft.VisualBasic.MsgBoxResult.Yes Then
                    ' Selecting index 1 raises tbHomeRow_SelectedIndexChanged, which decides
                    ' whether Save is enabled.
                    tbHomeRow.SelectedIndex = 1
                End If
            Else
                'No practice has yet been executed
                MsgBox("Your finished!")
            End If

            ' Reset so a later run counts from zero; the text already shown stays in
            ' mLast_ElapsedPracticeTime.
            mElapsedTime = 0
            ' Yellow home row and the introductory descriptions are the idle state, the same as
            ' after Load.
            Set_HomeRowBackground(True)
            Set_Descriptions(False)

            ' Back to image 13, the picture the form shows after Load.
            pFingerPlacement.Image = ilFingerPositioning.Images(13)
        Catch exp As Exception
            Throw exp
        End Try
    End Sub

    ''' <summary>
    ''' Adds one to the count for the expected key and one to its correct count when Correct is
    ''' True. The input is upper-cased, so "a" and "A" count as the same key. Named keys arrive as
    ''' words such as "SPACE BAR", "TAB" or "CAPS LOCK". A value that matches no case is ignored, and
    ''' Nothing makes ToUpper throw.
    ''' </summary>
    Private Sub UpdateCharacterPercentages(ByVal ExpectedChar As String, ByVal Correct As Boolean)
        Try
            ' Each case updates its own Count and Correct pair on mobjCharPercentages.
            ' GenerateResultsList passes the expected key, not the typed one, so Count is how
            ' often a key was asked for and Correct how often it was then typed: a key asked for
            ' 10 times and hit 8 times ends with Count 10 and Correct 8.
            Select Case ExpectedChar.ToUpper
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
                Case "!"
                    mobjCharPercentages.One_Count = mobjCharPercentages.One_Count + 1
                    If Correct Then
                        mobjCharPercentages.One_Correct = mobjCharPercentages.One_Correct + 1
                    End If
                Case "`"
                    mobjCharPercentages.LeftApostrophe_Count = mobjCharPercentages.LeftApostrophe_Count + 1
                    If Correct Then
                        mobjCharPercentages.LeftApostrophe_Correct = mobjCharPercentages.LeftApostrophe_Correct + 1
                    End If
                Case "SPACE BAR"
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
                Case "."
                    mobjCharPercentages.Period_Count = mobjCharPercentages.Period_Count + 1
                    If Correct Then
                        mobjCharPercentages.Period_Correct = mobjCharPercentages.Period_Correct + 1
                    End If
                Case ","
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
    ''' Turns the keystroke log into a fresh CharacterResults table, one row per keystroke in typing
    ''' order. Each row is marked correct when its entered and expected text match. The method also
    ''' rebuilds the per-key tallies, fills the summary labels and binds the table through
    ''' FormatGrid. Errors are shown in a message box here instead of passed on, so FinishPractice
    ''' carries on to its prompt.
    ''' </summary>
    Private Sub GenerateResultsList()
        Dim intTotalCorrect, intTotalIncorrect As Integer

        Try
            Dim objCharResults As New CharacterResults
            Dim objNewRow As CharacterResults.CharacterResultsRow
            ' A new tallies object on each call, so results never add up across runs.
            mobjCharPercentages = New CharacterPercentages

            ' "New Long" is 0, so the loop walks every entry from the first keystroke up to Count
            ' - 1.
            Dim lngIndex As New Long

            Do While lngIndex < mCharacterResults.Count
                objNewRow = objCharResults.CharacterResults.NewCharacterResultsRow
                objNewRow.EnteredCharacter = CStr(mCharacterResults(CInt(lngIndex)).EnteredCharacter)
                objNewRow.ExpectedCharacter = CStr(mCharacterResults(CInt(lngIndex)).ExpectedCharacter)
                ' The Result column, the per-key tallies and the two totals all follow this one
                ' string match.
                If mCharacterResults(CInt(lngIndex)).EnteredCharacter = mCharacterResults(CInt(lngIndex)).ExpectedCharacter Then
                    objNewRow.Result = True

                    UpdateCharacterPercentages(CStr(mCharacterResults(CInt(lngIndex)).ExpectedCharacter), True)

                    intTotalCorrect = intTotalCorrect + 1
                Else
                    objNewRow.Result = False

                    UpdateCharacterPercentages(CStr(mCharacterResults(CInt(lngIndex)).ExpectedCharacter), False)

                    intTotalIncorrect = intTotalIncorrect + 1
                End If

                objCharResults.CharacterResults.AddCharacterResultsRow(objNewRow)

                lngIndex += 1
            Loop

            ' Assigned after the loop so the display receives the finished tallies for the whole
            ' run.
            Me.KeyStatisticDisplay.Character_Percentages = mobjCharPercentages

            'summary section
            lblCorrect.Text = CStr(intTotalCorrect)
            lblIncorrect.Text = CStr(intTotalIncorrect)
            lblTotal.Text = CStr(intTotalCorrect + intTotalIncorrect)
            ' With no keystrokes both totals are 0, the division is skipped and the percentage
            ' labels keep their earlier text. With 45 correct and 5 incorrect, 45 / 50 = 0.9,
            ' which the "##0.00%" pattern shows as "90.00%", and the incorrect share shows as
            ' "10.00%".
            If intTotalCorrect + intTotalIncorrect > 0 Then
                lblPercentageCorrect.Text = Format(intTotalCorrect / (intTotalCorrect + intTotalIncorrect), "##0.00%")
                lblPercentageIncorrect.Text = Format(intTotalIncorrect / (intTotalCorrect + intTotalIncorrect), "##0.00%")
            End If

            ' AcceptChanges marks the new rows as unchanged before the table is bound.
            objCharResults.AcceptChanges()

            FormatGrid(objCharResults)
        Catch exp As Exception
            MsgBox(exp.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Binds the table to dgCharacterResults on every call, but builds the table style only the
    ''' first time, guarded by mblnGridStyleSet, so the same style is not added to TableStyles
    ''' twice.
    ''' </summary>
    Private Sub FormatGrid(ByVal pCharacterResults As CharacterResults)
        Try
            dgCharacterResults.DataSource = pCharacterResults.CharacterResults

            If mblnGridStyleSet = False Then
                'DataGrid formattting
                'Set the style

                'This is here so the datagrid only gets formatted once
                Dim objGridStyle As New DataGridTableStyle

                ' The style applies only to a table whose name equals MappingName, so the name is
                ' taken from the bound table itself.
                objGridStyle.MappingName = pCharacterResults.CharacterResults.TableName

                dgCharacterResults.TableStyles.Add(objGridStyle)

                objGridStyle.SelectionBackColor = Color.Yellow
                objGridStyle.SelectionForeColor = Color.Black
                objGridStyle.AlternatingBackColor = Color.LightYellow
                objGridStyle.ReadOnly = True

                ' The column styles are read by index after the style has been added to the
                ' already bound grid; the headers given assume the table's first three columns
                ' are, in order, the entered key, the expected key and the result.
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

                mblnGridStyleSet = True
            End If
        Catch exp As Exception
            Throw exp
        End Try
    End Sub

    ''' <summary>
    ''' Builds the results and copies the last shown elapsed time into the summary; FinishPractice
    ''' is its caller.
    ''' </summary>
    Private Sub PopulateResults()
        Try
            GenerateResultsList()
            lblTotalTime.Text = mLast_ElapsedPracticeTime
        Catch exp As Exception
            Throw exp
        End Try
    End Sub



    'Handles the event when the expect user-input time has been exceeded
    Private Sub TimeElapsed_Tick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles TimeElapsed.Tick
        ' The first tick means the practice time is up, because the interval is the whole practice
        ' length. Errors are shown in a message box so they do not escape the timer event.
        Try
            FinishPractice()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    'TIMER CONTROL FOR ELAPSED TIME
    Private Sub ElapsedTime_Tick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ElapsedTime.Tick

        ' One tick is one second, since StartPractice sets the interval to 1000 ms; the counter
        ' also serves as the progress-bar value, whose Maximum StartPractice set to the practice
        ' length in seconds.
        mElapsedTime += 1
        DirectCast(MdiParent, TypingTutor.frmMain).StatusBar.progressBar.Value = mElapsedTime

        ' One branch per minute covers 0 to 359 seconds and picks singular or plural words. 125
        ' falls in the 120 to 179 branch, and 125 - 120 = 5 gives "2 Minutes, 5 seconds"; 61 gives
        ' "1 Minute, 1 second" and 60 gives "1 Minute". From 360 on no branch matches, and the
        ' label keeps its last text.
        If mElapsedTime < 60 Then
            If mElapsedTime = 1 Then
                lblTimeElapsed.Text = mElapsedTime & " second"
            Else
                lblTimeElapsed.Text = mElapsedTime & " seconds"
            End If
        ElseIf mElapsedTime >= 60 And mElapsedTime < 120 Then
            If mElapsedTime - 60 = 0 Then
                lblTimeElapsed.Text = "1 Minute"
            ElseIf mElapsedTime - 60 = 1 Then
                lblTimeElapsed.Text = "1 Minute, " & (mElapsedTime - 60) & " second"
            Else
                lblTimeElapsed.Text = "1 Minute, " & (mElapsedTime - 60) & " seconds"
            End If
        ElseIf mElapsedTime >= 120 And mElapsedTime < 180 Then
            If mElapsedTime - 120 = 0 Then
                lblTimeElapsed.Text = "2 Minutes"
            ElseIf mElapsedTime - 120 = 1 Then
                lblTimeElapsed.Text = "2 Minutes, " & (mElapsedTime - 120) & " second"
            Else
                lblTimeElapsed.Text = "2 Minutes, " & (mElapsedTime - 120) & " seconds"
            End If
        ElseIf mElapsedTime >= 180 And mElapsedTime < 240 Then
            If mElapsedTime - 180 = 0 Then
                lblTimeElapsed.Text = "3 Minutes"
            ElseIf mElapsedTime - 180 = 1 Then
                lblTimeElapsed.Text = "3 Minutes, " & (mElapsedTime - 180) & " second"
            Else
                lblTimeElapsed.Text = "3 Minutes, " & (mElapsedTime - 180) & " seconds"
            End If
        ElseIf mElapsedTime >= 240 And mElapsedTime < 300 Then
            If mElapsedTime - 240 = 0 Then
                lblTimeElapsed.Text = "4 Minutes"
            ElseIf mElapsedTime - 240 = 1 Then
                lblTimeElapsed.Text = "4 Minutes, " & (mElapsedTime - 240) & " second"
            Else
                lblTimeElapsed.Text = "4 Minutes, " & (mElapsedTime - 240) & " seconds"
            End If
        ElseIf mElapsedTime >= 300 And mElapsedTime < 360 Then
            If mElapsedTime - 300 = 0 Then
                lblTimeElapsed.Text = "5 Minutes"
            ElseIf mElapsedTime - 300 = 1 Then
                lblTimeElapsed.Text = "5 Minutes, " & (mElapsedTime - 300) & " second"
            Else
                lblTimeElapsed.Text = "5 Minutes, " & (mElapsedTime - 300) & " seconds"
            End If
        End If

        ' Copied on every tick so PopulateResults can show the final value after the run ends.
        mLast_ElapsedPracticeTime = lblTimeElapsed.Text
    End Sub


    ''' <summary>
    ''' Stops both timers so no tick runs against the closing form, resets the shared status-bar
    ''' progress to 0, calls RemoveForm with this form and disposes it. Errors are shown rather than
    ''' thrown.
    ''' </summary>
    Private Sub frmHomeRowLesson_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            TimeElapsed.Stop()
            ElapsedTime.Stop()
            DirectCast(MdiParent, TypingTutor.frmMain).StatusBar.progressBar.Value = 0
            RemoveForm(Me)
            Me.Dispose()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Paints the eight home-row key labels yellow when the argument is True and light grey
    ''' otherwise. In both cases it sets them back to black text with a single border, which also
    ''' clears any red highlight LoadCharacters left on one of them.
    ''' </summary>
    Private Sub Set_HomeRowBackground(ByVal blnHightlight As Boolean)
        If blnHightlight = True Then
            Me.l65.BackColor = Drawing.Color.Yellow
            Me.l83.BackColor = Drawing.Color.Yellow
            Me.l68.BackColor = Drawing.Color.Yellow
            Me.l70.BackColor = Drawing.Color.Yellow
            Me.l74.BackColor = Drawing.Color.Yellow
            Me.l75.BackColor = Drawing.Color.Yellow
            Me.l76.BackColor = Drawing.Color.Yellow
            Me.l186.BackColor = Drawing.Color.Yellow
        Else
            Me.l65.BackColor = Drawing.Color.Gainsboro
            Me.l83.BackColor = Drawing.Color.Gainsboro
            Me.l68.BackColor = Drawing.Color.Gainsboro
            Me.l70.BackColor = Drawing.Color.Gainsboro
            Me.l74.BackColor = Drawing.Color.Gainsboro
            Me.l75.BackColor = Drawing.Color.Gainsboro
            Me.l76.BackColor = Drawing.Color.Gainsboro
            Me.l186.BackColor = Drawing.Color.Gainsboro
        End If

        Me.l65.ForeColor = Drawing.Color.Black
        Me.l83.ForeColor = Drawing.Color.Black
        Me.l68.ForeColor = Drawing.Color.Black
        Me.l70.ForeColor = Drawing.Color.Black
        Me.l74.ForeColor = Drawing.Color.Black
        Me.l75.ForeColor = Drawing.Color.Black
        Me.l76.ForeColor = Drawing.Color.Black
        Me.l186.ForeColor = Drawing.Color.Black

        Me.l65.BorderStyle = BorderStyle.FixedSingle
        Me.l83.BorderStyle = BorderStyle.FixedSingle
        Me.l68.BorderStyle = BorderStyle.FixedSingle
        Me.l70.BorderStyle = BorderStyle.FixedSingle
        Me.l74.BorderStyle = BorderStyle.FixedSingle
        Me.l75.BorderStyle = BorderStyle.FixedSingle
        Me.l76.BorderStyle = BorderStyle.FixedSingle
        Me.l186.BorderStyle = BorderStyle.FixedSingle
    End Sub

    ''' <summary>
    ''' Shows either the three in-practice messages or the three introductory descriptions, never
    ''' both; True selects the practice messages.
    ''' </summary>
    Private Sub Set_Descriptions(ByVal blnPracticeInprogress As Boolean)
        If blnPracticeInprogress = True Then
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
    End Sub

    ''' <summary>
    ''' Puts the form in its idle state: default finger picture at a fixed size, instructions,
    ''' yellow home row and first practice length. The timer and feedback controls are hidden, and
    ''' Stop stays disabled until a run begins.
    ''' </summary>
    Private Sub frmHomeRowLesson_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Icon = Me.ParentForm.Icon
            Me.pFingerPlacement.Image = Me.ilFingerPositioning.Images(13)
            Me.pFingerPlacement.Width = 192
            Me.pFingerPlacement.Height = 122

            Set_Descriptions(False)
            Load_Instructions()

            ' Places the form at the top-left corner of the area that holds it.
            Me.Left = 0
            Me.Top = 0
            Set_HomeRowBackground(True)
            ' Index 0 gives one minute by StartPractice's formula, the shortest setting.
            Me.cboPracticeTime.SelectedIndex = 0
            Me.lblElapsed.Visible = False
            Me.lblTimeElapsed.Visible = False
            Me.lblStatus.Visible = False
            Me.picCorrect.Visible = False
            Me.picIncorrect.Visible = False
            Me.cmdStop.Enabled = False

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Starts a three-step countdown instead of the run itself; CountToStart_Tick calls
    ''' StartPractice when it reaches zero. Start stays enabled during the countdown, so a second
    ''' click sets the count back to 3. The click also hides the previous run's saved notice.
    ''' </summary>
    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        Try
            mCountDown = 3

            lblStatus.Visible = True
            lblStatus.Text = "3"
            lblStatus.ForeColor = System.Drawing.Color.Black
            Me.lblPracticeSaved.Visible = False

            CountToStart.Start()

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try

    End Sub
    ''' <summary>
    ''' Resets state for a new run and starts it. It reseeds Rnd, clears the saved flag, locks the
    ''' results tab, removes the home-row highlight, swaps in the practice messages and replaces the
    ''' keystroke log. It then sizes the progress bar and both timers from the chosen length, picks
    ''' the first key and swaps the buttons.
    ''' </summary>
    Private Sub StartPractice()
        Try
            ' Stopped first because this method is called from CountToStart_Tick; a further tick
            ' would keep counting below zero and overwrite lblStatus.
            CountToStart.Stop()
            ' Seeds Rnd from the system timer so each run draws a different key sequence in
            ' LoadAscii.
            Randomize()
            mblnPracticeSaved = False
            tbHomeRow.TabPages(1).Enabled = False
            Set_HomeRowBackground(False)
            mElapsedTime = 0
            lblTimeElapsed.Text = ""
            Set_Descriptions(True)

            'First, clear all objects
            Me.TimeElapsed.Stop()
            ' Both timers are stopped before the new log is created so no tick from an earlier run
            ' acts on the new one.
            Me.ElapsedTime.Stop()
            ' A new empty log, so keystrokes from earlier runs are not counted in this run's
            ' results.
            mCharacterResults = Nothing
            mCharacterResults = New CharacterTutorResults.CharacterResults()

            'Remember that the combobox index starts at zero!
            mlngTimeSettingInMilliseconds = (cboPracticeTime.SelectedIndex + 1) * 60 * 1000

            ' Maximum is the same length in seconds, matching ElapsedTime's one-second ticks;
            ' index 0 gives 1 * 60 = 60.
            DirectCast(MdiParent, TypingTutor.frmMain).StatusBar.progressBar.Maximum = (cboPracticeTime.SelectedIndex + 1) * 60
            DirectCast(MdiParent, TypingTutor.frmMain).StatusBar.progressBar.Value = 0

            'Initialize our collection
            LoadCharacters()

            ' The interval is in milliseconds. For the third practice length, (2 + 1) * 60 * 1000 =
            ' 180000, so this timer ticks once after three minutes.
            TimeElapsed.Interval = mlngTimeSettingInMilliseconds
            TimeElapsed.Start()

            ' 1000 ms, so ElapsedTime_Tick counts whole seconds.
            ElapsedTime.Interval = 1000
            ElapsedTime.Start()

            'Bring the focus back to the Keyboard GroupBox to continue with timer
            gbKeyboard.Focus()

            lblElapsed.Visible = True
            lblTimeElapsed.Visible = True
            cmdStart.Enabled = False
            cmdStop.Enabled = True

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Ends the run early through the same path the practice-length timer uses.
    ''' </summary>
    Private Sub cmdStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        FinishPractice()
    End Sub

    ''' <summary>
    ''' Records one keystroke per key release. The released key and the expected key from LastAscii
    ''' are both turned into text by TranslateKeyToCharacter and compared, the matching feedback
    ''' picture is shown, and the result is appended to mCharacterResults before LoadCharacters
    ''' picks the next key. That order matters because LoadCharacters overwrites LastAscii.
    ''' </summary>
    Private Sub gbKeyboard_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gbKeyboard.KeyUp
        Try

            Dim oCharacterResult As New CharacterTutorResults.CharacterResult
            oCharacterResult.EnteredCharacter = TranslateKeyToCharacter(e.KeyValue, True)
            oCharacterResult.ExpectedCharacter = TranslateKeyToCharacter(LastAscii, True)
            ' Hides the "Go!" countdown text once the first key is released.
            lblStatus.Visible = False

            ' This comparison only decides which picture is shown; GenerateResultsList compares
            ' the stored strings again when it builds the results.
            If oCharacterResult.EnteredCharacter = oCharacterResult.ExpectedCharacter Then
                picCorrect.Visible = True
                picIncorrect.Visible = False
            Else
                picIncorrect.Visible = True
                picCorrect.Visible = False
            End If

            'Add the CharacterResult object into our CharacterResults collection....
            'i.e. mCharacterResults
            mCharacterResults.Add(oCharacterResult)
            oCharacterResult = Nothing

            'Pick and highlight the next key
            LoadCharacters()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    'Close button
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enables Save only on the results tab, only while that tab is enabled (between runs), only
    ''' when the grid is bound and only if the run has not been saved. For a saved run the button is
    ''' left as it is, and SaveResults has already disabled it.
    ''' </summary>
    Private Sub tbHomeRow_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbHomeRow.SelectedIndexChanged
        If tbHomeRow.SelectedIndex = 1 Then
            If tbHomeRow.TabPages(1).Enabled Then
                If IsNothing(dgCharacterResults.DataSource) Then
                    cmdSave.Enabled = False
                Else
                    If mblnPracticeSaved = False Then
                        cmdSave.Enabled = True
                    End If
                End If
            Else
                cmdSave.Enabled = False
            End If
        Else
            cmdSave.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Saves only when the grid is bound and the form's MdiParent is named frmMain, and only under
    ''' a profile name other than "" or "Guest". The first pass warns once, then frmProfile is shown
    ''' as a dialog until a name is set. If the name is still empty, the user can answer No to stop,
    ''' but a name still equal to "Guest" reopens the dialog without that question.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim blnContinue As Boolean
        Dim blnAlerted As Boolean
        Dim oProfiles As frmProfile
        Try
            If Not IsNothing(dgCharacterResults.DataSource) Then
                'Force the profile window to be set before saving

                If MdiParent.Name = "frmMain" Then

                    oProfiles = New frmProfile

                    blnContinue = True
                    ' The loop ends when the user declines to retry (blnContinue False) or when a
                    ' name other than "" and "Guest" has been set.
                    While (blnContinue = True And (DirectCast(MdiParent, TypingTutor.frmMain).UserName = "" Or DirectCast(MdiParent, TypingTutor.frmMain).UserName = "Guest"))
                        If blnAlerted = False Then
                            MsgBox("You have not set a profile for this practice." & vbNewLine & vbNewLine & _
                                    "Please select and existing profile or create a new profile using the following screen.", MsgBoxStyle.Information)
                        End If
                        blnAlerted = True
                        ' The same frmProfile instance is reused on each pass and disposed only in
                        ' Finally.
                        oProfiles.MDIForm(MdiParent)
                        oProfiles.ShowDialog(Me)
                        If DirectCast(MdiParent, TypingTutor.frmMain).UserName = "" Then
                            If MsgBox("You have still not set a profile." & vbNewLine & vbNewLine & _
                                        "Would you like to try setting a profile?", MsgBoxStyle.YesNo, "No Profile") = MsgBoxResult.No Then
                                blnContinue = False
                            End If
                        End If
                    End While

                    ' Checked again because the loop can end without a profile when the user
                    ' declines to retry.
                    If DirectCast(MdiParent, TypingTutor.frmMain).UserName <> "" And _
                        DirectCast(MdiParent, TypingTutor.frmMain).UserName <> "Guest" Then
                        SaveResults()
                    End If

                End If
            End If


        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If Not IsNothing(oProfiles) Then
                oProfiles.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Appends the current run to Results\TutorResults.xml under the startup folder. The file, if
    ''' present, is read into a SavedResults dataset, then a Profile row, a Practice row built from
    ''' the summary labels and one CharacterEntries row per grid row are added, and the whole
    ''' dataset is written back. mblnPracticeSaved stops the same run being saved twice.
    ''' </summary>
    Private Sub SaveResults()
        Try
            If mblnPracticeSaved = True Then
                Exit Sub
            End If
            If TypeOf dgCharacterResults.DataSource Is CharacterResults.CharacterResultsDataTable Then
                Dim odtDataTable As CharacterResults.CharacterResultsDataTable
                odtDataTable = DirectCast(dgCharacterResults.DataSource, CharacterResults.CharacterResultsDataTable)

                ' An empty table is reported to the user instead of written.
                If odtDataTable.Rows.Count > 0 Then
                    'Perform Header Information
                    Dim ods As SavedResults = New SavedResults
                    ' Reading the existing file first keeps earlier runs, since WriteXml below
                    ' replaces the file with the full dataset. Without a file the dataset starts
                    ' empty and WriteXml creates the file if the Results folder exists. If that
                    ' folder is missing, the exception reaches cmdSave_Click's message box and the
                    ' run stays unsaved.
                    If System.IO.File.Exists(Application.StartupPath & "\Results\TutorResults.xml") Then
                        ods.ReadXml(Application.StartupPath & "\Results\TutorResults.xml")
                    End If
                    Dim orProfile As SavedResults.ProfileRow
                    ' A new Profile row is added on every save, even when the file already holds
                    ' one with the same name, and each practice is linked to its own new profile
                    ' row.
                    orProfile = ods.Profile.NewProfileRow()
                    orProfile.ProfileName = DirectCast(MdiParent, TypingTutor.frmMain).UserName
                    ods.Profile.AddProfileRow(orProfile)

                    Dim orPractice As SavedResults.PracticeRow
                    orPractice = ods.Practice.NewPracticeRow
                    ' These values are the texts shown in the summary labels, such as "90.00%" for
                    ' a percentage.
                    orPractice.TotalKeys = lblTotal.Text
                    orPractice.TotalTime = lblTotalTime.Text
                    ' Now is turned into text and back, which keeps the date and time to the whole
                    ' second in the current culture's format.
                    orPractice.PracticeDateTime = CDate(Now.ToString())
                    orPractice.CorrectCount = lblCorrect.Text
                    orPractice.IncorrectCount = lblIncorrect.Text
                    orPractice.CorrectPercent = lblPercentageCorrect.Text
                    orPractice.IncorrectPercent = lblPercentageIncorrect.Text
                    orPractice.Type = CONST_HOMEROW_TYPE
                    orPractice.Focus = CONST_FOCUS_HOMEROW
                    ' SetParentRow links the practice to the profile row just added; each
                    ' character entry below is linked to this practice the same way.
                    orPractice.SetParentRow(orProfile)
                    ods.Practice.AddPracticeRow(orPractice)


                    For Each orRow As CharacterResults.CharacterResultsRow In odtDataTable.Rows
                        Dim orEntry As SavedResults.CharacterEntriesRow
                        orEntry = ods.CharacterEntries.NewCharacterEntriesRow
                        orEntry.EnteredChar = orRow.EnteredCharacter
                        orEntry.ExpectedChar = orRow.ExpectedCharacter
                        ' The Boolean result is stored as its text, "True" or "False".
                        orEntry.Result = CStr(orRow.Result)
                        orEntry.SetParentRow(orPractice)
                        ods.CharacterEntries.AddCharacterEntriesRow(orEntry)
                    Next

                    ods.WriteXml(Application.StartupPath & "\Results\TutorResults.xml")
                    MsgBox("Results saved successfully!", MsgBoxStyle.Information)
                    ' The flag and the notice are set only after WriteXml has returned without
                    ' error.
                    mblnPracticeSaved = True
                    Me.lblPracticeSaved.Visible = True

                Else
                    MsgBox("There are no results to save.", MsgBoxStyle.Information)

                End If

                ' Disabled after both a save and the empty-table message;
                ' tbHomeRow_SelectedIndexChanged enables it again only for an unsaved run with
                ' data.
                cmdSave.Enabled = False

            End If


        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Fills the instructions box and then styles parts of it: each Find call selects the text it
    ''' finds, and the following SelectionFont and SelectionColor apply to that selection.
    ''' </summary>
    Private Sub Load_Instructions()
        Dim strInstructions As String = "1.  Place fingers of left hand on A S D F" & vbNewLine & _
                                        "2.  Place fingers of right hand on J K L ;" & vbNewLine & _
                                        "3.  Rest your right thumb lightly on the space bar (Your left thumb is free.)" & vbNewLine & vbNewLine & _
                                        "- The A S D F and J K L ; keys are known as home row."

        Me.rtfInstructions.Text = strInstructions

        ' One bold font, built from the box's current font, serves every highlighted part.
        Dim ofntHeader As New Font(Me.rtfInstructions.Font, FontStyle.Bold)

        ' The step numbers "1.", "2." and "3." each occur once in the text, so a forward search
        ' selects the right one.
        Me.rtfInstructions.Find("1.")
        Me.rtfInstructions.SelectionFont = ofntHeader

        Me.rtfInstructions.Find("2.")
        Me.rtfInstructions.SelectionFont = ofntHeader

        Me.rtfInstructions.Find("3.")
        Me.rtfInstructions.SelectionFont = ofntHeader

        ' Reverse searches from the end, so it selects the last "A S D F", the one in the closing
        ' sentence; the letters in step 1 keep the regular font. The same holds below for "J K L
        ' ;" and step 2.
        Me.rtfInstructions.Find("A S D F", RichTextBoxFinds.Reverse)
        Me.rtfInstructions.SelectionFont = ofntHeader
        Me.rtfInstructions.SelectionColor = Color.Red

        Me.rtfInstructions.Find("J K L ;", RichTextBoxFinds.Reverse)
        Me.rtfInstructions.SelectionFont = ofntHeader
        Me.rtfInstructions.SelectionColor = Color.Red
    End Sub


    ''' <summary>
    ''' Counts mCountDown down on each tick: from 3 it shows "2", then "1", then at 0 a green "Go!"
    ''' and calls StartPractice, which stops this timer.
    ''' </summary>
    Private Sub CountToStart_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountToStart.Tick
        mCountDown = mCountDown - 1

        If mCountDown = 0 Then
            lblStatus.ForeColor = System.Drawing.Color.Green
            lblStatus.Text = "Go!"
            StartPractice()
        Else
            lblStatus.Text = mCountDown.ToString()
            ' Refresh repaints the label at once so each number shows before the next tick.
            lblStatus.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Handles focus entering gbKeyboard; the body is empty, so it has no effect.
    ''' </summary>
    Private Sub gbKeyboard_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gbKeyboard.Enter

    End Sub
End Class
