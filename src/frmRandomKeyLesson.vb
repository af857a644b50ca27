Option Strict Off
Option Explicit On

Imports HS.Utilities

Partial Public Class frmRandomKeyLesson
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    Public Sub New()
        ' The control fields have no initializers and stay Nothing until assigned, so any setup
        ' that uses them belongs after InitializeComponent, never before it.
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        'Do not add code here.
        If disposing Then
            ' components stays Nothing when the form holds no component that registers with it, so
            ' calling Dispose without this check would throw.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' Base Dispose runs whether or not disposing is True, so the form's own window resources
        ' are released even on the finalizer path, where components is skipped.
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
    ''' Windows Forms timers raise Tick on the UI thread, so their handlers can update the labels
    ''' directly without marshalling.
    ''' </summary>
    Friend WithEvents CountToStart As System.Windows.Forms.Timer
    Friend WithEvents lblInitDescription2 As System.Windows.Forms.Label
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents ElapsedTime As System.Windows.Forms.Timer
    Friend WithEvents lblInitDescription3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' This is the older DataGrid, not DataGridView; its column look is set through table styles
    ''' rather than per-column properties.
    ''' </summary>
    Friend WithEvents dgCharacterResults As System.Windows.Forms.DataGrid
    Friend WithEvents cboFocus As System.Windows.Forms.ComboBox
    Friend WithEvents ilFingerPositioning As System.Windows.Forms.ImageList
    Friend WithEvents tbRandomKey As System.Windows.Forms.TabControl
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
    ''' Each form instance starts this state at type defaults: Nothing for the objects and strings,
    ''' zero for the numbers, and False for the flags, so nothing carries over from an earlier form.
    ''' </summary>
    Private mCharacterResults As CharacterTutorResults.CharacterResults
    Private mobjCharPercentages As CharacterPercentages
    Private mlngTimeSettingInSeconds As Long
    Private mElapsedTime As Long
    Private mLastAscii As Integer
    Private mCorrect As String
    Private mFailed As String
    Private mLast_ElapsedPracticeTime As String
    Private mblnGridStyleSet As Boolean
    Private mblnPracticeSaved As Boolean
    ''' <summary>
    ''' Both dates hold Date.MinValue until assigned, so neither is a real time before a session
    ''' sets it.
    ''' </summary>
    Private mStartTime As Date
    Private mEndTime As Date
    Private mCountDown As Integer

End Class
