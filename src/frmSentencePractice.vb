' Defines a Windows Forms window for sentence practice: a large set of designer-style controls,
' and private fields that hold the state of one practice run. Every control field is declared
' WithEvents, so handler methods marked Handles attach to a control when it is assigned to the
' field. The two Forms timers, the buttons and the text boxes raise their events on the UI thread,
' so any handlers share the private fields from that one thread. The constructor must build the
' controls before the form is shown, and Dispose releases the component container before the base
' form tears itself down.
Imports System.Data.SqlClient
Imports HS.Utilities

Partial Public Class frmSentencePractice
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' ElapsedTime is a System.Windows.Forms.Timer, not a number, and is a separate member from the
    ''' Long field mElapsedTime declared further down. Its Tick event runs on the UI thread, so a
    ''' handler can update labels directly without Invoke.
    ''' </summary>
    Friend WithEvents ElapsedTime As System.Windows.Forms.Timer
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents cmdStart As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblTimeElapsed As System.Windows.Forms.Label
    Friend WithEvents lblElapsed As System.Windows.Forms.Label
    Friend WithEvents lblTotalTime As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbSentencePractice As System.Windows.Forms.TabControl
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lblSentenceCorrectWords As System.Windows.Forms.Label
    Friend WithEvents lblSentenceIncorrectWords As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblSentenceIncorrectWordPercent As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblSentenceCorrectWordPercent As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' CountToStart is a second, independent Forms timer. It has its own Interval and Enabled
    ''' state, so starting or stopping one timer has no effect on ElapsedTime.
    ''' </summary>
    Friend WithEvents CountToStart As System.Windows.Forms.Timer
    ''' <summary>
    ''' DataGrid is the older WinForms grid, not DataGridView. It is filled through DataSource or
    ''' SetDataBinding and has no per-column AutoGenerate setting of its own.
    ''' </summary>
    Friend WithEvents dgWordSummary As System.Windows.Forms.DataGrid
    Friend WithEvents lblSentenceTime As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' A RichTextBox can colour any character range through SelectionStart, SelectionLength and
    ''' SelectionColor. A plain TextBox such as txtEnteredSentence can only use one colour for all
    ''' of its text.
    ''' </summary>
    Friend WithEvents rtfEntered As System.Windows.Forms.RichTextBox
    Friend WithEvents rtfExpected As System.Windows.Forms.RichTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents l85 As System.Windows.Forms.Label
    Friend WithEvents l79 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lblIncorrectWordPercent As System.Windows.Forms.Label
    Friend WithEvents lblCorrectWordPercent As System.Windows.Forms.Label
    Friend WithEvents lblIncorrectWords As System.Windows.Forms.Label
    Friend WithEvents lblCorrectWords As System.Windows.Forms.Label
    Friend WithEvents lblViewedSentenceResults As System.Windows.Forms.Label
    Friend WithEvents gbKeyboard As System.Windows.Forms.GroupBox
    Friend WithEvents lblWPM As System.Windows.Forms.Label
    Friend WithEvents l220 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents l17a As System.Windows.Forms.Label
    Friend WithEvents lblCurrentWPM As System.Windows.Forms.Label
    Friend WithEvents l18a As System.Windows.Forms.Label
    Friend WithEvents lblWPM_TopProgress As System.Windows.Forms.Label
    Friend WithEvents l9 As System.Windows.Forms.Label
    Friend WithEvents l17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblWPM_BackProgress As System.Windows.Forms.Label
    Friend WithEvents l32 As System.Windows.Forms.Label
    Friend WithEvents l18 As System.Windows.Forms.Label
    Friend WithEvents picIncorrect As System.Windows.Forms.PictureBox
    Friend WithEvents l80 As System.Windows.Forms.Label
    Friend WithEvents l89 As System.Windows.Forms.Label
    Friend WithEvents picAchievedWPM As System.Windows.Forms.PictureBox
    Friend WithEvents picCorrect As System.Windows.Forms.PictureBox
    Friend WithEvents l16a As System.Windows.Forms.Label
    Friend WithEvents l219 As System.Windows.Forms.Label
    Friend WithEvents l221 As System.Windows.Forms.Label
    Friend WithEvents l65 As System.Windows.Forms.Label
    Friend WithEvents l83 As System.Windows.Forms.Label
    Friend WithEvents l84 As System.Windows.Forms.Label
    Friend WithEvents cmdChangeSentences As System.Windows.Forms.Button
    Friend WithEvents l68 As System.Windows.Forms.Label
    Friend WithEvents l82 As System.Windows.Forms.Label
    Friend WithEvents l191 As System.Windows.Forms.Label
    Friend WithEvents l16 As System.Windows.Forms.Label
    Friend WithEvents l190 As System.Windows.Forms.Label
    Friend WithEvents l188 As System.Windows.Forms.Label
    Friend WithEvents l77 As System.Windows.Forms.Label
    Friend WithEvents l78 As System.Windows.Forms.Label
    Friend WithEvents l66 As System.Windows.Forms.Label
    Friend WithEvents l86 As System.Windows.Forms.Label
    Friend WithEvents l67 As System.Windows.Forms.Label
    Friend WithEvents l88 As System.Windows.Forms.Label
    Friend WithEvents rtfSentence As System.Windows.Forms.RichTextBox
    Friend WithEvents l73 As System.Windows.Forms.Label
    Friend WithEvents l70 As System.Windows.Forms.Label
    Friend WithEvents txtEnteredSentence As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents l71 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal that is always kept between Minimum and Maximum. Copying it
    ''' into the Integer mNumberOfSentences needs a conversion, and under Option Strict that
    ''' conversion must be written out.
    ''' </summary>
    Friend WithEvents udNumberofSentences As System.Windows.Forms.NumericUpDown
    Friend WithEvents l72 As System.Windows.Forms.Label
    Friend WithEvents l69 As System.Windows.Forms.Label
    Friend WithEvents l90 As System.Windows.Forms.Label
    Friend WithEvents l187 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents l189 As System.Windows.Forms.Label
    Friend WithEvents l48 As System.Windows.Forms.Label
    Friend WithEvents l192 As System.Windows.Forms.Label
    Friend WithEvents l57 As System.Windows.Forms.Label
    Friend WithEvents l56 As System.Windows.Forms.Label
    Friend WithEvents l55 As System.Windows.Forms.Label
    Friend WithEvents l54 As System.Windows.Forms.Label
    Friend WithEvents l53 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents l52 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents l51 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblPracticeSaved As System.Windows.Forms.Label
    Friend WithEvents l50 As System.Windows.Forms.Label
    Friend WithEvents l49 As System.Windows.Forms.Label
    Friend WithEvents l13 As System.Windows.Forms.Label
    Friend WithEvents l81 As System.Windows.Forms.Label
    Friend WithEvents l222 As System.Windows.Forms.Label
    Friend WithEvents l186 As System.Windows.Forms.Label
    Friend WithEvents l20 As System.Windows.Forms.Label
    Friend WithEvents l87 As System.Windows.Forms.Label
    Friend WithEvents l76 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents l75 As System.Windows.Forms.Label
    Friend WithEvents l74 As System.Windows.Forms.Label

    ''' <summary>
    ''' The fields below keep their values for the lifetime of this form instance and start at their
    ''' type defaults. Numbers start at 0, Booleans at False, and Strings and object references at
    ''' Nothing.
    ''' </summary>
    Private mSentenceResults As SentenceTutorResults.SentenceResults
    ''' <summary>
    ''' This is a Long count, not a TimeSpan, so any unit it holds comes from whatever code
    ''' increments it.
    ''' </summary>
    Private mElapsedTime As Long
    Private mobjSentences As SentenceCollection
    Private mTypingPos As Integer
    Private mTestingInProgress As Boolean
    Private mCurrentSentence As String
    ''' <summary>
    ''' Until it is assigned, this field holds DateTime.MinValue. Subtracting it from DateTime.Now
    ''' before assignment gives a span of roughly two thousand years rather than zero.
    ''' </summary>
    Private mSentenceStart As DateTime
    ''' <summary>
    ''' The total time is kept as text, not as a number. It stays Nothing until something writes to
    ''' it, so it cannot take part in arithmetic without parsing.
    ''' </summary>
    Private mTotalTime As String
    Private mNumberOfSentences As Integer
    ''' <summary>
    ''' This starts as False for each new form instance, because Boolean fields default to False.
    ''' </summary>
    Private mblnPracticeSaved As Boolean
    Private mWords As ManageWords.Words
    Private mCountDown As Integer
    Private mLastAscii As Integer
    Private mErrorCount As Integer
    Private mTotalChars As Integer

    ''' <summary>
    ''' InitializeComponent must run before any WithEvents field is used. Until it runs, those
    ''' fields are Nothing and their Handles clauses have nothing attached.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' disposing is True for an explicit Dispose or Close call and False when the finalizer runs.
    ''' Managed objects may only be touched in the True case.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when no component was ever added to the container, so the check
        ' prevents a NullReferenceException on that path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Form call comes last so that it can release the window handle and the child
        ' controls after the container's own components are gone.
        MyBase.Dispose(disposing)
    End Sub
End Class
