Partial Public Class frmHomeRowLesson
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses follow whatever object is in the field. Assigning a new
    ''' control to one of these fields moves its handlers to the new control and detaches them from
    ''' the old one.
    ''' </summary>
    Friend WithEvents pFingerPlacement As System.Windows.Forms.PictureBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents lblPracticeSaved As System.Windows.Forms.Label
    Friend WithEvents l81 As System.Windows.Forms.Label
    Friend WithEvents l87 As System.Windows.Forms.Label
    Friend WithEvents l69 As System.Windows.Forms.Label
    Friend WithEvents l82 As System.Windows.Forms.Label
    Friend WithEvents l84 As System.Windows.Forms.Label
    Friend WithEvents picCorrect As System.Windows.Forms.PictureBox
    Friend WithEvents l89 As System.Windows.Forms.Label
    Friend WithEvents l85 As System.Windows.Forms.Label
    Friend WithEvents l73 As System.Windows.Forms.Label
    Friend WithEvents l79 As System.Windows.Forms.Label
    Friend WithEvents l9 As System.Windows.Forms.Label
    Friend WithEvents l80 As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents ilFingerPositioning As System.Windows.Forms.ImageList
    Friend WithEvents picIncorrect As System.Windows.Forms.PictureBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents CountToStart As System.Windows.Forms.Timer
    Friend WithEvents l219 As System.Windows.Forms.Label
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
    Friend WithEvents TimeElapsed As System.Windows.Forms.Timer
    Friend WithEvents l68 As System.Windows.Forms.Label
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
    Friend WithEvents ElapsedTime As System.Windows.Forms.Timer
    Friend WithEvents l50 As System.Windows.Forms.Label
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents l51 As System.Windows.Forms.Label
    Friend WithEvents KeyStatisticDisplay As TypingTutor.KeyStatisticDisplay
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

    ''' <summary>
    ''' These state fields start at language defaults: mEndTime at Date.MinValue, the numeric
    ''' counters at 0, the strings and objects at Nothing.
    ''' </summary>
    Dim mEndTime As Date
    Dim mlngTimeSettingInSeconds As Long

    Dim mLastAscii As Integer

    Dim mCorrect As String
    Dim mFailed As String

    ''' <summary>
    ''' mCharacterResults and mobjCharPercentages are Nothing until assigned. Any use before then
    ''' throws a NullReferenceException.
    ''' </summary>
    Dim mCharacterResults As CharacterTutorResults.CharacterResults
    Dim mElapsedTime As Long
    Dim mLast_ElapsedPracticeTime As String

    ''' <summary>
    ''' Both flags start False, so a new form always begins with the grid style unset and the
    ''' practice unsaved.
    ''' </summary>
    Dim mblnGridStyleSet As Boolean
    Private mobjCharPercentages As CharacterPercentages
    Dim mblnPracticeSaved As Boolean
    Private mCountDown As Integer

    ''' <summary>
    ''' The control fields below are declared without initializers and stay Nothing until assigned.
    ''' Keep InitializeComponent first so no later constructor code meets a Nothing control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False only when the finalizer calls this method. Other managed objects may
        ' already be finalized then, so the container is released only on an explicit Dispose
        ' call.
        If disposing Then
            ' components starts as Nothing and may still be Nothing when Dispose runs, so it is
            ' checked before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Form must still release its window handle and child controls on both paths, so
        ' this call stays outside the If and runs last.
        MyBase.Dispose(disposing)
    End Sub
End Class
