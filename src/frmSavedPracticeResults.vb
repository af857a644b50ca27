Imports HS.Utilities
Imports System.Data.OleDb
Imports HS.Utilities.GDIPrintingFunctions
Imports Microsoft.Win32
Imports System.ComponentModel
Imports TypingTutor.SavedResults
Imports TypingTutor.SaveResults_Sentence
Imports TypingTutor.SavedSentencePracticeDisplay
Imports TypingTutor.SavedResults_Paragraph
Imports System.Drawing.Drawing2D

Partial Public Class frmSavedPracticeResults
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Per-key tallies for the practice being shown. GenerateResultsList replaces it with a fresh
    ''' instance before counting, and UpdateCharacterPercentages adds to it. The finished object
    ''' then goes to the home-row or random-key statistics control. It is Nothing until the first
    ''' GenerateResultsList call, so UpdateCharacterPercentages must not run before that.
    ''' </summary>
    Private mobjCharPercentages As CharacterPercentages
    ''' <summary>
    ''' Key-lesson results read from TutorResults.xml. Load_HomeRowSavedPractices and
    ''' Load_RandomSavedPractices each replace it, and LoadKeyResults searches it when a row is
    ''' picked. A row click therefore reads whichever of those two loaders ran last. It is Nothing
    ''' until one of them finds the results file.
    ''' </summary>
    Private mobjSavedResults As SavedResults
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' InitializeComponent must run before anything touches a control. Until it does, every
    ''' WithEvents field below is Nothing, and any Handles clause on it is not yet connected.
    ''' </summary>
    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not on finalization. Managed
        ' components are released only in that case, because during finalization they may already
        ' have been collected.
        If disposing Then
            ' components stays Nothing when the designer added nothing that needs a container, so
            ' calling Dispose on it without this check would throw.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs whether disposing is True or False, so the base form always releases its
        ' window handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a WithEvents field detaches the Handles-clause handlers from the old control and
    ''' attaches them to the new one. Replacing a control at run time therefore keeps its event
    ''' wiring.
    ''' </summary>
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblHomeRowTotals As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents rtfExpectedResults_Paragraph As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents dgWordSummary_Paragraph As System.Windows.Forms.DataGrid
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Lists one row per saved paragraph practice. SelectParagraphPractice reads its cells by
    ''' position: 0 is the time text, 1 the total time, 2 correct words, 3 incorrect words and 5 the
    ''' WPM. The time text in column 0 is also the key LoadParagraph matches on.
    ''' </summary>
    Friend WithEvents dgSavedParagraphs As System.Windows.Forms.DataGrid
    Friend WithEvents tbHomeRowTotalsPercentages As System.Windows.Forms.TabPage
    Friend WithEvents tbHomeRowKeyStats As System.Windows.Forms.TabPage
    Friend WithEvents lblTotalTime_Random As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblPercentageIncorrect_Random As System.Windows.Forms.Label
    Friend WithEvents TabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents dgCharacterResults As System.Windows.Forms.DataGrid
    Friend WithEvents lblTotal_Random As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblSentenceCorrectWordPercent As System.Windows.Forms.Label
    Friend WithEvents lblPercentageCorrect_Random As System.Windows.Forms.Label
    Friend WithEvents lblSentenceIncorrectWordPercent As System.Windows.Forms.Label
    Friend WithEvents lblSentenceIncorrectWords As System.Windows.Forms.Label
    Friend WithEvents lblSentenceCorrectWords As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lblIncorrect_Random As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblTotalTime As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPercentageIncorrect As System.Windows.Forms.Label
    Friend WithEvents lblCorrect_Random As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblPercentageCorrect As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblIncorrect As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents rtfExpected As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblCorrect As System.Windows.Forms.Label
    ''' <summary>
    ''' Home-row practice list. LoadKeyResults turns the formatted time in column 0 back into a date
    ''' with CDate, and columns 1 to 3 feed the focus, total time and total-key labels.
    ''' </summary>
    Friend WithEvents dgSavedPractices As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' Random-key practice list, laid out and read exactly like dgSavedPractices but filled only
    ''' with rows whose Type is CONST_RANDOM_TYPE.
    ''' </summary>
    Friend WithEvents dgRandomSavedPractices As System.Windows.Forms.DataGrid
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Sentence practice list. The text in its column 0 must match the format LoadSentence rebuilds
    ''' from each saved date, or no sentence is shown for the row.
    ''' </summary>
    Friend WithEvents dgSentenceSavedPractices As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' Home-row progress graph, drawn by WriteGraphData from the same table the practice grid
    ''' shows.
    ''' </summary>
    Friend WithEvents picGraph As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Single-line, read-only box for the entered sentence. Its Rtf is set from MarkSentence, and
    ''' the Load handler forces its handle to be created early.
    ''' </summary>
    Friend WithEvents rtfEntered As System.Windows.Forms.RichTextBox
    Friend WithEvents lblSentenceTime As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Per-key display for the home-row tab. GenerateResultsList gives it mobjCharPercentages when
    ''' the lesson type is HomeRow. The designer starts it with Character_Percentages set to
    ''' Nothing.
    ''' </summary>
    Friend WithEvents ucKeyStatisticDisplay As KeyStatisticDisplay
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblTotalTime_Sentence As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Per-key display for the random-key tab. GenerateResultsList gives it the same tally object
    ''' when the lesson type is Random.
    ''' </summary>
    Friend WithEvents ucRandomKeyStatisticDisplay As KeyStatisticDisplay
    Friend WithEvents dgCharacterResults_Random As System.Windows.Forms.DataGrid
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tbHomeRow As System.Windows.Forms.TabControl
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Read-only box that LoadParagraph fills with the marked RTF of the entered paragraph.
    ''' </summary>
    Friend WithEvents rtfEnteredResults_Paragraph As System.Windows.Forms.RichTextBox
    Friend WithEvents picRandomGraph As System.Windows.Forms.PictureBox
    Friend WithEvents lblCorrectWordPercent_Paragraph As System.Windows.Forms.Label
    Friend WithEvents lblIncorrectWordPercent_Paragraph As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' Filled part of the loading bar at the foot of the form. TabControl_SelectedIndexChanged sets
    ''' its Width to a fraction of lblProgressBar_Back's width.
    ''' </summary>
    Friend WithEvents lblProgressBar_Top As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' Goal badge for the paragraph tab. It is hidden in the designer, and SelectParagraphPractice
    ''' shows it only when a positive target is reached.
    ''' </summary>
    Friend WithEvents picAchievedWPM_Paragraph As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Goal badge for the sentence tab. It is hidden in the designer, and LoadSentence shows it
    ''' only when a positive target is reached.
    ''' </summary>
    Friend WithEvents picAchievedWPM_Sentence As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Frame of the loading bar. The Load handler hides both bar labels, and they are shown only
    ''' while a tab change is loading.
    ''' </summary>
    Friend WithEvents lblProgressBar_Back As System.Windows.Forms.Label
    ''' <summary>
    ''' This label sits in the random-key totals panel, but SelectPractice and SelectRandomPractice
    ''' both write the selected practice's focus into it.
    ''' </summary>
    Friend WithEvents lblFocus As System.Windows.Forms.Label
    Friend WithEvents lblTotalTime_Paragraph As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblPracticeTime_Paragraph As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblSentencePracticeTime As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' Full-scale track of the paragraph WPM bar, 152 wide in the designer. SelectParagraphPractice
    ''' treats its width as 125 WPM.
    ''' </summary>
    Friend WithEvents lblWPMParagraph_BackProgress As System.Windows.Forms.Label
    ''' <summary>
    ''' Filled part of the paragraph WPM bar. It lies over the back bar in the same way as its
    ''' sentence counterpart.
    ''' </summary>
    Friend WithEvents lblWPMParagraph_TopProgress As System.Windows.Forms.Label
    Friend WithEvents lblWPM_Paragraph As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents lblViewedSentenceResults As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Full-scale track of the sentence WPM bar, 152 wide and at x = 6 in the designer. Its Width
    ''' stands for 125 WPM. The paragraph target marker also takes its Left from this label.
    ''' </summary>
    Friend WithEvents lblWPM_BackProgress As System.Windows.Forms.Label
    ''' <summary>
    ''' Loading message. It is shown at the start of each tab change and hidden again when the load
    ''' ends or fails.
    ''' </summary>
    Friend WithEvents lblLoading As System.Windows.Forms.Label
    ''' <summary>
    ''' Filled part of the sentence WPM bar. It shares its location and size with
    ''' lblWPM_BackProgress and is added to the panel first, so it draws in front of it.
    ''' LoadSentence sets its Width.
    ''' </summary>
    Friend WithEvents lblWPM_TopProgress As System.Windows.Forms.Label
    Friend WithEvents picSentenceGraph As System.Windows.Forms.PictureBox
    Friend WithEvents pnlParagraph_Totals As System.Windows.Forms.Panel
    Friend WithEvents lblParagraphGraphTitle As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblWPM As System.Windows.Forms.Label
    Friend WithEvents lblParagraphTotals As System.Windows.Forms.Label
    Friend WithEvents pnlSentence_Totals As System.Windows.Forms.Panel
    ''' <summary>
    ''' Word list for the sentence tab. LoadSentence rebinds it to a WordSummary table that gathers
    ''' the words of every sentence in the chosen session.
    ''' </summary>
    Friend WithEvents dgWordSummary As System.Windows.Forms.DataGrid
    Friend WithEvents lblSentenceTotals As System.Windows.Forms.Label
    Friend WithEvents pnlRandom_Totals As System.Windows.Forms.Panel
    Friend WithEvents lblCorrectWords As System.Windows.Forms.Label
    Friend WithEvents lblRandomTotals As System.Windows.Forms.Label
    Friend WithEvents lblIncorrectWords As System.Windows.Forms.Label
    Friend WithEvents lblRandomGraphTitle As System.Windows.Forms.Label
    Friend WithEvents lblCorrectWordPercent As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents lblIncorrectWordPercent As System.Windows.Forms.Label
    Friend WithEvents picParagraphGraph As System.Windows.Forms.PictureBox
    Friend WithEvents lblIncorrectWords_Paragraph As System.Windows.Forms.Label
    Friend WithEvents lblCorrectWords_Paragraph As System.Windows.Forms.Label
    Friend WithEvents pnlHomeRow_Totals As System.Windows.Forms.Panel
    Friend WithEvents lblHomeRowGraphTitle As System.Windows.Forms.Label
    ''' <summary>
    ''' This and the next control are Public while the rest are Friend, so code outside this
    ''' assembly can reach only these two.
    ''' </summary>
    Public WithEvents picTargetWPM As System.Windows.Forms.PictureBox
    Public WithEvents picTargetWPM_Paragraph As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Dim and Private fields at class level are both private to the form. This Boolean starts as
    ''' False on each new form instance.
    ''' </summary>
    Private mblnGridStyleSet As Boolean
    ''' <summary>
    ''' Starts as Nothing, not an empty string, until something assigns it.
    ''' </summary>
    Dim mProfileName As String
    ''' <summary>
    ''' Starts as False on each new form instance.
    ''' </summary>
    Dim mblnFinishedLoading As Boolean

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSavedPracticeResults))
        Me.cmdClose = New System.Windows.Forms.Button
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.tbHomeRow = New System.Windows.Forms.TabControl
        Me.tbHomeRowTotalsPercentages = New System.Windows.Forms.TabPage
        Me.lblHomeRowGraphTitle = New System.Windows.Forms.Label
        Me.lblHomeRowTotals = New System.Windows.Forms.Label
        Me.pnlHomeRow_Totals = New System.Windows.Forms.Panel
        Me.lblTotalTime = New System.Windows.Forms.Label
        Me.lblPercentageIncorrect = New System.Windows.Forms.Label
        Me.lblTotal = New System.Windows.Forms.Label
        Me.lblPercentageCorrect = New System.Windows.Forms.Label
        Me.lblIncorrect = New System.Windows.Forms.Label
        Me.lblCorrect = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.picGraph = New System.Windows.Forms.PictureBox
        Me.tbHomeRowKeyStats = New System.Windows.Forms.TabPage
        Me.ucKeyStatisticDisplay = New TypingTutor.KeyStatisticDisplay
        Me.dgCharacterResults = New System.Windows.Forms.DataGrid
        Me.dgSavedPractices = New System.Windows.Forms.DataGrid
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.lblRandomGraphTitle = New System.Windows.Forms.Label
        Me.lblRandomTotals = New System.Windows.Forms.Label
        Me.pnlRandom_Totals = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblFocus = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblTotalTime_Random = New System.Windows.Forms.Label
        Me.lblPercentageIncorrect_Random = New System.Windows.Forms.Label
        Me.lblTotal_Random = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblPercentageCorrect_Random = New System.Windows.Forms.Label
        Me.lblIncorrect_Random = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblCorrect_Random = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.picRandomGraph = New System.Windows.Forms.PictureBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.dgCharacterResults_Random = New System.Windows.Forms.DataGrid
        Me.ucRandomKeyStatisticDisplay = New TypingTutor.KeyStatisticDisplay
        Me.dgRandomSavedPractices = New System.Windows.Forms.DataGrid
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.picSentenceGraph = New System.Windows.Forms.PictureBox
        Me.lblSentenceTotals = New System.Windows.Forms.Label
        Me.pnlSentence_Totals = New System.Windows.Forms.Panel
        Me.picTargetWPM = New System.Windows.Forms.PictureBox
        Me.lblSentencePracticeTime = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblWPM = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblIncorrectWordPercent = New System.Windows.Forms.Label
        Me.lblCorrectWordPercent = New System.Windows.Forms.Label
        Me.lblIncorrectWords = New System.Windows.Forms.Label
        Me.lblCorrectWords = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblTotalTime_Sentence = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblWPM_TopProgress = New System.Windows.Forms.Label
        Me.lblWPM_BackProgress = New System.Windows.Forms.Label
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.dgWordSummary = New System.Windows.Forms.DataGrid
        Me.lblViewedSentenceResults = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.lblSentenceTime = New System.Windows.Forms.Label
        Me.rtfEntered = New System.Windows.Forms.RichTextBox
        Me.rtfExpected = New System.Windows.Forms.RichTextBox
        Me.lblSentenceCorrectWords = New System.Windows.Forms.Label
        Me.lblSentenceIncorrectWords = New System.Windows.Forms.Label
        Me.lblSentenceIncorrectWordPercent = New System.Windows.Forms.Label
        Me.lblSentenceCorrectWordPercent = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.dgSentenceSavedPractices = New System.Windows.Forms.DataGrid
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.lblParagraphTotals = New System.Windows.Forms.Label
        Me.lblParagraphGraphTitle = New System.Windows.Forms.Label
        Me.picParagraphGraph = New System.Windows.Forms.PictureBox
        Me.pnlParagraph_Totals = New System.Windows.Forms.Panel
        Me.picTargetWPM_Paragraph = New System.Windows.Forms.PictureBox
        Me.lblTotalTime_Paragraph = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblWPM_Paragraph = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblIncorrectWordPercent_Paragraph = New System.Windows.Forms.Label
        Me.lblCorrectWordPercent_Paragraph = New System.Windows.Forms.Label
        Me.lblIncorrectWords_Paragraph = New System.Windows.Forms.Label
        Me.lblCorrectWords_Paragraph = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.lblPracticeTime_Paragraph = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.lblWPMParagraph_TopProgress = New System.Windows.Forms.Label
        Me.lblWPMParagraph_BackProgress = New System.Windows.Forms.Label
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.dgWordSummary_Paragraph = New System.Windows.Forms.DataGrid
        Me.rtfEnteredResults_Paragraph = New System.Windows.Forms.RichTextBox
        Me.rtfExpectedResults_Paragraph = New System.Windows.Forms.RichTextBox
        Me.dgSavedParagraphs = New System.Windows.Forms.DataGrid
        Me.lblLoading = New System.Windows.Forms.Label
        Me.lblProgressBar_Back = New System.Windows.Forms.Label
        Me.lblProgressBar_Top = New System.Windows.Forms.Label
        Me.picAchievedWPM_Sentence = New System.Windows.Forms.PictureBox
        Me.picAchievedWPM_Paragraph = New System.Windows.Forms.PictureBox
        Me.TabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.tbHomeRow.SuspendLayout()
        Me.tbHomeRowTotalsPercentages.SuspendLayout()
        Me.pnlHomeRow_Totals.SuspendLayout()
        Me.tbHomeRowKeyStats.SuspendLayout()
        CType(Me.dgCharacterResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgSavedPractices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.pnlRandom_Totals.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.dgCharacterResults_Random, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgRandomSavedPractices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.pnlSentence_Totals.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        CType(Me.dgWordSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.dgSentenceSavedPractices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.pnlParagraph_Totals.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        CType(Me.dgWordSummary_Paragraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgSavedParagraphs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cmdClose.Image = CType(resources.GetObject("cmdClose.Image"), System.Drawing.Image)
        Me.cmdClose.Location = New System.Drawing.Point(552, 416)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 26)
        Me.cmdClose.TabIndex = 93
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage1)
        Me.TabControl.Controls.Add(Me.TabPage2)
        Me.TabControl.Controls.Add(Me.TabPage3)
        Me.TabControl.Controls.Add(Me.TabPage10)
        Me.TabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl.Location = New System.Drawing.Point(4, 2)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(628, 408)
        Me.TabControl.TabIndex = 103
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.tbHomeRow)
        Me.TabPage1.Controls.Add(Me.dgSavedPractices)
        Me.TabPage1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(620, 381)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Lesson 1 - Home Row"
        '
        'tbHomeRow
        '
        Me.tbHomeRow.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tbHomeRow.Controls.Add(Me.tbHomeRowTotalsPercentages)
        Me.tbHomeRow.Controls.Add(Me.tbHomeRowKeyStats)
        Me.tbHomeRow.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.tbHomeRow.Location = New System.Drawing.Point(4, 136)
        Me.tbHomeRow.Name = "tbHomeRow"
        Me.tbHomeRow.SelectedIndex = 0
        Me.tbHomeRow.Size = New System.Drawing.Size(612, 243)
        Me.tbHomeRow.TabIndex = 107
        '
        'tbHomeRowTotalsPercentages
        '
        Me.tbHomeRowTotalsPercentages.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbHomeRowTotalsPercentages.Controls.Add(Me.lblHomeRowGraphTitle)
        Me.tbHomeRowTotalsPercentages.Controls.Add(Me.lblHomeRowTotals)
        Me.tbHomeRowTotalsPercentages.Controls.Add(Me.pnlHomeRow_Totals)
        Me.tbHomeRowTotalsPercentages.Controls.Add(Me.picGraph)
        Me.tbHomeRowTotalsPercentages.Location = New System.Drawing.Point(4, 26)
        Me.tbHomeRowTotalsPercentages.Name = "tbHomeRowTotalsPercentages"
        Me.tbHomeRowTotalsPercentages.Size = New System.Drawing.Size(604, 213)
        Me.tbHomeRowTotalsPercentages.TabIndex = 0
        Me.tbHomeRowTotalsPercentages.Text = "Totals and Percentages / Overall Progress"
        '
        'lblHomeRowGraphTitle
        '
        Me.lblHomeRowGraphTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblHomeRowGraphTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomeRowGraphTitle.ForeColor = System.Drawing.Color.White
        Me.lblHomeRowGraphTitle.Location = New System.Drawing.Point(306, 10)
        Me.lblHomeRowGraphTitle.Name = "lblHomeRowGraphTitle"
        Me.lblHomeRowGraphTitle.Size = New System.Drawing.Size(288, 19)
        Me.lblHomeRowGraphTitle.TabIndex = 115
        Me.lblHomeRowGraphTitle.Text = "Overall Progress  (Based on Accuracy %)"
        Me.lblHomeRowGraphTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHomeRowTotals
        '
        Me.lblHomeRowTotals.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblHomeRowTotals.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomeRowTotals.ForeColor = System.Drawing.Color.White
        Me.lblHomeRowTotals.Location = New System.Drawing.Point(4, 10)
        Me.lblHomeRowTotals.Name = "lblHomeRowTotals"
        Me.lblHomeRowTotals.Size = New System.Drawing.Size(296, 19)
        Me.lblHomeRowTotals.TabIndex = 114
        Me.lblHomeRowTotals.Text = "Totals and Percentages"
        Me.lblHomeRowTotals.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlHomeRow_Totals
        '
        Me.pnlHomeRow_Totals.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlHomeRow_Totals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHomeRow_Totals.Controls.Add(Me.lblTotalTime)
        Me.pnlHomeRow_Totals.Controls.Add(Me.lblPercentageIncorrect)
        Me.pnlHomeRow_Totals.Controls.Add(Me.lblTotal)
        Me.pnlHomeRow_Totals.Controls.Add(Me.lblPercentageCorrect)
        Me.pnlHomeRow_Totals.Controls.Add(Me.lblIncorrect)
        Me.pnlHomeRow_Totals.Controls.Add(Me.lblCorrect)
        Me.pnlHomeRow_Totals.Controls.Add(Me.Label25)
        Me.pnlHomeRow_Totals.Controls.Add(Me.Label8)
        Me.pnlHomeRow_Totals.Controls.Add(Me.Label10)
        Me.pnlHomeRow_Totals.Controls.Add(Me.Label7)
        Me.pnlHomeRow_Totals.Controls.Add(Me.Label6)
        Me.pnlHomeRow_Totals.Controls.Add(Me.Label9)
        Me.pnlHomeRow_Totals.Location = New System.Drawing.Point(4, 29)
        Me.pnlHomeRow_Totals.Name = "pnlHomeRow_Totals"
        Me.pnlHomeRow_Totals.Size = New System.Drawing.Size(296, 160)
        Me.pnlHomeRow_Totals.TabIndex = 112
        '
        'lblTotalTime
        '
        Me.lblTotalTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotalTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTime.Location = New System.Drawing.Point(96, 133)
        Me.lblTotalTime.Name = "lblTotalTime"
        Me.lblTotalTime.Size = New System.Drawing.Size(192, 16)
        Me.lblTotalTime.TabIndex = 41
        '
        'lblPercentageIncorrect
        '
        Me.lblPercentageIncorrect.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPercentageIncorrect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPercentageIncorrect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentageIncorrect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPercentageIncorrect.Location = New System.Drawing.Point(96, 108)
        Me.lblPercentageIncorrect.Name = "lblPercentageIncorrect"
        Me.lblPercentageIncorrect.Size = New System.Drawing.Size(81, 16)
        Me.lblPercentageIncorrect.TabIndex = 39
        '
        'lblTotal
        '
        Me.lblTotal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.Black
        Me.lblTotal.Location = New System.Drawing.Point(96, 12)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(81, 16)
        Me.lblTotal.TabIndex = 37
        '
        'lblPercentageCorrect
        '
        Me.lblPercentageCorrect.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPercentageCorrect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPercentageCorrect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentageCorrect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPercentageCorrect.Location = New System.Drawing.Point(96, 60)
        Me.lblPercentageCorrect.Name = "lblPercentageCorrect"
        Me.lblPercentageCorrect.Size = New System.Drawing.Size(81, 16)
        Me.lblPercentageCorrect.TabIndex = 35
        '
        'lblIncorrect
        '
        Me.lblIncorrect.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblIncorrect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIncorrect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncorrect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblIncorrect.Location = New System.Drawing.Point(96, 84)
        Me.lblIncorrect.Name = "lblIncorrect"
        Me.lblIncorrect.Size = New System.Drawing.Size(81, 16)
        Me.lblIncorrect.TabIndex = 33
        '
        'lblCorrect
        '
        Me.lblCorrect.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCorrect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCorrect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCorrect.Location = New System.Drawing.Point(96, 36)
        Me.lblCorrect.Name = "lblCorrect"
        Me.lblCorrect.Size = New System.Drawing.Size(81, 16)
        Me.lblCorrect.TabIndex = 31
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 133)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(89, 16)
        Me.Label25.TabIndex = 42
        Me.Label25.Text = "Total Time:"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 16)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "Correct (%):"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 36)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(89, 16)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "Correct:"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 16)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Total Keys:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 108)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 16)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "Incorrect (%):"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 84)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 16)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "Incorrect:"
        '
        'picGraph
        '
        Me.picGraph.BackColor = System.Drawing.Color.Gainsboro
        Me.picGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picGraph.Location = New System.Drawing.Point(306, 29)
        Me.picGraph.Name = "picGraph"
        Me.picGraph.Size = New System.Drawing.Size(288, 160)
        Me.picGraph.TabIndex = 110
        Me.picGraph.TabStop = False
        '
        'tbHomeRowKeyStats
        '
        Me.tbHomeRowKeyStats.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbHomeRowKeyStats.Controls.Add(Me.ucKeyStatisticDisplay)
        Me.tbHomeRowKeyStats.Controls.Add(Me.dgCharacterResults)
        Me.tbHomeRowKeyStats.Location = New System.Drawing.Point(4, 26)
        Me.tbHomeRowKeyStats.Name = "tbHomeRowKeyStats"
        Me.tbHomeRowKeyStats.Size = New System.Drawing.Size(604, 213)
        Me.tbHomeRowKeyStats.TabIndex = 1
        Me.tbHomeRowKeyStats.Text = "Key Statistics"
        '
        'ucKeyStatisticDisplay
        '
        Me.ucKeyStatisticDisplay.Character_Percentages = Nothing
        Me.ucKeyStatisticDisplay.Location = New System.Drawing.Point(2, 1)
        Me.ucKeyStatisticDisplay.Name = "ucKeyStatisticDisplay"
        Me.ucKeyStatisticDisplay.Size = New System.Drawing.Size(342, 206)
        Me.ucKeyStatisticDisplay.TabIndex = 106
        '
        'dgCharacterResults
        '
        Me.dgCharacterResults.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dgCharacterResults.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgCharacterResults.BackgroundColor = System.Drawing.Color.Silver
        Me.dgCharacterResults.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.dgCharacterResults.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgCharacterResults.CaptionForeColor = System.Drawing.SystemColors.Window
        Me.dgCharacterResults.CaptionText = "Actual Practice Entries"
        Me.dgCharacterResults.DataMember = ""
        Me.dgCharacterResults.FlatMode = True
        Me.dgCharacterResults.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.dgCharacterResults.ForeColor = System.Drawing.Color.Black
        Me.dgCharacterResults.GridLineColor = System.Drawing.Color.DimGray
        Me.dgCharacterResults.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgCharacterResults.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgCharacterResults.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgCharacterResults.HeaderForeColor = System.Drawing.Color.White
        Me.dgCharacterResults.LinkColor = System.Drawing.Color.MidnightBlue
        Me.dgCharacterResults.Location = New System.Drawing.Point(346, 5)
        Me.dgCharacterResults.Name = "dgCharacterResults"
        Me.dgCharacterResults.ParentRowsBackColor = System.Drawing.Color.DarkGray
        Me.dgCharacterResults.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgCharacterResults.SelectionBackColor = System.Drawing.Color.Yellow
        Me.dgCharacterResults.SelectionForeColor = System.Drawing.Color.Black
        Me.dgCharacterResults.Size = New System.Drawing.Size(250, 203)
        Me.dgCharacterResults.TabIndex = 107
        '
        'dgSavedPractices
        '
        Me.dgSavedPractices.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgSavedPractices.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgSavedPractices.BackgroundColor = System.Drawing.Color.DarkGray
        Me.dgSavedPractices.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.dgSavedPractices.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgSavedPractices.CaptionForeColor = System.Drawing.Color.White
        Me.dgSavedPractices.CaptionText = "Saved Practices"
        Me.dgSavedPractices.DataMember = ""
        Me.dgSavedPractices.FlatMode = True
        Me.dgSavedPractices.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.dgSavedPractices.ForeColor = System.Drawing.Color.Black
        Me.dgSavedPractices.GridLineColor = System.Drawing.Color.Black
        Me.dgSavedPractices.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgSavedPractices.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgSavedPractices.HeaderForeColor = System.Drawing.Color.White
        Me.dgSavedPractices.LinkColor = System.Drawing.Color.MidnightBlue
        Me.dgSavedPractices.Location = New System.Drawing.Point(3, 4)
        Me.dgSavedPractices.Name = "dgSavedPractices"
        Me.dgSavedPractices.ParentRowsBackColor = System.Drawing.Color.White
        Me.dgSavedPractices.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgSavedPractices.SelectionBackColor = System.Drawing.Color.Yellow
        Me.dgSavedPractices.SelectionForeColor = System.Drawing.Color.Black
        Me.dgSavedPractices.Size = New System.Drawing.Size(612, 126)
        Me.dgSavedPractices.TabIndex = 106
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TabControl2)
        Me.TabPage2.Controls.Add(Me.dgRandomSavedPractices)
        Me.TabPage2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(620, 381)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Lesson 2 - Random Keys"
        '
        'TabControl2
        '
        Me.TabControl2.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Location = New System.Drawing.Point(4, 136)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(612, 243)
        Me.TabControl2.TabIndex = 107
        '
        'TabPage6
        '
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage6.Controls.Add(Me.lblRandomGraphTitle)
        Me.TabPage6.Controls.Add(Me.lblRandomTotals)
        Me.TabPage6.Controls.Add(Me.pnlRandom_Totals)
        Me.TabPage6.Controls.Add(Me.picRandomGraph)
        Me.TabPage6.Location = New System.Drawing.Point(4, 26)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(604, 213)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "Totals and Percentages / Overall Progress"
        '
        'lblRandomGraphTitle
        '
        Me.lblRandomGraphTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblRandomGraphTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRandomGraphTitle.ForeColor = System.Drawing.Color.White
        Me.lblRandomGraphTitle.Location = New System.Drawing.Point(306, 10)
        Me.lblRandomGraphTitle.Name = "lblRandomGraphTitle"
        Me.lblRandomGraphTitle.Size = New System.Drawing.Size(288, 19)
        Me.lblRandomGraphTitle.TabIndex = 114
        Me.lblRandomGraphTitle.Text = "Overall Progress  (Based on Accuracy %)"
        Me.lblRandomGraphTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRandomTotals
        '
        Me.lblRandomTotals.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblRandomTotals.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRandomTotals.ForeColor = System.Drawing.Color.White
        Me.lblRandomTotals.Location = New System.Drawing.Point(4, 10)
        Me.lblRandomTotals.Name = "lblRandomTotals"
        Me.lblRandomTotals.Size = New System.Drawing.Size(296, 19)
        Me.lblRandomTotals.TabIndex = 113
        Me.lblRandomTotals.Text = "Totals and Percentages"
        Me.lblRandomTotals.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRandom_Totals
        '
        Me.pnlRandom_Totals.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlRandom_Totals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRandom_Totals.Controls.Add(Me.Label13)
        Me.pnlRandom_Totals.Controls.Add(Me.lblFocus)
        Me.pnlRandom_Totals.Controls.Add(Me.Label2)
        Me.pnlRandom_Totals.Controls.Add(Me.lblTotalTime_Random)
        Me.pnlRandom_Totals.Controls.Add(Me.lblPercentageIncorrect_Random)
        Me.pnlRandom_Totals.Controls.Add(Me.lblTotal_Random)
        Me.pnlRandom_Totals.Controls.Add(Me.Label11)
        Me.pnlRandom_Totals.Controls.Add(Me.lblPercentageCorrect_Random)
        Me.pnlRandom_Totals.Controls.Add(Me.lblIncorrect_Random)
        Me.pnlRandom_Totals.Controls.Add(Me.Label14)
        Me.pnlRandom_Totals.Controls.Add(Me.lblCorrect_Random)
        Me.pnlRandom_Totals.Controls.Add(Me.Label16)
        Me.pnlRandom_Totals.Controls.Add(Me.Label17)
        Me.pnlRandom_Totals.Controls.Add(Me.Label18)
        Me.pnlRandom_Totals.Location = New System.Drawing.Point(4, 29)
        Me.pnlRandom_Totals.Name = "pnlRandom_Totals"
        Me.pnlRandom_Totals.Size = New System.Drawing.Size(296, 160)
        Me.pnlRandom_Totals.TabIndex = 112
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 16)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "Focus:"
        '
        'lblFocus
        '
        Me.lblFocus.BackColor = System.Drawing.Color.White
        Me.lblFocus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFocus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFocus.ForeColor = System.Drawing.Color.Black
        Me.lblFocus.Location = New System.Drawing.Point(96, 6)
        Me.lblFocus.Name = "lblFocus"
        Me.lblFocus.Size = New System.Drawing.Size(156, 16)
        Me.lblFocus.TabIndex = 51
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 138)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 16)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Total Time:"
        '
        'lblTotalTime_Random
        '
        Me.lblTotalTime_Random.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotalTime_Random.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalTime_Random.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTime_Random.Location = New System.Drawing.Point(96, 138)
        Me.lblTotalTime_Random.Name = "lblTotalTime_Random"
        Me.lblTotalTime_Random.Size = New System.Drawing.Size(192, 16)
        Me.lblTotalTime_Random.TabIndex = 41
        '
        'lblPercentageIncorrect_Random
        '
        Me.lblPercentageIncorrect_Random.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPercentageIncorrect_Random.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPercentageIncorrect_Random.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentageIncorrect_Random.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPercentageIncorrect_Random.Location = New System.Drawing.Point(96, 116)
        Me.lblPercentageIncorrect_Random.Name = "lblPercentageIncorrect_Random"
        Me.lblPercentageIncorrect_Random.Size = New System.Drawing.Size(106, 16)
        Me.lblPercentageIncorrect_Random.TabIndex = 39
        '
        'lblTotal_Random
        '
        Me.lblTotal_Random.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotal_Random.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotal_Random.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal_Random.ForeColor = System.Drawing.Color.Black
        Me.lblTotal_Random.Location = New System.Drawing.Point(96, 28)
        Me.lblTotal_Random.Name = "lblTotal_Random"
        Me.lblTotal_Random.Size = New System.Drawing.Size(106, 16)
        Me.lblTotal_Random.TabIndex = 37
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 16)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "Correct (%):"
        '
        'lblPercentageCorrect_Random
        '
        Me.lblPercentageCorrect_Random.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPercentageCorrect_Random.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPercentageCorrect_Random.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentageCorrect_Random.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPercentageCorrect_Random.Location = New System.Drawing.Point(96, 72)
        Me.lblPercentageCorrect_Random.Name = "lblPercentageCorrect_Random"
        Me.lblPercentageCorrect_Random.Size = New System.Drawing.Size(106, 16)
        Me.lblPercentageCorrect_Random.TabIndex = 35
        '
        'lblIncorrect_Random
        '
        Me.lblIncorrect_Random.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblIncorrect_Random.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIncorrect_Random.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncorrect_Random.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblIncorrect_Random.Location = New System.Drawing.Point(96, 94)
        Me.lblIncorrect_Random.Name = "lblIncorrect_Random"
        Me.lblIncorrect_Random.Size = New System.Drawing.Size(106, 16)
        Me.lblIncorrect_Random.TabIndex = 33
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 50)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(89, 16)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Correct:"
        '
        'lblCorrect_Random
        '
        Me.lblCorrect_Random.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCorrect_Random.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCorrect_Random.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrect_Random.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCorrect_Random.Location = New System.Drawing.Point(96, 50)
        Me.lblCorrect_Random.Name = "lblCorrect_Random"
        Me.lblCorrect_Random.Size = New System.Drawing.Size(106, 16)
        Me.lblCorrect_Random.TabIndex = 31
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 28)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(89, 16)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "Total Keys:"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 116)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(89, 16)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "Incorrect (%):"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 94)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(89, 16)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Incorrect:"
        '
        'picRandomGraph
        '
        Me.picRandomGraph.BackColor = System.Drawing.Color.Gainsboro
        Me.picRandomGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picRandomGraph.Location = New System.Drawing.Point(306, 29)
        Me.picRandomGraph.Name = "picRandomGraph"
        Me.picRandomGraph.Size = New System.Drawing.Size(288, 160)
        Me.picRandomGraph.TabIndex = 110
        Me.picRandomGraph.TabStop = False
        '
        'TabPage7
        '
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage7.Controls.Add(Me.dgCharacterResults_Random)
        Me.TabPage7.Controls.Add(Me.ucRandomKeyStatisticDisplay)
        Me.TabPage7.Location = New System.Drawing.Point(4, 26)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(604, 213)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "Key Statistics"
        '
        'dgCharacterResults_Random
        '
        Me.dgCharacterResults_Random.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dgCharacterResults_Random.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgCharacterResults_Random.BackgroundColor = System.Drawing.Color.Silver
        Me.dgCharacterResults_Random.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.dgCharacterResults_Random.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgCharacterResults_Random.CaptionForeColor = System.Drawing.SystemColors.Window
        Me.dgCharacterResults_Random.CaptionText = "Actual Practice Entries"
        Me.dgCharacterResults_Random.DataMember = ""
        Me.dgCharacterResults_Random.FlatMode = True
        Me.dgCharacterResults_Random.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.dgCharacterResults_Random.ForeColor = System.Drawing.Color.Black
        Me.dgCharacterResults_Random.GridLineColor = System.Drawing.Color.DimGray
        Me.dgCharacterResults_Random.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgCharacterResults_Random.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgCharacterResults_Random.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgCharacterResults_Random.HeaderForeColor = System.Drawing.Color.White
        Me.dgCharacterResults_Random.LinkColor = System.Drawing.Color.MidnightBlue
        Me.dgCharacterResults_Random.Location = New System.Drawing.Point(346, 5)
        Me.dgCharacterResults_Random.Name = "dgCharacterResults_Random"
        Me.dgCharacterResults_Random.ParentRowsBackColor = System.Drawing.Color.DarkGray
        Me.dgCharacterResults_Random.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgCharacterResults_Random.SelectionBackColor = System.Drawing.Color.Yellow
        Me.dgCharacterResults_Random.SelectionForeColor = System.Drawing.Color.Black
        Me.dgCharacterResults_Random.Size = New System.Drawing.Size(250, 203)
        Me.dgCharacterResults_Random.TabIndex = 107
        '
        'ucRandomKeyStatisticDisplay
        '
        Me.ucRandomKeyStatisticDisplay.Character_Percentages = Nothing
        Me.ucRandomKeyStatisticDisplay.Location = New System.Drawing.Point(2, 1)
        Me.ucRandomKeyStatisticDisplay.Name = "ucRandomKeyStatisticDisplay"
        Me.ucRandomKeyStatisticDisplay.Size = New System.Drawing.Size(342, 206)
        Me.ucRandomKeyStatisticDisplay.TabIndex = 106
        '
        'dgRandomSavedPractices
        '
        Me.dgRandomSavedPractices.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgRandomSavedPractices.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgRandomSavedPractices.BackgroundColor = System.Drawing.Color.DarkGray
        Me.dgRandomSavedPractices.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.dgRandomSavedPractices.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgRandomSavedPractices.CaptionForeColor = System.Drawing.Color.White
        Me.dgRandomSavedPractices.CaptionText = "Saved Practices"
        Me.dgRandomSavedPractices.DataMember = ""
        Me.dgRandomSavedPractices.FlatMode = True
        Me.dgRandomSavedPractices.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.dgRandomSavedPractices.ForeColor = System.Drawing.Color.Black
        Me.dgRandomSavedPractices.GridLineColor = System.Drawing.Color.Black
        Me.dgRandomSavedPractices.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgRandomSavedPractices.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgRandomSavedPractices.HeaderForeColor = System.Drawing.Color.White
        Me.dgRandomSavedPractices.LinkColor = System.Drawing.Color.MidnightBlue
        Me.dgRandomSavedPractices.Location = New System.Drawing.Point(3, 4)
        Me.dgRandomSavedPractices.Name = "dgRandomSavedPractices"
        Me.dgRandomSavedPractices.ParentRowsBackColor = System.Drawing.Color.White
        Me.dgRandomSavedPractices.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgRandomSavedPractices.SelectionBackColor = System.Drawing.Color.Yellow
        Me.dgRandomSavedPractices.SelectionForeColor = System.Drawing.Color.Black
        Me.dgRandomSavedPractices.Size = New System.Drawing.Size(612, 126)
        Me.dgRandomSavedPractices.TabIndex = 106
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TabControl3)
        Me.TabPage3.Controls.Add(Me.dgSentenceSavedPractices)
        Me.TabPage3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(620, 381)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Lesson 3 - Sentence Practice"
        '
        'TabControl3
        '
        Me.TabControl3.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl3.Controls.Add(Me.TabPage8)
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Location = New System.Drawing.Point(4, 136)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(612, 240)
        Me.TabControl3.TabIndex = 122
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label1)
        Me.TabPage8.Controls.Add(Me.picSentenceGraph)
        Me.TabPage8.Controls.Add(Me.lblSentenceTotals)
        Me.TabPage8.Controls.Add(Me.pnlSentence_Totals)
        Me.TabPage8.Location = New System.Drawing.Point(4, 26)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(604, 210)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Totals and Percentages / Overall Progress"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(294, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(306, 21)
        Me.Label1.TabIndex = 147
        Me.Label1.Text = "Overall Progress (WPM)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picSentenceGraph
        '
        Me.picSentenceGraph.BackColor = System.Drawing.Color.Gainsboro
        Me.picSentenceGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picSentenceGraph.Location = New System.Drawing.Point(294, 26)
        Me.picSentenceGraph.Name = "picSentenceGraph"
        Me.picSentenceGraph.Size = New System.Drawing.Size(306, 184)
        Me.picSentenceGraph.TabIndex = 146
        Me.picSentenceGraph.TabStop = False
        '
        'lblSentenceTotals
        '
        Me.lblSentenceTotals.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblSentenceTotals.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentenceTotals.ForeColor = System.Drawing.Color.White
        Me.lblSentenceTotals.Location = New System.Drawing.Point(2, 5)
        Me.lblSentenceTotals.Name = "lblSentenceTotals"
        Me.lblSentenceTotals.Size = New System.Drawing.Size(287, 21)
        Me.lblSentenceTotals.TabIndex = 127
        Me.lblSentenceTotals.Text = "Totals and Percentages"
        Me.lblSentenceTotals.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSentence_Totals
        '
        Me.pnlSentence_Totals.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlSentence_Totals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSentence_Totals.Controls.Add(Me.picAchievedWPM_Sentence)
        Me.pnlSentence_Totals.Controls.Add(Me.picTargetWPM)
        Me.pnlSentence_Totals.Controls.Add(Me.lblSentencePracticeTime)
        Me.pnlSentence_Totals.Controls.Add(Me.Label15)
        Me.pnlSentence_Totals.Controls.Add(Me.lblWPM)
        Me.pnlSentence_Totals.Controls.Add(Me.Label3)
        Me.pnlSentence_Totals.Controls.Add(Me.lblIncorrectWordPercent)
        Me.pnlSentence_Totals.Controls.Add(Me.lblCorrectWordPercent)
        Me.pnlSentence_Totals.Controls.Add(Me.lblIncorrectWords)
        Me.pnlSentence_Totals.Controls.Add(Me.lblCorrectWords)
        Me.pnlSentence_Totals.Controls.Add(Me.Label5)
        Me.pnlSentence_Totals.Controls.Add(Me.Label19)
        Me.pnlSentence_Totals.Controls.Add(Me.Label20)
        Me.pnlSentence_Totals.Controls.Add(Me.lblTotalTime_Sentence)
        Me.pnlSentence_Totals.Controls.Add(Me.Label22)
        Me.pnlSentence_Totals.Controls.Add(Me.Label12)
        Me.pnlSentence_Totals.Controls.Add(Me.lblWPM_TopProgress)
        Me.pnlSentence_Totals.Controls.Add(Me.lblWPM_BackProgress)
        Me.pnlSentence_Totals.Location = New System.Drawing.Point(2, 26)
        Me.pnlSentence_Totals.Name = "pnlSentence_Totals"
        Me.pnlSentence_Totals.Size = New System.Drawing.Size(287, 184)
        Me.pnlSentence_Totals.TabIndex = 124
        '
        'picTargetWPM
        '
        Me.picTargetWPM.Image = CType(resources.GetObject("picTargetWPM.Image"), System.Drawing.Image)
        Me.picTargetWPM.Location = New System.Drawing.Point(126, 173)
        Me.picTargetWPM.Name = "picTargetWPM"
        Me.picTargetWPM.Size = New System.Drawing.Size(10, 8)
        Me.picTargetWPM.TabIndex = 165
        Me.picTargetWPM.TabStop = False
        '
        'lblSentencePracticeTime
        '
        Me.lblSentencePracticeTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSentencePracticeTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSentencePracticeTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentencePracticeTime.ForeColor = System.Drawing.Color.Black
        Me.lblSentencePracticeTime.Location = New System.Drawing.Point(92, 6)
        Me.lblSentencePracticeTime.Name = "lblSentencePracticeTime"
        Me.lblSentencePracticeTime.Size = New System.Drawing.Size(188, 16)
        Me.lblSentencePracticeTime.TabIndex = 163
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(5, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(92, 14)
        Me.Label15.TabIndex = 164
        Me.Label15.Text = "Practice Time:"
        '
        'lblWPM
        '
        Me.lblWPM.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblWPM.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWPM.ForeColor = System.Drawing.Color.Black
        Me.lblWPM.Location = New System.Drawing.Point(163, 153)
        Me.lblWPM.Name = "lblWPM"
        Me.lblWPM.Size = New System.Drawing.Size(78, 20)
        Me.lblWPM.TabIndex = 121
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(153, 14)
        Me.Label3.TabIndex = 122
        Me.Label3.Text = "Words Per Minute (WPM)"
        '
        'lblIncorrectWordPercent
        '
        Me.lblIncorrectWordPercent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblIncorrectWordPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIncorrectWordPercent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncorrectWordPercent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblIncorrectWordPercent.Location = New System.Drawing.Point(139, 112)
        Me.lblIncorrectWordPercent.Name = "lblIncorrectWordPercent"
        Me.lblIncorrectWordPercent.Size = New System.Drawing.Size(74, 16)
        Me.lblIncorrectWordPercent.TabIndex = 101
        '
        'lblCorrectWordPercent
        '
        Me.lblCorrectWordPercent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCorrectWordPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCorrectWordPercent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrectWordPercent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCorrectWordPercent.Location = New System.Drawing.Point(139, 70)
        Me.lblCorrectWordPercent.Name = "lblCorrectWordPercent"
        Me.lblCorrectWordPercent.Size = New System.Drawing.Size(74, 16)
        Me.lblCorrectWordPercent.TabIndex = 100
        '
        'lblIncorrectWords
        '
        Me.lblIncorrectWords.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblIncorrectWords.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIncorrectWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncorrectWords.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblIncorrectWords.Location = New System.Drawing.Point(139, 91)
        Me.lblIncorrectWords.Name = "lblIncorrectWords"
        Me.lblIncorrectWords.Size = New System.Drawing.Size(74, 16)
        Me.lblIncorrectWords.TabIndex = 99
        '
        'lblCorrectWords
        '
        Me.lblCorrectWords.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCorrectWords.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCorrectWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrectWords.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCorrectWords.Location = New System.Drawing.Point(139, 49)
        Me.lblCorrectWords.Name = "lblCorrectWords"
        Me.lblCorrectWords.Size = New System.Drawing.Size(74, 16)
        Me.lblCorrectWords.TabIndex = 98
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(28, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 16)
        Me.Label5.TabIndex = 95
        Me.Label5.Text = "Incorrect Word %:"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(28, 91)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(102, 16)
        Me.Label19.TabIndex = 93
        Me.Label19.Text = "Incorrect Words:"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(28, 49)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(95, 16)
        Me.Label20.TabIndex = 92
        Me.Label20.Text = "Correct Words:"
        '
        'lblTotalTime_Sentence
        '
        Me.lblTotalTime_Sentence.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotalTime_Sentence.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalTime_Sentence.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTime_Sentence.ForeColor = System.Drawing.Color.Black
        Me.lblTotalTime_Sentence.Location = New System.Drawing.Point(92, 26)
        Me.lblTotalTime_Sentence.Name = "lblTotalTime_Sentence"
        Me.lblTotalTime_Sentence.Size = New System.Drawing.Size(188, 16)
        Me.lblTotalTime_Sentence.TabIndex = 28
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label22.Location = New System.Drawing.Point(5, 27)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(79, 14)
        Me.Label22.TabIndex = 29
        Me.Label22.Text = "Total Time:"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(28, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(103, 16)
        Me.Label12.TabIndex = 94
        Me.Label12.Text = "Correct Word %:"
        '
        'lblWPM_TopProgress
        '
        Me.lblWPM_TopProgress.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblWPM_TopProgress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWPM_TopProgress.Location = New System.Drawing.Point(6, 153)
        Me.lblWPM_TopProgress.Name = "lblWPM_TopProgress"
        Me.lblWPM_TopProgress.Size = New System.Drawing.Size(152, 20)
        Me.lblWPM_TopProgress.TabIndex = 162
        '
        'lblWPM_BackProgress
        '
        Me.lblWPM_BackProgress.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblWPM_BackProgress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWPM_BackProgress.Location = New System.Drawing.Point(6, 153)
        Me.lblWPM_BackProgress.Name = "lblWPM_BackProgress"
        Me.lblWPM_BackProgress.Size = New System.Drawing.Size(152, 20)
        Me.lblWPM_BackProgress.TabIndex = 161
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.dgWordSummary)
        Me.TabPage9.Controls.Add(Me.lblViewedSentenceResults)
        Me.TabPage9.Controls.Add(Me.Panel5)
        Me.TabPage9.Location = New System.Drawing.Point(4, 26)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(604, 210)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "Sentence Results"
        '
        'dgWordSummary
        '
        Me.dgWordSummary.BackgroundColor = System.Drawing.Color.DarkGray
        Me.dgWordSummary.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.dgWordSummary.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgWordSummary.CaptionForeColor = System.Drawing.Color.White
        Me.dgWordSummary.CaptionText = "Word Accuracy"
        Me.dgWordSummary.DataMember = ""
        Me.dgWordSummary.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgWordSummary.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgWordSummary.Location = New System.Drawing.Point(409, 5)
        Me.dgWordSummary.Name = "dgWordSummary"
        Me.dgWordSummary.Size = New System.Drawing.Size(187, 196)
        Me.dgWordSummary.TabIndex = 127
        '
        'lblViewedSentenceResults
        '
        Me.lblViewedSentenceResults.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblViewedSentenceResults.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblViewedSentenceResults.ForeColor = System.Drawing.Color.White
        Me.lblViewedSentenceResults.Location = New System.Drawing.Point(4, 5)
        Me.lblViewedSentenceResults.Name = "lblViewedSentenceResults"
        Me.lblViewedSentenceResults.Size = New System.Drawing.Size(400, 22)
        Me.lblViewedSentenceResults.TabIndex = 123
        Me.lblViewedSentenceResults.Text = "Sentence Totals"
        Me.lblViewedSentenceResults.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.lblSentenceTime)
        Me.Panel5.Controls.Add(Me.rtfEntered)
        Me.Panel5.Controls.Add(Me.rtfExpected)
        Me.Panel5.Controls.Add(Me.lblSentenceCorrectWords)
        Me.Panel5.Controls.Add(Me.lblSentenceIncorrectWords)
        Me.Panel5.Controls.Add(Me.lblSentenceIncorrectWordPercent)
        Me.Panel5.Controls.Add(Me.lblSentenceCorrectWordPercent)
        Me.Panel5.Controls.Add(Me.Label24)
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Controls.Add(Me.Label27)
        Me.Panel5.Controls.Add(Me.Label28)
        Me.Panel5.Controls.Add(Me.Label29)
        Me.Panel5.Controls.Add(Me.Label30)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Location = New System.Drawing.Point(4, 27)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(400, 174)
        Me.Panel5.TabIndex = 122
        '
        'lblSentenceTime
        '
        Me.lblSentenceTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSentenceTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSentenceTime.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentenceTime.Location = New System.Drawing.Point(302, 60)
        Me.lblSentenceTime.Name = "lblSentenceTime"
        Me.lblSentenceTime.Size = New System.Drawing.Size(92, 20)
        Me.lblSentenceTime.TabIndex = 117
        '
        'rtfEntered
        '
        Me.rtfEntered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfEntered.Location = New System.Drawing.Point(5, 134)
        Me.rtfEntered.Multiline = False
        Me.rtfEntered.Name = "rtfEntered"
        Me.rtfEntered.ReadOnly = True
        Me.rtfEntered.Size = New System.Drawing.Size(389, 25)
        Me.rtfEntered.TabIndex = 114
        Me.rtfEntered.Text = ""
        '
        'rtfExpected
        '
        Me.rtfExpected.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfExpected.Location = New System.Drawing.Point(5, 81)
        Me.rtfExpected.Multiline = False
        Me.rtfExpected.Name = "rtfExpected"
        Me.rtfExpected.ReadOnly = True
        Me.rtfExpected.Size = New System.Drawing.Size(389, 25)
        Me.rtfExpected.TabIndex = 113
        Me.rtfExpected.Text = ""
        '
        'lblSentenceCorrectWords
        '
        Me.lblSentenceCorrectWords.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSentenceCorrectWords.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSentenceCorrectWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentenceCorrectWords.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSentenceCorrectWords.Location = New System.Drawing.Point(111, 6)
        Me.lblSentenceCorrectWords.Name = "lblSentenceCorrectWords"
        Me.lblSentenceCorrectWords.Size = New System.Drawing.Size(57, 16)
        Me.lblSentenceCorrectWords.TabIndex = 112
        '
        'lblSentenceIncorrectWords
        '
        Me.lblSentenceIncorrectWords.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSentenceIncorrectWords.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSentenceIncorrectWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentenceIncorrectWords.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSentenceIncorrectWords.Location = New System.Drawing.Point(111, 26)
        Me.lblSentenceIncorrectWords.Name = "lblSentenceIncorrectWords"
        Me.lblSentenceIncorrectWords.Size = New System.Drawing.Size(57, 16)
        Me.lblSentenceIncorrectWords.TabIndex = 109
        '
        'lblSentenceIncorrectWordPercent
        '
        Me.lblSentenceIncorrectWordPercent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSentenceIncorrectWordPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSentenceIncorrectWordPercent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentenceIncorrectWordPercent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSentenceIncorrectWordPercent.Location = New System.Drawing.Point(286, 26)
        Me.lblSentenceIncorrectWordPercent.Name = "lblSentenceIncorrectWordPercent"
        Me.lblSentenceIncorrectWordPercent.Size = New System.Drawing.Size(57, 16)
        Me.lblSentenceIncorrectWordPercent.TabIndex = 111
        '
        'lblSentenceCorrectWordPercent
        '
        Me.lblSentenceCorrectWordPercent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSentenceCorrectWordPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSentenceCorrectWordPercent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentenceCorrectWordPercent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSentenceCorrectWordPercent.Location = New System.Drawing.Point(286, 6)
        Me.lblSentenceCorrectWordPercent.Name = "lblSentenceCorrectWordPercent"
        Me.lblSentenceCorrectWordPercent.Size = New System.Drawing.Size(57, 16)
        Me.lblSentenceCorrectWordPercent.TabIndex = 107
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(174, 27)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(119, 14)
        Me.Label24.TabIndex = 110
        Me.Label24.Text = "Incorrect Word %:"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(174, 7)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(119, 14)
        Me.Label26.TabIndex = 106
        Me.Label26.Text = "Correct Word %:"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(7, 27)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(103, 14)
        Me.Label27.TabIndex = 108
        Me.Label27.Text = "Incorrect Words:"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(7, 7)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(96, 14)
        Me.Label28.TabIndex = 105
        Me.Label28.Text = "Correct Words:"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(7, 114)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(160, 20)
        Me.Label29.TabIndex = 116
        Me.Label29.Text = "Entered Sentence"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(6, 60)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(160, 20)
        Me.Label30.TabIndex = 115
        Me.Label30.Text = "Expected Sentence"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(164, 60)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(142, 18)
        Me.Label23.TabIndex = 118
        Me.Label23.Text = "Time to type sentence:"
        '
        'dgSentenceSavedPractices
        '
        Me.dgSentenceSavedPractices.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgSentenceSavedPractices.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgSentenceSavedPractices.BackgroundColor = System.Drawing.Color.DarkGray
        Me.dgSentenceSavedPractices.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.dgSentenceSavedPractices.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgSentenceSavedPractices.CaptionForeColor = System.Drawing.Color.White
        Me.dgSentenceSavedPractices.CaptionText = "Saved Practices"
        Me.dgSentenceSavedPractices.DataMember = ""
        Me.dgSentenceSavedPractices.FlatMode = True
        Me.dgSentenceSavedPractices.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.dgSentenceSavedPractices.ForeColor = System.Drawing.Color.Black
        Me.dgSentenceSavedPractices.GridLineColor = System.Drawing.Color.Black
        Me.dgSentenceSavedPractices.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgSentenceSavedPractices.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgSentenceSavedPractices.HeaderForeColor = System.Drawing.Color.White
        Me.dgSentenceSavedPractices.LinkColor = System.Drawing.Color.MidnightBlue
        Me.dgSentenceSavedPractices.Location = New System.Drawing.Point(3, 4)
        Me.dgSentenceSavedPractices.Name = "dgSentenceSavedPractices"
        Me.dgSentenceSavedPractices.ParentRowsBackColor = System.Drawing.Color.White
        Me.dgSentenceSavedPractices.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgSentenceSavedPractices.SelectionBackColor = System.Drawing.Color.Yellow
        Me.dgSentenceSavedPractices.SelectionForeColor = System.Drawing.Color.Black
        Me.dgSentenceSavedPractices.Size = New System.Drawing.Size(612, 126)
        Me.dgSentenceSavedPractices.TabIndex = 107
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.TabControl4)
        Me.TabPage10.Controls.Add(Me.dgSavedParagraphs)
        Me.TabPage10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage10.Location = New System.Drawing.Point(4, 23)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(620, 381)
        Me.TabPage10.TabIndex = 3
        Me.TabPage10.Text = "Lesson - 4 Paragraph Practice"
        '
        'TabControl4
        '
        Me.TabControl4.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl4.Controls.Add(Me.TabPage11)
        Me.TabControl4.Controls.Add(Me.TabPage12)
        Me.TabControl4.Location = New System.Drawing.Point(4, 136)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(612, 245)
        Me.TabControl4.TabIndex = 108
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.lblParagraphTotals)
        Me.TabPage11.Controls.Add(Me.lblParagraphGraphTitle)
        Me.TabPage11.Controls.Add(Me.picParagraphGraph)
        Me.TabPage11.Controls.Add(Me.pnlParagraph_Totals)
        Me.TabPage11.Location = New System.Drawing.Point(4, 26)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(604, 215)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "Totals and Percentages / Overall Progress"
        '
        'lblParagraphTotals
        '
        Me.lblParagraphTotals.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblParagraphTotals.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParagraphTotals.ForeColor = System.Drawing.Color.White
        Me.lblParagraphTotals.Location = New System.Drawing.Point(2, 5)
        Me.lblParagraphTotals.Name = "lblParagraphTotals"
        Me.lblParagraphTotals.Size = New System.Drawing.Size(287, 21)
        Me.lblParagraphTotals.TabIndex = 146
        Me.lblParagraphTotals.Text = "Totals and Percentages"
        Me.lblParagraphTotals.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblParagraphGraphTitle
        '
        Me.lblParagraphGraphTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblParagraphGraphTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParagraphGraphTitle.ForeColor = System.Drawing.Color.White
        Me.lblParagraphGraphTitle.Location = New System.Drawing.Point(294, 5)
        Me.lblParagraphGraphTitle.Name = "lblParagraphGraphTitle"
        Me.lblParagraphGraphTitle.Size = New System.Drawing.Size(306, 21)
        Me.lblParagraphGraphTitle.TabIndex = 145
        Me.lblParagraphGraphTitle.Text = "Overall Progress (WPM)"
        Me.lblParagraphGraphTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picParagraphGraph
        '
        Me.picParagraphGraph.BackColor = System.Drawing.Color.Gainsboro
        Me.picParagraphGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picParagraphGraph.Location = New System.Drawing.Point(294, 26)
        Me.picParagraphGraph.Name = "picParagraphGraph"
        Me.picParagraphGraph.Size = New System.Drawing.Size(306, 184)
        Me.picParagraphGraph.TabIndex = 144
        Me.picParagraphGraph.TabStop = False
        '
        'pnlParagraph_Totals
        '
        Me.pnlParagraph_Totals.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlParagraph_Totals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlParagraph_Totals.Controls.Add(Me.picAchievedWPM_Paragraph)
        Me.pnlParagraph_Totals.Controls.Add(Me.picTargetWPM_Paragraph)
        Me.pnlParagraph_Totals.Controls.Add(Me.lblTotalTime_Paragraph)
        Me.pnlParagraph_Totals.Controls.Add(Me.Label21)
        Me.pnlParagraph_Totals.Controls.Add(Me.lblWPM_Paragraph)
        Me.pnlParagraph_Totals.Controls.Add(Me.Label4)
        Me.pnlParagraph_Totals.Controls.Add(Me.lblIncorrectWordPercent_Paragraph)
        Me.pnlParagraph_Totals.Controls.Add(Me.lblCorrectWordPercent_Paragraph)
        Me.pnlParagraph_Totals.Controls.Add(Me.lblIncorrectWords_Paragraph)
        Me.pnlParagraph_Totals.Controls.Add(Me.lblCorrectWords_Paragraph)
        Me.pnlParagraph_Totals.Controls.Add(Me.Label35)
        Me.pnlParagraph_Totals.Controls.Add(Me.Label36)
        Me.pnlParagraph_Totals.Controls.Add(Me.Label37)
        Me.pnlParagraph_Totals.Controls.Add(Me.Label38)
        Me.pnlParagraph_Totals.Controls.Add(Me.lblPracticeTime_Paragraph)
        Me.pnlParagraph_Totals.Controls.Add(Me.Label40)
        Me.pnlParagraph_Totals.Controls.Add(Me.lblWPMParagraph_TopProgress)
        Me.pnlParagraph_Totals.Controls.Add(Me.lblWPMParagraph_BackProgress)
        Me.pnlParagraph_Totals.Location = New System.Drawing.Point(2, 26)
        Me.pnlParagraph_Totals.Name = "pnlParagraph_Totals"
        Me.pnlParagraph_Totals.Size = New System.Drawing.Size(287, 184)
        Me.pnlParagraph_Totals.TabIndex = 141
        '
        'picTargetWPM_Paragraph
        '
        Me.picTargetWPM_Paragraph.Image = CType(resources.GetObject("picTargetWPM_Paragraph.Image"), System.Drawing.Image)
        Me.picTargetWPM_Paragraph.Location = New System.Drawing.Point(126, 173)
        Me.picTargetWPM_Paragraph.Name = "picTargetWPM_Paragraph"
        Me.picTargetWPM_Paragraph.Size = New System.Drawing.Size(10, 8)
        Me.picTargetWPM_Paragraph.TabIndex = 169
        Me.picTargetWPM_Paragraph.TabStop = False
        '
        'lblTotalTime_Paragraph
        '
        Me.lblTotalTime_Paragraph.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotalTime_Paragraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalTime_Paragraph.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTime_Paragraph.ForeColor = System.Drawing.Color.Black
        Me.lblTotalTime_Paragraph.Location = New System.Drawing.Point(92, 26)
        Me.lblTotalTime_Paragraph.Name = "lblTotalTime_Paragraph"
        Me.lblTotalTime_Paragraph.Size = New System.Drawing.Size(188, 16)
        Me.lblTotalTime_Paragraph.TabIndex = 167
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 27)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(92, 14)
        Me.Label21.TabIndex = 168
        Me.Label21.Text = "Total Time:"
        '
        'lblWPM_Paragraph
        '
        Me.lblWPM_Paragraph.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblWPM_Paragraph.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWPM_Paragraph.ForeColor = System.Drawing.Color.Black
        Me.lblWPM_Paragraph.Location = New System.Drawing.Point(163, 153)
        Me.lblWPM_Paragraph.Name = "lblWPM_Paragraph"
        Me.lblWPM_Paragraph.Size = New System.Drawing.Size(78, 20)
        Me.lblWPM_Paragraph.TabIndex = 166
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(153, 14)
        Me.Label4.TabIndex = 163
        Me.Label4.Text = "Words Per Minute (WPM)"
        '
        'lblIncorrectWordPercent_Paragraph
        '
        Me.lblIncorrectWordPercent_Paragraph.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblIncorrectWordPercent_Paragraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIncorrectWordPercent_Paragraph.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncorrectWordPercent_Paragraph.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblIncorrectWordPercent_Paragraph.Location = New System.Drawing.Point(139, 112)
        Me.lblIncorrectWordPercent_Paragraph.Name = "lblIncorrectWordPercent_Paragraph"
        Me.lblIncorrectWordPercent_Paragraph.Size = New System.Drawing.Size(74, 16)
        Me.lblIncorrectWordPercent_Paragraph.TabIndex = 123
        '
        'lblCorrectWordPercent_Paragraph
        '
        Me.lblCorrectWordPercent_Paragraph.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCorrectWordPercent_Paragraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCorrectWordPercent_Paragraph.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrectWordPercent_Paragraph.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCorrectWordPercent_Paragraph.Location = New System.Drawing.Point(139, 70)
        Me.lblCorrectWordPercent_Paragraph.Name = "lblCorrectWordPercent_Paragraph"
        Me.lblCorrectWordPercent_Paragraph.Size = New System.Drawing.Size(74, 16)
        Me.lblCorrectWordPercent_Paragraph.TabIndex = 122
        '
        'lblIncorrectWords_Paragraph
        '
        Me.lblIncorrectWords_Paragraph.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblIncorrectWords_Paragraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIncorrectWords_Paragraph.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncorrectWords_Paragraph.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblIncorrectWords_Paragraph.Location = New System.Drawing.Point(139, 91)
        Me.lblIncorrectWords_Paragraph.Name = "lblIncorrectWords_Paragraph"
        Me.lblIncorrectWords_Paragraph.Size = New System.Drawing.Size(74, 16)
        Me.lblIncorrectWords_Paragraph.TabIndex = 121
        '
        'lblCorrectWords_Paragraph
        '
        Me.lblCorrectWords_Paragraph.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCorrectWords_Paragraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCorrectWords_Paragraph.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrectWords_Paragraph.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCorrectWords_Paragraph.Location = New System.Drawing.Point(139, 49)
        Me.lblCorrectWords_Paragraph.Name = "lblCorrectWords_Paragraph"
        Me.lblCorrectWords_Paragraph.Size = New System.Drawing.Size(74, 16)
        Me.lblCorrectWords_Paragraph.TabIndex = 120
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(28, 112)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(112, 16)
        Me.Label35.TabIndex = 119
        Me.Label35.Text = "Incorrect Word %:"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(28, 70)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(105, 16)
        Me.Label36.TabIndex = 118
        Me.Label36.Text = "Correct Word %:"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(28, 91)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(102, 16)
        Me.Label37.TabIndex = 117
        Me.Label37.Text = "Incorrect Words:"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(28, 49)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(90, 16)
        Me.Label38.TabIndex = 116
        Me.Label38.Text = "Correct Words:"
        '
        'lblPracticeTime_Paragraph
        '
        Me.lblPracticeTime_Paragraph.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPracticeTime_Paragraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPracticeTime_Paragraph.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPracticeTime_Paragraph.ForeColor = System.Drawing.Color.Black
        Me.lblPracticeTime_Paragraph.Location = New System.Drawing.Point(92, 6)
        Me.lblPracticeTime_Paragraph.Name = "lblPracticeTime_Paragraph"
        Me.lblPracticeTime_Paragraph.Size = New System.Drawing.Size(188, 16)
        Me.lblPracticeTime_Paragraph.TabIndex = 114
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(5, 7)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(92, 14)
        Me.Label40.TabIndex = 115
        Me.Label40.Text = "Practice Time:"
        '
        'lblWPMParagraph_TopProgress
        '
        Me.lblWPMParagraph_TopProgress.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblWPMParagraph_TopProgress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWPMParagraph_TopProgress.Location = New System.Drawing.Point(6, 153)
        Me.lblWPMParagraph_TopProgress.Name = "lblWPMParagraph_TopProgress"
        Me.lblWPMParagraph_TopProgress.Size = New System.Drawing.Size(152, 20)
        Me.lblWPMParagraph_TopProgress.TabIndex = 165
        '
        'lblWPMParagraph_BackProgress
        '
        Me.lblWPMParagraph_BackProgress.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblWPMParagraph_BackProgress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWPMParagraph_BackProgress.Location = New System.Drawing.Point(6, 153)
        Me.lblWPMParagraph_BackProgress.Name = "lblWPMParagraph_BackProgress"
        Me.lblWPMParagraph_BackProgress.Size = New System.Drawing.Size(152, 20)
        Me.lblWPMParagraph_BackProgress.TabIndex = 164
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Label42)
        Me.TabPage12.Controls.Add(Me.Label43)
        Me.TabPage12.Controls.Add(Me.dgWordSummary_Paragraph)
        Me.TabPage12.Controls.Add(Me.rtfEnteredResults_Paragraph)
        Me.TabPage12.Controls.Add(Me.rtfExpectedResults_Paragraph)
        Me.TabPage12.Location = New System.Drawing.Point(4, 26)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(604, 215)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "Paragraph Results / Word Accuracy"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(4, 5)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(407, 17)
        Me.Label42.TabIndex = 146
        Me.Label42.Text = "Expected Paragraph"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(4, 111)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(407, 17)
        Me.Label43.TabIndex = 145
        Me.Label43.Text = "Entered Paragraph"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgWordSummary_Paragraph
        '
        Me.dgWordSummary_Paragraph.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.dgWordSummary_Paragraph.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgWordSummary_Paragraph.CaptionForeColor = System.Drawing.Color.White
        Me.dgWordSummary_Paragraph.CaptionText = "Word Accuracy"
        Me.dgWordSummary_Paragraph.DataMember = ""
        Me.dgWordSummary_Paragraph.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgWordSummary_Paragraph.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgWordSummary_Paragraph.Location = New System.Drawing.Point(418, 5)
        Me.dgWordSummary_Paragraph.Name = "dgWordSummary_Paragraph"
        Me.dgWordSummary_Paragraph.Size = New System.Drawing.Size(182, 210)
        Me.dgWordSummary_Paragraph.TabIndex = 144
        '
        'rtfEnteredResults_Paragraph
        '
        Me.rtfEnteredResults_Paragraph.BackColor = System.Drawing.Color.White
        Me.rtfEnteredResults_Paragraph.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfEnteredResults_Paragraph.Location = New System.Drawing.Point(4, 128)
        Me.rtfEnteredResults_Paragraph.Name = "rtfEnteredResults_Paragraph"
        Me.rtfEnteredResults_Paragraph.ReadOnly = True
        Me.rtfEnteredResults_Paragraph.Size = New System.Drawing.Size(407, 86)
        Me.rtfEnteredResults_Paragraph.TabIndex = 138
        Me.rtfEnteredResults_Paragraph.Text = ""
        '
        'rtfExpectedResults_Paragraph
        '
        Me.rtfExpectedResults_Paragraph.BackColor = System.Drawing.Color.White
        Me.rtfExpectedResults_Paragraph.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfExpectedResults_Paragraph.Location = New System.Drawing.Point(4, 22)
        Me.rtfExpectedResults_Paragraph.Name = "rtfExpectedResults_Paragraph"
        Me.rtfExpectedResults_Paragraph.ReadOnly = True
        Me.rtfExpectedResults_Paragraph.Size = New System.Drawing.Size(407, 86)
        Me.rtfExpectedResults_Paragraph.TabIndex = 137
        Me.rtfExpectedResults_Paragraph.Text = ""
        '
        'dgSavedParagraphs
        '
        Me.dgSavedParagraphs.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgSavedParagraphs.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgSavedParagraphs.BackgroundColor = System.Drawing.Color.DarkGray
        Me.dgSavedParagraphs.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.dgSavedParagraphs.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgSavedParagraphs.CaptionForeColor = System.Drawing.Color.White
        Me.dgSavedParagraphs.CaptionText = "Saved Practices"
        Me.dgSavedParagraphs.DataMember = ""
        Me.dgSavedParagraphs.FlatMode = True
        Me.dgSavedParagraphs.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.dgSavedParagraphs.ForeColor = System.Drawing.Color.Black
        Me.dgSavedParagraphs.GridLineColor = System.Drawing.Color.Black
        Me.dgSavedParagraphs.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgSavedParagraphs.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgSavedParagraphs.HeaderForeColor = System.Drawing.Color.White
        Me.dgSavedParagraphs.LinkColor = System.Drawing.Color.MidnightBlue
        Me.dgSavedParagraphs.Location = New System.Drawing.Point(3, 4)
        Me.dgSavedParagraphs.Name = "dgSavedParagraphs"
        Me.dgSavedParagraphs.ParentRowsBackColor = System.Drawing.Color.White
        Me.dgSavedParagraphs.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgSavedParagraphs.SelectionBackColor = System.Drawing.Color.Yellow
        Me.dgSavedParagraphs.SelectionForeColor = System.Drawing.Color.Black
        Me.dgSavedParagraphs.Size = New System.Drawing.Size(612, 126)
        Me.dgSavedParagraphs.TabIndex = 107
        '
        'lblLoading
        '
        Me.lblLoading.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoading.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblLoading.Location = New System.Drawing.Point(4, 414)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(536, 18)
        Me.lblLoading.TabIndex = 104
        Me.lblLoading.Text = "Please wait ..."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = False
        '
        'lblProgressBar_Back
        '
        Me.lblProgressBar_Back.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProgressBar_Back.Location = New System.Drawing.Point(4, 432)
        Me.lblProgressBar_Back.Name = "lblProgressBar_Back"
        Me.lblProgressBar_Back.Size = New System.Drawing.Size(536, 8)
        Me.lblProgressBar_Back.TabIndex = 105
        '
        'lblProgressBar_Top
        '
        Me.lblProgressBar_Top.BackColor = System.Drawing.Color.Lime
        Me.lblProgressBar_Top.Location = New System.Drawing.Point(5, 433)
        Me.lblProgressBar_Top.Name = "lblProgressBar_Top"
        Me.lblProgressBar_Top.Size = New System.Drawing.Size(534, 6)
        Me.lblProgressBar_Top.TabIndex = 106
        '
        'picAchievedWPM_Sentence
        '
        Me.picAchievedWPM_Sentence.Image = CType(resources.GetObject("picAchievedWPM_Sentence.Image"), System.Drawing.Image)
        Me.picAchievedWPM_Sentence.Location = New System.Drawing.Point(254, 152)
        Me.picAchievedWPM_Sentence.Name = "picAchievedWPM_Sentence"
        Me.picAchievedWPM_Sentence.Size = New System.Drawing.Size(23, 23)
        Me.picAchievedWPM_Sentence.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picAchievedWPM_Sentence.TabIndex = 172
        Me.picAchievedWPM_Sentence.TabStop = False
        Me.picAchievedWPM_Sentence.Visible = False
        '
        'picAchievedWPM_Paragraph
        '
        Me.picAchievedWPM_Paragraph.Image = CType(resources.GetObject("picAchievedWPM_Paragraph.Image"), System.Drawing.Image)
        Me.picAchievedWPM_Paragraph.Location = New System.Drawing.Point(254, 152)
        Me.picAchievedWPM_Paragraph.Name = "picAchievedWPM_Paragraph"
        Me.picAchievedWPM_Paragraph.Size = New System.Drawing.Size(23, 23)
        Me.picAchievedWPM_Paragraph.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picAchievedWPM_Paragraph.TabIndex = 173
        Me.picAchievedWPM_Paragraph.TabStop = False
        Me.picAchievedWPM_Paragraph.Visible = False
        '
        'frmSavedPracticeResults
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
        Me.ClientSize = New System.Drawing.Size(636, 446)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblLoading)
        Me.Controls.Add(Me.lblProgressBar_Top)
        Me.Controls.Add(Me.lblProgressBar_Back)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmSavedPracticeResults"
        Me.Text = "Saved Lessons"
        Me.TabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.tbHomeRow.ResumeLayout(False)
        Me.tbHomeRowTotalsPercentages.ResumeLayout(False)
        Me.pnlHomeRow_Totals.ResumeLayout(False)
        Me.tbHomeRowKeyStats.ResumeLayout(False)
        CType(Me.dgCharacterResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgSavedPractices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.pnlRandom_Totals.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        CType(Me.dgCharacterResults_Random, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgRandomSavedPractices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.pnlSentence_Totals.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        CType(Me.dgWordSummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.dgSentenceSavedPractices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.pnlParagraph_Totals.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        CType(Me.dgWordSummary_Paragraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgSavedParagraphs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region


#Region "Sub/Vs Form Load/Close"


    ''' <summary>
    ''' Closing the form raises Closing. frmSavedPracticeResults_Closing then removes the form
    ''' through Common.RemoveForm and disposes it.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs once when the form is first shown. It fills the tooltips and the title, works out which
    ''' lesson tabs have data, loads the first enabled tab of the two key lessons, and only then
    ''' sets mblnFinishedLoading. Any exception is shown in a message box and leaves that flag
    ''' False.
    ''' </summary>
    Private Sub frmSavedPracticeResults_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' If the form has no parent form, this line throws and the Catch below reports it.
            ' None of the later setup runs then.
            Me.Icon = Me.ParentForm.Icon

            ' Puts the form at the top-left corner of the area that contains it.
            Me.Left = 0
            Me.Top = 0

            ' Under Mono a RichTextBox whose handle is made only when its tab is first shown drops the
            ' colours set through its Rtf, so the two marked-up boxes get their handles now.
            Dim hEntered As IntPtr = rtfEntered.Handle
            ' hEntered only receives the handle. Reading Handle is what creates it, so overwriting
            ' the variable loses nothing.
            hEntered = rtfEnteredResults_Paragraph.Handle

            ' This flag stays False until tab setup and the first tab's data have loaded. If
            ' anything here throws, it remains False.
            mblnFinishedLoading = False

            ' The loading bar stays hidden until a tab change shows it.
            lblProgressBar_Top.Visible = False
            lblProgressBar_Back.Visible = False

            ' The target is read once when the form loads, so a later change to gintTargetWPM does
            ' not reach these tooltips.
            SetToolTip(picTargetWPM, "Target Words Per Minute - " & gintTargetWPM & " WPM")
            ' gintTargetWPM is joined as text, so a target of 40 reads "Target Words Per Minute -
            ' 40 WPM".
            SetToolTip(picTargetWPM_Paragraph, "Target Words Per Minute - " & gintTargetWPM & " WPM")

            ' The achieved badges start hidden, so these tooltips are seen only once LoadSentence
            ' or SelectParagraphPractice makes a badge visible.
            SetToolTip(picAchievedWPM_Sentence, "Congratulations!  You have achieved your WPM goal!")
            SetToolTip(picAchievedWPM_Paragraph, "Congratulations!  You have achieved your WPM goal!")

            ' The form must be shown as an MDI child of frmMain. Otherwise the cast or the
            ' UserName access throws, and the Catch below shows the message.
            mProfileName = CType(Me.MdiParent, frmMain).UserName

            ' mProfileName, set just above, is also the filter that every loader and EnableTabs
            ' use to find this user's results.
            Me.Text = "Saved Practice Results - For " & mProfileName

            ' EnableTabs reads mProfileName, so it must come after the assignment above. If it
            ' throws, the Catch shows the error and no tab data is loaded.
            Call EnableTabs()

            ' Only the first enabled tab of these two is loaded when the form opens. Sentence and
            ' paragraph results are not loaded in this handler.
            If TabControl.TabPages.Item(0).Enabled Then
                ' Load_HomeRowSavedPractices ends by selecting the first row, which fills the
                ' labels and the key statistics.
                Call Load_HomeRowSavedPractices()
            ElseIf TabControl.TabPages.Item(1).Enabled Then
                ' Reached only when the home-row tab is disabled and the random-key tab is
                ' enabled. When neither is enabled, the form opens with no list loaded.
                Call Load_RandomSavedPractices()
            End If

            ' From here on, TabControl_SelectedIndexChanged loads data on each tab change.
            mblnFinishedLoading = True
        Catch ex As Exception
            ' The form stays open after the message, with whatever part of the setup had finished.
            MsgBox(ex.ToString)
        End Try
    End Sub

#End Region

#Region "Load Saved Practice Information"

    ''' <summary>
    ''' Fills the home-row tab. It reads TutorResults.xml, keeps this profile's practices whose Type
    ''' is CONST_HOMEROW_TYPE, binds them to dgSavedPractices, styles the grid, draws the graph and
    ''' shows the first row. Errors go to the caller, which shows them.
    ''' </summary>
    Private Sub Load_HomeRowSavedPractices()
        Try
            ' If no results file exists, the home-row tab stays empty and no error is raised.
            If IO.File.Exists(Application.StartupPath & "\Results\TutorResults.xml") Then
                ' A new dataset is read from disk on every call, so the grid shows what is
                ' currently saved in the file.
                mobjSavedResults = New SavedResults
                ' This is also the dataset LoadKeyResults searches, so replacing it here decides
                ' what a later row click reads.
                mobjSavedResults.ReadXml(Application.StartupPath & "\Results\TutorResults.xml")

                ' Receives the matching profile rows. Normally there is one, but every match is
                ' walked.
                Dim dr() As System.Data.DataRow
                Dim child() As System.Data.DataRow
                Dim prfRow As SavedResults.ProfileRow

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
                ' Select on the typed Profile table returns ProfileRow objects, so the conversion
                ' in this For Each holds.
                For Each prfRow In dr
                    ' Profile_Practice is the relation name in the SavedResults schema.
                    ' GetChildRows throws an ArgumentException if no relation has that name.
                    child = prfRow.GetChildRows("Profile_Practice")
                    For Each practice In child
                        ' Home-row, random-key and other practices share one Practice table, so
                        ' the exact Type string decides which rows this grid lists.
                        If practice.Type = CONST_HOMEROW_TYPE Then
                            ' The new row stays detached until AddSavedPracticeRow below puts it
                            ' in the table.
                            dsr = ds.SavedPractice.NewSavedPracticeRow

                            ' Full month name, day without padding, two spaces, then a 12-hour
                            ' time with seconds and AM/PM.
                            dsr.PracticeTime = Format(practice.PracticeDateTime, "MMMM d, yyyy  hh:mm:ss tt")
                            ' Focus, TotalTime and TotalKeys are copied unchanged. SelectPractice
                            ' later reads them back from grid columns 1, 2 and 3.
                            dsr.Focus = practice.Focus
                            dsr.TotalTime = practice.TotalTime
                            dsr.TotalKeys = practice.TotalKeys
                            ' For example, 45 correct out of 50 keys gives 45 / 50 * 100 = 90,
                            ' shown as "90.00%"; "##0.00" always prints two decimals. If TotalKeys
                            ' is zero, the Double division does not throw; it gives NaN or
                            ' infinity, and that value is formatted.
                            dsr.Accuracy = Format((CDbl(practice.CorrectCount) / CDbl(practice.TotalKeys)) * 100, "##0.00") & "%"
                            ' The grid lists rows in the order they are added here.
                            ds.SavedPractice.AddSavedPracticeRow(dsr)
                        End If
                    Next
                Next
                ' ds is Nothing only when no profile matched. A profile with no home-row practice
                ' still binds an empty table.
                If Not IsNothing(ds) Then
                    ' The DataSource is bound before the table style is added so that adding a
                    ' style whose MappingName matches the bound table fills GridColumnStyles;
                    ' FormatSavedPracticesGrid indexes those columns and needs them to exist.
                    dgSavedPractices.DataSource = ds.SavedPractice

                    ' The table name passed here is the MappingName the style is looked up by. The
                    ' style is therefore made once and reused on later loads.
                    Call FormatSavedPracticesGrid(ds.SavedPractice.TableName)
                    ' The graph is drawn from the same filtered table, so it shows only home-row
                    ' practices.
                    WriteGraphData(picGraph, 328, 160, Pens.Gray, Pens.Red, ds.SavedPractice)

                    ' The count shown is only the practices that matched this tab's lesson type.
                    dgSavedPractices.CaptionText = "Saved Practices - (" & ds.SavedPractice.Rows.Count & " practices have been saved)"
                    ' Highlights the first row. SelectPractice works from CurrentRowIndex, not
                    ' from the highlight.
                    dgSavedPractices.Select(0)
                    ' With an empty table, SelectPractice finds no rows and leaves the labels as
                    ' they were.
                    SelectPractice()
                End If
            End If
        Catch ex As Exception
            ' The caller decides how to report the error. The Load handler and the tab-change
            ' handler both show a message box.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Random-key counterpart of Load_HomeRowSavedPractices. It also replaces mobjSavedResults, so
    ''' after it runs LoadKeyResults reads the file it has just loaded.
    ''' </summary>
    Private Sub Load_RandomSavedPractices()
        Try
            ' Without the results file, the random-key tab stays empty and nothing is thrown.
            If IO.File.Exists(Application.StartupPath & "\Results\TutorResults.xml") Then
                mobjSavedResults = New SavedResults
                ' A new dataset is read on every visit to the tab, so practices saved since the
                ' form opened appear.
                mobjSavedResults.ReadXml(Application.StartupPath & "\Results\TutorResults.xml")

                Dim dr() As System.Data.DataRow
                Dim child() As System.Data.DataRow
                Dim prfRow As SavedResults.ProfileRow

                Dim practice As SavedResults.PracticeRow
                Dim ds As SavedPracticeDisplay
                Dim dsr As SavedPracticeDisplay.SavedPracticeRow

                ' Quotes in the profile name are doubled for the Select filter, as in the home-row
                ' loader.
                dr = mobjSavedResults.Profile.Select("ProfileName='" & Replace(mProfileName, "'", "''") & "'")
                If dr.Length > 0 Then
                    ' As before, ds exists only when the profile was found.
                    ds = New SavedPracticeDisplay
                End If
                For Each prfRow In dr
                    ' Practices of every lesson type are children of the profile. The Type test
                    ' below keeps the random-key ones.
                    child = prfRow.GetChildRows("Profile_Practice")
                    For Each practice In child
                        ' This uses the same steps as Load_HomeRowSavedPractices, but keeps only
                        ' "Random Key Lesson" practices and fills the random-key grid, graph and
                        ' labels.
                        If practice.Type = CONST_RANDOM_TYPE Then
                            dsr = ds.SavedPractice.NewSavedPracticeRow

                            dsr.PracticeTime = Format(practice.PracticeDateTime, "MMMM d, yyyy  hh:mm:ss tt")
                            dsr.Focus = practice.Focus
                            dsr.TotalTime = practice.TotalTime
                            dsr.TotalKeys = practice.TotalKeys
                            ' For example, 18 correct of 24 keys gives 18 / 24 * 100 = 75, shown
                            ' as "75.00%".
                            dsr.Accuracy = Format((CDbl(practice.CorrectCount) / CDbl(practice.TotalKeys)) * 100, "##0.00") & "%"
                            ' Only matching rows reach the display table, so the count in the grid
                            ' caption covers random-key practices only.
                            ds.SavedPractice.AddSavedPracticeRow(dsr)
                        End If
                    Next
                Next


                ' With no profile there is no binding, and the grid keeps any earlier data.
                If Not IsNothing(ds) Then
                    dgRandomSavedPractices.DataSource = ds.SavedPractice

                    ' Binding comes first, so the style added here finds the five display columns
                    ' it indexes.
                    Call FormatRandomSavedPracticesGrid(ds.SavedPractice.TableName)
                    ' Same drawing call as on the home-row tab, aimed at picRandomGraph.
                    WriteGraphData(picRandomGraph, 328, 160, Pens.Gray, Pens.Red, ds.SavedPractice)

                    dgRandomSavedPractices.CaptionText = "Saved Practices - (" & ds.SavedPractice.Rows.Count & " practices have been saved)"
                    ' Marks the first row before SelectRandomPractice reads the grid's current
                    ' row.
                    dgRandomSavedPractices.Select(0)
                    ' Fills the random-key labels and key statistics for that row.
                    SelectRandomPractice()
                End If
            End If
        Catch ex As Exception
            ' The tab-change handler or the Load handler shows the error.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Fills the sentence tab from the dataset that Sentences.Load_SavedProfileSentences returns.
    ''' It makes one display row per saved sentence practice for this profile, then sets the grid
    ''' style, draws the WPM graph and selects the first row. Unlike the key-lesson loaders, it does
    ''' not check for a file itself and does not touch mobjSavedResults.
    ''' </summary>
    Private Sub Load_SentenceSavedPractices()
        Try

            Dim dr() As System.Data.DataRow
            Dim child() As System.Data.DataRow
            Dim prfRow As SaveResults_Sentence.ProfileRow

            Dim practice As SaveResults_Sentence.PracticeRow
            Dim ds As SavedSentencePracticeDisplay
            Dim dsr As SavedSentencePracticeDisplay.SavedSentencePracticeRow

            Dim objSentences As Sentences
            Dim objResults As SaveResults_Sentence
            ' A Sentences object is needed only to get the saved dataset.
            objSentences = New Sentences
            ' The code below treats a Nothing result as no saved data.
            objResults = objSentences.Load_SavedProfileSentences

            ' Only the returned dataset is used after this point, so the Sentences instance is
            ' released.
            objSentences = Nothing

            ' Load_SavedProfileSentences can return Nothing. In that case the sentence grid is
            ' left as it was.
            If Not IsNothing(objResults) Then
                ' Apostrophes in the name are doubled for the filter, as in the other loaders.
                dr = objResults.Profile.Select("ProfileName='" & Replace(mProfileName, "'", "''") & "'")
                If dr.Length > 0 Then
                    ' Created only for a known profile. When there is none, dr is empty and the
                    ' loops below never use ds.
                    ds = New SavedSentencePracticeDisplay
                End If
                For Each prfRow In dr
                    ' The sentence dataset has its own relation named Profile_Practice, and that
                    ' name must exist in its schema.
                    child = prfRow.GetChildRows("Profile_Practice")
                    For Each practice In child
                        ' No Type filter is applied here. Every sentence practice saved for the
                        ' profile is listed.
                        dsr = ds.SavedSentencePractice.NewSavedSentencePracticeRow

                        ' LoadSentence rebuilds this same text from each saved date and compares
                        ' the strings, so the two format strings must stay identical.
                        dsr.PracticeTime = Format(practice.PracticeDateTime, "MMMM d, yyyy  hh:mm:ss tt")
                        dsr.TotalTime = practice.TotalTime
                        ' The correct and incorrect counts land in grid columns 2 and 3, which
                        ' SelectSentencePractice reads for its percentages.
                        dsr.TotalWordsCorrect = practice.CorrectWordCount
                        dsr.TotalWordsIncorrect = practice.IncorrectWordCount
                        ' CInt makes this a numeric sum whatever type the columns hold. For
                        ' example, 12 correct and 3 incorrect give 15; adding the values as
                        ' strings would join them into "123".
                        dsr.TotalWords = CInt(practice.CorrectWordCount) + CInt(practice.IncorrectWordCount)
                        ' WPM is copied as saved; it is not recomputed here.
                        dsr.WPM = practice.WPM

                        ds.SavedSentencePractice.AddSavedSentencePracticeRow(dsr)
                    Next
                Next

                ' With no matching profile, the grid keeps its previous binding.
                If Not IsNothing(ds) Then
                    dgSentenceSavedPractices.DataSource = ds.SavedSentencePractice

                    ' Styles are looked up by table name, so the six-column style is added only on
                    ' the first load.
                    Call FormatSentenceSavedPracticesGrid(ds.SavedSentencePractice.TableName)
                    ' The graph is drawn from the same display table the grid shows.
                    WriteSentenceGraphData(picSentenceGraph, 196, 181, Pens.Gray, Pens.Red, ds.SavedSentencePractice)

                    dgSentenceSavedPractices.CaptionText = "Saved Practices - (" & ds.SavedSentencePractice.Rows.Count & " practices have been saved)"
                    ' Marks the first row. SelectSentencePractice works from CurrentRowIndex.
                    dgSentenceSavedPractices.Select(0)
                    ' Shows the totals for the current row and loads its first sentence.
                    SelectSentencePractice()
                End If
            End If
        Catch ex As Exception
            ' The tab-change handler reports the error.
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
        ' Local counters start at zero on every call, so totals never carry over from an earlier
        ' practice.
        Dim intNumberCorrect As Long
        Dim intNumberIncorrect As Long

        Try
            ' The entries are first copied into a CharacterResults collection, then walked by
            ' index in a second pass.
            Dim results As CharacterTutorResults.CharacterResults
            Dim result As CharacterTutorResults.CharacterResult
            ' Index into results. The loop below runs from 0 to Count - 1, so an empty list runs
            ' zero times.
            Dim c As Long

            Dim r As SavedResults.CharacterEntriesRow
            results = New CharacterTutorResults.CharacterResults

            ' Each entry is cast to SavedResults.CharacterEntriesRow, so callers must pass rows
            ' from that table; any other row type fails at run time.
            For Each r In pCharacterEntries
                ' One result object per entry keeps each entry's entered and expected text
                ' together.
                result = New CharacterTutorResults.CharacterResult
                result.EnteredCharacter = r.EnteredChar
                result.ExpectedCharacter = r.ExpectedChar
                results.Add(result)
            Next

            Dim objResults As CharacterResults
            Dim row As CharacterResults.CharacterResultsRow

            ' A new dataset on each call, so the grid never shows rows from the practice selected
            ' before.
            objResults = New CharacterResults

            ' A fresh instance on every call keeps counts from a previously shown practice out of
            ' these totals.
            mobjCharPercentages = New CharacterPercentages

            ' Each entry becomes one grid row and one tally in mobjCharPercentages, in the saved
            ' entry order.
            For c = 0 To results.Count - 1
                row = objResults.CharacterResults.NewCharacterResultsRow()
                row.EnteredCharacter = results(c).EnteredCharacter
                row.ExpectedCharacter = results(c).ExpectedCharacter
                ' An entry counts as correct only when the entered text equals the expected text.
                If results(c).EnteredCharacter = results(c).ExpectedCharacter Then
                    row.Result = True

                    ' For example, typing J when J was expected adds one to both J_Count and
                    ' J_Correct.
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

                ' Every entry is added, right or wrong; the Result column tells them apart.
                objResults.CharacterResults.AddCharacterResultsRow(row)
            Next
            ' Only HomeRow and Random update the display. Any other lesson type is counted and
            ' then dropped.
            Select Case pLessonType
                ' Home-row results go to ucKeyStatisticDisplay, the home-row labels and
                ' dgCharacterResults.
                Case LessonType.HomeRow
                    ' The display receives the tallies built in the loop above.
                    ucKeyStatisticDisplay.Character_Percentages = mobjCharPercentages

                    ' The Long counts become label text by implicit conversion.
                    lblCorrect.Text = intNumberCorrect
                    lblIncorrect.Text = intNumberIncorrect
                    ' The total is correct plus incorrect, which equals the number of entries
                    ' passed in.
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

                    ' FormatGrid binds the table to dgCharacterResults and adds its style the
                    ' first time.
                    Call Me.FormatGrid(objResults)
                ' Random-key results go to the _Random labels, the random statistics control and
                ' dgCharacterResults_Random.
                Case LessonType.Random
                    ' The same tally object, handed to the random-key display instead.
                    ucRandomKeyStatisticDisplay.Character_Percentages = mobjCharPercentages

                    lblCorrect_Random.Text = intNumberCorrect
                    lblIncorrect_Random.Text = intNumberIncorrect
                    lblTotal_Random.Text = (intNumberCorrect + intNumberIncorrect)
                    ' As above, the percentages are skipped when there are no entries.
                    If (intNumberCorrect + intNumberIncorrect) > 0 Then
                        lblPercentageIncorrect_Random.Text = Format(intNumberIncorrect / (intNumberCorrect + intNumberIncorrect), "##0.00%")
                        ' For example, 36 correct and 4 incorrect show "10.00%" incorrect and
                        ' "90.00%" correct.
                        lblPercentageCorrect_Random.Text = Format(intNumberCorrect / (intNumberCorrect + intNumberIncorrect), "##0.00%")
                    End If

                    objResults.AcceptChanges()

                    dtResults = New DataTable("CharacterResults")
                    dvResults = New System.Data.DataView(dtResults)

                    ' Binds the table to the random-key character grid.
                    Call Me.FormatGrid_Random(objResults)

            End Select

        Catch ex As Exception
            ' Errors here are shown and not passed on, so LoadKeyResults carries on to its own
            ' percentage lines.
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
        ' Starts False and becomes True only if the grid already has a style with the same
        ' MappingName.
        Dim blnTableExists As Boolean
        ' ts serves first as the loop variable and then, if needed, as the new style.
        Dim ts As DataGridTableStyle
        Try
            'Format the DataGrid Table Style
            'first, check to see if this has been done
            'if it has not been done, then do it.
            'with the DataGrid, the datagrid resets itself every time the datasource is changed.
            'if the table style has been made previously, then you can just change the datasource and all is smooth.
            'if this code is run every time the dataSource changes, then it create a new "MappingName" every time.
            'it throws an error by default if it tries to make a new style with an existing mappingname.
            'first find out if the dgSavedPractices.TableStyles already has a DataGridTableStyle with a MappingName of MappingTableName
            For Each ts In dgSavedPractices.TableStyles
                ' A match means the style was added on an earlier load of this tab, so nothing
                ' more is done.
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
                ' ReadOnly on the style stops cell edits, so saved practices cannot be changed
                ' from the grid.
                ts.ReadOnly = True

                ' Column 0 is the formatted practice time. The five widths add to 184 + 100 + 115
                ' + 67 + 85 = 551 pixels, inside the grid's designer width of 612.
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
                ' The key count and accuracy columns are centred; the text columns are
                ' left-aligned.
                ts.GridColumnStyles(3).Alignment = HorizontalAlignment.Center

                ts.GridColumnStyles(4).HeaderText = "Accuracy"
                ts.GridColumnStyles(4).Width = 85
                ts.GridColumnStyles(4).Alignment = HorizontalAlignment.Center

            End If


        Catch ex As Exception
            ' Any failure goes back to the loader that called this.
            Throw ex
        Finally
            ' Finally runs on every path, so Dispose is called on whatever ts last held: the new
            ' style, or the last style the loop visited.
            If Not IsNothing(ts) Then
                ts.Dispose()
            End If
        End Try
    End Sub

    Private Sub FormatRandomSavedPracticesGrid(ByVal MappingTableName As String)
        ' Same lookup-then-create steps as FormatSavedPracticesGrid, applied to
        ' dgRandomSavedPractices.
        Dim blnTableExists As Boolean
        Dim ts As DataGridTableStyle
        Try
            'Format the DataGrid Table Style
            'first, check to see if this has been done
            'if it has not been done, then do it.
            'with the DataGrid, the datagrid resets itself every time the datasource is changed.
            'if the table style has been made previously, then you can just change the datasource and all is smooth.
            'if this code is run every time the dataSource changes, then it create a new "MappingName" every time.
            'it throws an error by default if it tries to make a new style with an existing mappingname.
            'first find out if the dgRandomSavedPractices.TableStyles already has a DataGridTableStyle with a MappingName of MappingTableName
            For Each ts In dgRandomSavedPractices.TableStyles
                ' A style from an earlier load of this tab means the grid is already formatted.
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
                ' The grid is bound before this call, so adding the style fills GridColumnStyles
                ' from the display table.
                dgRandomSavedPractices.TableStyles.Add(ts)

                'now add the style info
                ts.SelectionBackColor = Color.Yellow
                ts.SelectionForeColor = Color.Black
                ts.AlternatingBackColor = Color.LightYellow
                ts.ReadOnly = True

                ' Same five columns and widths as the home-row grid, since both grids show
                ' SavedPracticeDisplay rows.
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
            ' This disposal is inside Try, so it is skipped when an earlier step throws.
            If Not IsNothing(ts) Then
                ts.Dispose()
            End If

        Catch ex As Exception
            ' Passed back to Load_RandomSavedPractices.
            Throw ex
        End Try
    End Sub

    Private Sub FormatSentenceSavedPracticesGrid(ByVal MappingTableName As String)
        ' Same lookup-then-create pattern, for the sentence list.
        Dim blnTableExists As Boolean
        Dim ts As DataGridTableStyle
        Try
            'Format the DataGrid Table Style
            'first, check to see if this has been done
            'if it has not been done, then do it.
            'with the DataGrid, the datagrid resets itself every time the datasource is changed.
            'if the table style has been made previously, then you can just change the datasource and all is smooth.
            'if this code is run every time the dataSource changes, then it create a new "MappingName" every time.
            'it throws an error by default if it tries to make a new style with an existing mappingname.
            'first find out if the dgSentenceSavedPractices.TableStyles already has a DataGridTableStyle with a MappingName of MappingTableName
            For Each ts In dgSentenceSavedPractices.TableStyles
                ' An existing style with this table name means the sentence grid was formatted on
                ' an earlier visit.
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
                ' Must follow binding so that the six column styles exist to be indexed.
                dgSentenceSavedPractices.TableStyles.Add(ts)

                'now add the style info
                ts.SelectionBackColor = Color.Yellow
                ts.SelectionForeColor = Color.Black
                ts.AlternatingBackColor = Color.LightYellow
                ts.ReadOnly = True

                ' The widths add to 174 + 104 + 79 + 88 + 65 + 45 = 555 pixels across the six
                ' columns.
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

                ' Column 5 is WPM. The paragraph grid, built the same way, is read at index 5 for
                ' its WPM.
                ts.GridColumnStyles(5).HeaderText = "WPM"
                ts.GridColumnStyles(5).Width = 45
                ts.GridColumnStyles(5).Alignment = HorizontalAlignment.Center

            End If
            If Not IsNothing(ts) Then
                ts.Dispose()
            End If

        Catch ex As Exception
            ' Passed back to Load_SentenceSavedPractices.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' This has the same column layout as the sentence grid. Both expect six columns in the order
    ''' the headers name.
    ''' </summary>
    Private Sub FormatParagraphSavedPracticesGrid(ByVal MappingTableName As String)
        ' Starts False and is set when the paragraph grid already has a style for this table.
        Dim blnTableExists As Boolean
        Dim ts As DataGridTableStyle
        Try
            'Format the DataGrid Table Style
            'first, check to see if this has been done
            'if it has not been done, then do it.
            'with the DataGrid, the datagrid resets itself every time the datasource is changed.
            'if the table style has been made previously, then you can just change the datasource and all is smooth.
            'if this code is run every time the dataSource changes, then it create a new "MappingName" every time.
            'it throws an error by default if it tries to make a new style with an existing mappingname.
            'first find out if the dgSavedParagraphs.TableStyles already has a DataGridTableStyle with a MappingName of MappingTableName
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
                ' Load_ParagraphSavedPractices binds the grid before calling, so this Add fills
                ' the column styles.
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

                ' SelectParagraphPractice reads WPM at index 5, so the column order here and there
                ' must agree.
                ts.GridColumnStyles(5).HeaderText = "WPM"
                ts.GridColumnStyles(5).Width = 45
                ts.GridColumnStyles(5).Alignment = HorizontalAlignment.Center

            End If
            If Not IsNothing(ts) Then
                ts.Dispose()
            End If

        Catch ex As Exception
            ' Passed back to Load_ParagraphSavedPractices.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Binds one practice's keystroke rows to dgCharacterResults. On the first call it also adds a
    ''' style with the Entered Key, Expected Key and Result headers.
    ''' </summary>
    Private Sub FormatGrid(ByVal pCharacterResults As CharacterResults)
        ' False until a style mapped to the CharacterResults table name is found.
        Dim blnTableExists As Boolean
        Dim ts As DataGridTableStyle
        Try
            ' The grid is bound here, before the table style is added below, so the style gets its
            ' three column styles from the CharacterResults table before they are indexed.
            dgCharacterResults.DataSource = pCharacterResults.CharacterResults

            'Format the DataGrid Table Style
            'first, check to see if this has been done
            'if it has not been done, then do it.
            'with the DataGrid, the datagrid resets itself every time the datasource is changed.
            'if the table style has been made previously, then you can just change the datasource and all is smooth.
            'if this code is run every time the dataSource changes, then it create a new "MappingName" every time.
            'it throws an error by default if it tries to make a new style with an existing mappingname.
            'first find out if the dgCharacterResults.TableStyles already has a DataGridTableStyle with a MappingName of pCharacterResults.CharacterResults.TableName
            For Each ts In dgCharacterResults.TableStyles
                ' Each call passes a new CharacterResults dataset, but the table name stays the
                ' same, so the style made on the first call matches later ones.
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
                ' Adding the style after binding lets the grid build its three column styles from
                ' the bound table.
                dgCharacterResults.TableStyles.Add(ts)

                'now add the style info
                ts.SelectionBackColor = Color.Yellow
                ts.SelectionForeColor = Color.Black
                ts.AlternatingBackColor = Color.LightYellow
                ' Read-only, so the keystroke list cannot be edited.
                ts.ReadOnly = True

                ' The widths add to 73 + 76 + 41 = 190 pixels in a grid 250 wide.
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
            ' Sent back to GenerateResultsList, whose Catch shows it.
            Throw ex
        End Try
    End Sub

#End Region


#Region " Class Level Declarations "

#End Region

#Region " Private Helper Classes "

    ''' <summary>
    ''' Binds the random-lesson results grid to the CharacterResults table. It adds a table style
    ''' keyed on that table's name only if the grid has none yet, so later calls rebind the data but
    ''' keep the first style.
    ''' </summary>
    Private Sub FormatGrid_Random(ByVal pCharacterResults As CharacterResults)

        ' False until a style mapped to this table name turns up in the loop below.
        Dim blnExists As Boolean
        ' Used as the loop variable and then as the new style, like ts in FormatGrid.
        Dim objTheGridStyle As DataGridTableStyle

        Try
            ' The data source is set before the style is added. When a style whose MappingName
            ' matches the bound table is added, the DataGrid builds its column styles from the
            ' table's columns. The GridColumnStyles(0) to (2) lookups below depend on that having
            ' happened.
            Me.dgCharacterResults_Random.DataSource = pCharacterResults.CharacterResults

            ' The TableStyles collection rejects a second style with the same MappingName, so an
            ' existing one is looked for first.
            For Each objTheGridStyle In Me.dgCharacterResults_Random.TableStyles
                ' Matched on the table name, which is the same for every CharacterResults dataset
                ' passed in.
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

                ' -- Record in mblnGridStyleSet that the style is set.
                mblnGridStyleSet = True

            End If


        Catch ex As Exception
            ' Any failure goes back to the caller instead of being handled here.
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Adds one keystroke to the tally for the expected key and, when Correct is True, one hit. For
    ''' example, a key typed 8 times with 6 hits ends with A_Count = 8 and A_Correct = 6.
    ''' </summary>
    Private Sub UpdateCharacterPercentages(ByVal ExpectedChar As String, ByVal Correct As Boolean)


        ' GenerateResultsList calls this once per keystroke with the expected key, so the counts
        ' describe target keys.
        Try

            ' Matching ignores letter case, so an expected "a" counts toward A. There is no Case
            ' Else: a value not listed here, or spelled differently, changes no count. A Nothing
            ' value fails on ToUpper and the error goes to the caller.
            Select Case ExpectedChar.ToUpper

                ' Each case raises the key's _Count by one, and its _Correct by one only for a
                ' hit. Within one mobjCharPercentages instance, _Correct therefore never exceeds
                ' _Count.
                Case "A"

                    mobjCharPercentages.A_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.A_Correct += 1
                    End If

                ' "=" and "-" are tallied under Equal and Dash.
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

                ' Digits are tallied under their spelled-out names; for example, "7" goes to
                ' Seven.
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

                ' "!" is tallied under One. No case lists "1", so a plain 1 changes no count.
                Case "!"

                    mobjCharPercentages.One_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.One_Correct += 1
                    End If

                ' The backquote is tallied under LeftApostrophe. The plain single quote has its
                ' own case further down.
                Case "`"

                    mobjCharPercentages.LeftApostrophe_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.LeftApostrophe_Correct += 1
                    End If

                ' Named keys are matched by the name TranslateKeyToCharacter gives them.
                Case "SPACE BAR"

                    mobjCharPercentages.Space_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Space_Correct += 1
                    End If

                ' The input is upper-cased first, so "Alt" or "alt" also match here. The same
                ' holds for every named key.
                Case "ALT"

                    mobjCharPercentages.Alt_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Alt_Correct += 1
                    End If

                ' The name must be CONTROL in full; a shorter form such as CTRL is not listed.
                Case "CONTROL"

                    mobjCharPercentages.Control_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Control_Correct += 1
                    End If


                ' Bottom-row punctuation: slash, period and comma each have their own counters.
                Case "/"

                    mobjCharPercentages.ForwardSlash_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.ForwardSlash_Correct += 1
                    End If


                Case "."

                    mobjCharPercentages.Period_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Period_Correct += 1
                    End If


                Case ","

                    mobjCharPercentages.Comma_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Comma_Correct += 1
                    End If

                ' ToUpper has already run, so m and M both count toward M_Count.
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

                ' SHIFT is tallied as a key of its own, separate from the letter it goes with.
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

                ' Brackets are tallied under LeftBracket and RightBracket.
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

                ' TAB is matched by name, not by a tab character, so a literal tab character
                ' changes no count.
                Case "TAB"

                    mobjCharPercentages.Tab_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Tab_Correct += 1
                    End If


                ' The home-row keys G, H, S, D, F, J, K, L, semicolon and apostrophe each have
                ' their own pair of counters from here on.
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


                ' ";" is tallied under Semi.
                Case ";"

                    mobjCharPercentages.Semi_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Semi_Correct += 1
                    End If

                ' Inside double quotes the single quote is plain text, not the start of a Visual
                ' Basic comment, so this case matches one apostrophe.
                Case "'"

                    mobjCharPercentages.Apostrophe_Count += 1

                    If Correct = True Then
                        mobjCharPercentages.Apostrophe_Correct += 1
                    End If

                ' ENTER, like the other named keys, is matched by its full name.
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
            ' Rethrown to GenerateResultsList. Its Catch shows the message, and that practice's
            ' counting and display stop there.
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Shows the selected home-row session from dgSavedPractices in the labels and loads its key
    ''' results. The grid's columns are read by position: 1 focus, 2 total time, 3 total keystrokes; the
    ''' correct and incorrect counts come from the practice's key entries (LoadKeyResults).
    ''' </summary>
    Private Sub SelectPractice()

        ' Typed view of the grid's data source. It stays Nothing if the grid is unbound.
        Dim dtSavedPractice As SavedPracticeDisplay.SavedPracticeDataTable

        Try

            ' The wait cursor covers the cell reads and the key-result lookup below.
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
                    dgSavedPractices.CurrentRowIndex < dtSavedPractice.Rows.Count Then

                    ' CStr fails on a DBNull cell. The error is reported in the message box, and
                    ' any labels already filled keep their new text.
                    Me.lblTotalTime.Text = CStr(dgSavedPractices(dgSavedPractices.CurrentRowIndex, 2))
                    ' This writes the Focus label in the random-key panel; the home-row panel has
                    ' no focus label of its own.
                    Me.lblFocus.Text = CStr(dgSavedPractices(dgSavedPractices.CurrentRowIndex, 1))
                    ' Column 3 is TotalKeys, the key count stored with the practice.
                    Me.lblTotal.Text = CStr(dgSavedPractices(dgSavedPractices.CurrentRowIndex, 3))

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

        ' Stays Nothing when dgRandomSavedPractices has no data source.
        Dim dtSavedPractice As SavedPracticeDisplay.SavedPracticeDataTable

        Try

            ' Shown while the labels and key results load.
            Me.Cursor = Cursors.WaitCursor

            ' The cast expects the SavedPractice table that the random-key loader binds.
            dtSavedPractice = CType(dgRandomSavedPractices.DataSource, SavedPracticeDisplay.SavedPracticeDataTable)

            ' -- Make sure that there is at least one row in the grid's datatable. 
            ' -- Also, verify that the row index is within the min/max bounds of 
            ' -- the datatable's rowcount. 
            If Not IsNothing(dtSavedPractice) Then

                ' Same bounds rule as in SelectPractice: skip an empty table or a row index past
                ' its last row.
                If dtSavedPractice.Rows.Count > 0 _
                    AndAlso _
                    dgRandomSavedPractices.CurrentRowIndex < dtSavedPractice.Rows.Count Then

                    ' Column 2 is the total-time text copied from the saved practice.
                    Me.lblTotalTime_Random.Text = CStr(dgRandomSavedPractices(dgRandomSavedPractices.CurrentRowIndex, 2))
                    ' Focus is written to lblFocus, the same label SelectPractice fills, so it
                    ' shows whichever session was picked last.
                    Me.lblFocus.Text = CStr(dgRandomSavedPractices(dgRandomSavedPractices.CurrentRowIndex, 1))
                    ' Column 3 is the total key count. The correct and incorrect counts come from
                    ' LoadKeyResults below.
                    Me.lblTotal_Random.Text = CStr(dgRandomSavedPractices(dgRandomSavedPractices.CurrentRowIndex, 3))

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


#Region " Private Methods "

    ''' <summary>
    ''' Shows the totals for the selected saved sentence practice and loads its first sentence into
    ''' the boxes.
    ''' </summary>
    Private Sub SelectSentencePractice()
        ' Typed view of the sentence grid's data source. It is Nothing before the sentence list is
        ' first bound.
        Dim dtSavedPractices As SavedSentencePracticeDisplay.SavedSentencePracticeDataTable

        Try

            ' Shown while the totals and the first sentence load.
            Me.Cursor = Cursors.WaitCursor

            dtSavedPractices = CType(dgSentenceSavedPractices.DataSource, SavedSentencePracticeDisplay.SavedSentencePracticeDataTable)

            ' A missing data source means no sentence list has been loaded, so both sentence boxes
            ' are disabled.
            If Not IsNothing(dtSavedPractices) Then

                ' A bound list re-enables the sentence boxes that an unbound list disables.
                rtfEntered.Enabled = True
                rtfExpected.Enabled = True

                ' An empty list leaves the labels and boxes as they were.
                If dtSavedPractices.Rows.Count > 0 Then

                    ' The current row index is checked against the row count before the row is
                    ' read, so an index left over from an earlier binding is not used.
                    If dgSentenceSavedPractices.CurrentRowIndex < dtSavedPractices.Rows.Count Then

                        ' Column 0 is the practice-time text. It is shown here and is also used
                        ' below to find the session.
                        lblSentencePracticeTime.Text = dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 0)

                        lblTotalTime_Sentence.Text = dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 1)
                        ' Columns 2 and 3 are the correct and incorrect word counts.
                        lblCorrectWords.Text = dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 2)
                        lblIncorrectWords.Text = dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 3)
                        ' Correct words over all words. For example, 12 correct and 3 incorrect
                        ' give 12 / 15, shown as "80.00%", and the incorrect label shows "20.00%".
                        lblCorrectWordPercent.Text = Format(dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 2) / (dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 2) + dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 3)), "##0.00%")
                        lblIncorrectWordPercent.Text = Format(dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 3) / (dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 2) + dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 3)), "##0.00%")

                        ' The first sentence of the selected session is loaded. Column 0 holds the
                        ' practice time text that LoadSentence matches on.
                        Call LoadSentence(dgSentenceSavedPractices.Item(dgSentenceSavedPractices.CurrentRowIndex, 0), 1)

                        ' Keeps the selected row highlighted after the update.
                        dgSentenceSavedPractices.Select(dgSentenceSavedPractices.CurrentRowIndex)

                    End If

                End If

            Else
                ' With no list bound, the sentence boxes are disabled.
                rtfEntered.Enabled = False
                rtfExpected.Enabled = False

            End If

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            ' Errors are shown and not passed on, so the tab-change handler carries on to its next
            ' step.
            MsgBox(ex.ToString)

        Finally
            If Not IsNothing(dtSavedPractices) Then
                dtSavedPractices.Dispose()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Finds the current user's session whose time text equals PracticeTime. Shows sentence number
    ''' SentenceNumber of that session and fills the word summary for all its sentences.
    ''' </summary>
    Private Sub LoadSentence(ByVal PracticeTime As String, ByVal SentenceNumber As Integer)
        Dim drProfile_Results() As DataRow
        Dim prRow As SaveResults_Sentence.PracticeRow
        Dim drPractice_Results() As DataRow
        Dim prfRow As SaveResults_Sentence.ProfileRow
        Dim dsSavedResults_Sentance As SaveResults_Sentence
        Dim sRow As SaveResults_Sentence.SentencesRow
        Dim drSentence_Results() As DataRow
        Dim objSentences As Sentences
        Dim wRow As SaveResults_Sentence.WordsRow
        Dim drWord_Results() As DataRow
        Dim objWordSummary As WordSummary
        Dim wsRow As WordSummary.WordSummaryRow
        ' Word counts start at zero on each call and grow across all sentences of the session.
        Dim CorrectWords As Integer
        Dim IncorrectWords As Integer
        ' Counter that SentenceNumber is compared with. It is declared once per call and is not
        ' reset between matching practices.
        Dim iLine As Integer

        Try

            ' This Sentences object supplies the saved dataset, then MarkSentence and the WPM
            ' value read below.
            objSentences = New Sentences

            ' The saved sentence results are read afresh on every call.
            dsSavedResults_Sentance = objSentences.Load_SavedProfileSentences

            ' When nothing is returned, the boxes, labels and word grid keep their old content.
            If Not IsNothing(dsSavedResults_Sentance) Then

                ' Apostrophes are doubled because the name goes inside a quoted DataTable.Select
                ' filter. A name like O'Neil would otherwise end the literal early and break the
                ' expression.
                drProfile_Results = dsSavedResults_Sentance.Profile.Select("ProfileName='" & Replace(CType(Me.MdiParent, frmMain).UserName, "'", "''") & "'")                            'Get the result information for this user profile

                ' Normally one profile row matches, but each one is searched.
                For Each prfRow In drProfile_Results

                    ' The session's practice rows are children of the profile through the
                    ' Profile_Practice relation.
                    drPractice_Results = prfRow.GetChildRows("Profile_Practice")

                    ' Every practice is checked; the loop does not stop once a match is found.
                    For Each prRow In drPractice_Results

                        ' PracticeTime is compared as text, so a session only matches when
                        ' PracticeTime was written with this exact format, including the two
                        ' spaces before the hour and the seconds.
                        If Format(prRow.PracticeDateTime, "MMMM d, yyyy  hh:mm:ss tt") = PracticeTime Then
                            'OK, if equal, this is the practice session that we want.

                            drSentence_Results = prRow.GetChildRows("Practice_Sentences")

                            ' One word summary is built for the matched session, and all of its
                            ' sentences add rows to it.
                            objWordSummary = New WordSummary

                            ' Sentences are read in child-row order through the Practice_Sentences
                            ' relation.
                            For Each sRow In drSentence_Results

                                ' Sentences are counted from 1 in child-row order, so
                                ' SentenceNumber 1 is the first sentence saved for the session.
                                iLine += 1

                                'Color up the entered sentence depending on if it is correct or not, and add it to the sentence rich text box (rtfEntered)
                                If SentenceNumber = iLine Then
                                    ' Plain text goes in first; the content of rtfEntered is then
                                    ' replaced by the marked version below.
                                    rtfExpected.Text = sRow.ExpectedSentence
                                    rtfEntered.Text = sRow.EnteredSentence

                                    ' Setting Rtf replaces the plain Text set just above with the
                                    ' marked-up version of the entered sentence.
                                    rtfEntered.Rtf = objSentences.MarkSentence(sRow.EnteredSentence, sRow.ExpectedSentence, rtfEntered.Font, sRow.TotalSeconds, False)

                                    ' WPM is read from the same Sentences object right after
                                    ' MarkSentence and is shown with a " WPM" suffix.
                                    lblWPM.Text = objSentences.WPM.ToString & " WPM"

                                    ' A WPM of zero or less empties the bar.
                                    If objSentences.WPM > 0 Then
                                        ' The bar's full width stands for 125 WPM. With the
                                        ' designer's back width of 152, 80 WPM gives 80 / 125 *
                                        ' 152 = 97.28, which becomes 97 when stored in Width.
                                        If objSentences.WPM <= 125 Then
                                            ' The fill is a share of a 125 WPM full scale. With 50
                                            ' WPM and a back bar 250 wide, the width is 50 / 125 *
                                            ' 250 = 100.
                                            lblWPM_TopProgress.Width = ((objSentences.WPM / 125) * lblWPM_BackProgress.Width)
                                        Else
                                            lblWPM_TopProgress.Width = lblWPM_BackProgress.Width                           'Display is limited to the maximum size
                                        End If
                                    Else
                                        lblWPM_TopProgress.Width = 0
                                    End If

                                    ' A target of zero or less means no target is set, so the
                                    ' achieved badge stays hidden.
                                    If gintTargetWPM > 0 Then
                                        ' The test is >=, so a WPM equal to the target, such as 40
                                        ' against 40, shows the badge.
                                        If objSentences.WPM >= gintTargetWPM Then
                                            picAchievedWPM_Sentence.Visible = True
                                        Else
                                            picAchievedWPM_Sentence.Visible = False
                                        End If
                                    Else
                                        picAchievedWPM_Sentence.Visible = False
                                    End If

                                    'Show the target WPM
                                    If gintTargetWPM > 0 Then
                                        ' The marker is shown for any positive target, whether or
                                        ' not it was reached.
                                        picTargetWPM.Visible = True
                                        ' This centres the target marker on the target's spot on a
                                        ' 0 to 125 WPM scale. With the bar at Left 10 and Width
                                        ' 250, a target of 50 and a marker 16 wide, Left = 10 +
                                        ' 100 - 8 = 102.
                                        picTargetWPM.Left = lblWPM_BackProgress.Left + ((gintTargetWPM / 125) * lblWPM_BackProgress.Width) - (picTargetWPM.Width / 2)
                                    Else
                                        picTargetWPM.Visible = False
                                    End If

                                    ' Repaints now so the WPM bar and markers show before the rest
                                    ' of the sentence loads.
                                    Me.Refresh()

                                    ' SentenceTime is shown as saved.
                                    lblSentenceTime.Text = sRow.SentenceTime

                                End If

                                ' Words are gathered from every sentence of the session, not just
                                ' the one shown. The word grid and the word totals therefore cover
                                ' the whole practice.
                                drWord_Results = sRow.GetChildRows("Sentences_Words")

                                ' Word rows hang off each sentence through the Sentences_Words
                                ' relation.
                                For Each wRow In drWord_Results

                                    ' Each word becomes one word-summary row holding the expected
                                    ' word and whether it was typed right.
                                    wsRow = objWordSummary.WordSummaryTable.NewWordSummaryRow
                                    wsRow.Word = wRow.ExpectedWord
                                    wsRow.Result = wRow.Correct
                                    objWordSummary.WordSummaryTable.AddWordSummaryRow(wsRow)

                                    ' The correct and incorrect counts always add up to the number
                                    ' of word rows read so far.
                                    If wRow.Correct = True Then
                                        CorrectWords += 1
                                    Else
                                        IncorrectWords += 1
                                    End If

                                Next

                                ' The grid is bound again after each sentence. The last binding
                                ' holds the word rows of all sentences read so far.
                                dgWordSummary.DataSource = objWordSummary.WordSummaryTable
                                ' The shared Common helper formats the word grid after each
                                ' rebinding.
                                Call Common.FormatWordSummaryGrid(dgWordSummary, objWordSummary.WordSummaryTable.TableName, False)

                                ' Totals so far are written after every sentence, so the pass for
                                ' the last sentence leaves the session totals.
                                lblSentenceCorrectWords.Text = CorrectWords
                                lblSentenceIncorrectWords.Text = IncorrectWords
                                ' CorrectWords and IncorrectWords are Integers, but "/" gives a
                                ' Double. With no words at all this is 0 / 0, which gives NaN
                                ' instead of an exception.
                                lblSentenceCorrectWordPercent.Text = Format(CorrectWords / (CorrectWords + IncorrectWords), "##0.00%")
                                ' For example, 27 correct and 3 incorrect words show "90.00%"
                                ' correct and "10.00%" incorrect.
                                lblSentenceIncorrectWordPercent.Text = Format(IncorrectWords / (CorrectWords + IncorrectWords), "##0.00%")

                            Next

                        End If

                    Next

                Next

            End If

            objSentences = Nothing

        Catch Ex As Exception
            ' Rethrown to SelectSentencePractice, which shows it.
            Throw Ex
        Finally
            ' The dataset from Load_SavedProfileSentences is disposed here even when loading fails
            ' part way.
            If Not IsNothing(dsSavedResults_Sentance) Then
                dsSavedResults_Sentance.Dispose()
            End If
            If Not IsNothing(objWordSummary) Then
                objWordSummary.Dispose()
            End If
        End Try

    End Sub

#End Region

#Region " Public Methods "

    ''' <summary>
    ''' Finds the current user's key practice saved at PracticeDateTime and fills the result list
    ''' and percentage labels for it.
    ''' </summary>
    Private Sub LoadKeyResults(ByVal PracticeDateTime As String, ByVal pType As LessonType)
        Dim drPractice_Results() As DataRow
        Dim prRow As SavedResults.PracticeRow
        Dim drProfile_Results() As DataRow
        Dim prfRow As SavedResults.ProfileRow

        Try

            ' mobjSavedResults comes from whichever key-lesson loader ran last. If neither has
            ' run, it is Nothing and this line throws.
            drProfile_Results = mobjSavedResults.Profile.Select("ProfileName='" & Replace(CType(Me.MdiParent, frmMain).UserName, "'", "''") & "'")             'Get the result information for this user profile

            ' Each matching profile is searched.
            For Each prfRow In drProfile_Results

                ' Practices of every key-lesson type are walked; the date alone picks the one
                ' wanted.
                drPractice_Results = prfRow.GetChildRows("Profile_Practice")

                For Each prRow In drPractice_Results
                    ' CDate parses the text and the comparison is on the full DateTime, so the
                    ' text has to carry the stored time to the second. Text that CDate cannot
                    ' parse throws, and the caller shows the message.
                    If prRow.PracticeDateTime = CDate(PracticeDateTime) Then
                        'OK, if equal, this is the practice session that we want.
                        Call GenerateResultsList(prRow.GetChildRows("Practice_CharacterEntries"), pType)

                        ' The counts are divided as Doubles, so a TotalKeys of zero gives NaN or
                        ' Infinity in the label instead of throwing.
                        lblPercentageCorrect.Text = Format(CType(prRow.CorrectCount, Double) / CType(prRow.TotalKeys, Double), "##0.00%")
                        ' These are the home-row percentage labels, and they are set for every
                        ' pType. For a home-row practice they replace the values
                        ' GenerateResultsList computed from the entries with ones from the stored
                        ' counts; for example, 45 correct of 50 shows "90.00%".
                        lblPercentageIncorrect.Text = Format(CType(prRow.IncorrectCount, Double) / CType(prRow.TotalKeys, Double), "##0.00%")

                    End If
                Next

            Next

        Catch Ex As Exception
            ' Sent back to SelectPractice or SelectRandomPractice, which show it.
            Throw Ex
        End Try

    End Sub
#End Region

#Region " Event Procedures "

    ''' <summary>
    ''' Click and MouseUp both call SelectPractice, so one click can run it twice. It must give the
    ''' same result when repeated.
    ''' </summary>
    Private Sub dgSavedPractices_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSavedPractices.Click

        Try
            ' SelectPractice catches its own errors, so this Catch sees only what escapes it.
            Call SelectPractice()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub dgSavedPractices_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgSavedPractices.MouseUp

        Try
            Call SelectPractice()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the list for the tab just chosen. It shows the loading label and bar, hides every
    ''' tab's results, runs that tab's loader and selection, then shows the results again. Nothing
    ''' loads until mblnFinishedLoading is True.
    ''' </summary>
    Private Sub TabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged

        Try

            lblLoading.Visible = True           'Added 7/3/08
            ' The bar starts empty on every tab change.
            lblProgressBar_Top.Width = 0
            lblProgressBar_Back.Visible = True
            lblProgressBar_Top.Visible = True
            ' Refresh paints the loading label and bar at once, before the work below starts.
            Me.Refresh()

            ' Nothing loads until the form has finished loading, so index changes fired while the
            ' form is being built only flash the progress bar.
            If mblnFinishedLoading = True Then          'If the form is finished loading

                ' Every tab's results are hidden first, so stale graphs and totals from another
                ' tab never show while a new list loads.
                picGraph.Visible = False                    'Hide all graphs and results from the user while loading
                lblHomeRowGraphTitle.Visible = False
                lblHomeRowTotals.Visible = False
                pnlHomeRow_Totals.Visible = False

                picRandomGraph.Visible = False
                lblRandomGraphTitle.Visible = False
                lblRandomTotals.Visible = False
                pnlRandom_Totals.Visible = False

                dgWordSummary.Visible = False
                lblSentenceTotals.Visible = False
                pnlSentence_Totals.Visible = False

                picParagraphGraph.Visible = False
                lblParagraphGraphTitle.Visible = False
                lblParagraphTotals.Visible = False
                pnlParagraph_Totals.Visible = False

                ' Indexes 0 to 3 are the home-row, random-key, sentence and paragraph pages, in
                ' the order they were added to TabControl.
                Select Case TabControl.SelectedIndex
                    Case 0              'Home row lesson
                        ' These were already hidden above, so hiding them again changes nothing.
                        picGraph.Visible = False                    'Hide all graphs and results from the user while loading
                        lblHomeRowGraphTitle.Visible = False
                        lblHomeRowTotals.Visible = False
                        pnlHomeRow_Totals.Visible = False
                        ' The bar moves to 25%, 50%, 75% and 100% around each step. Each Refresh
                        ' repaints it, because loading runs on the UI thread and would otherwise
                        ' block painting.
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.25                                             'Added 7/3/08
                        Me.Refresh()
                        ' There is no separate SelectPractice call here, because the loader
                        ' already selects the first row when it binds data.
                        Call Load_HomeRowSavedPractices()                                                                       'Load the list of saved results for the home row lesson
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.5                                              'Added 7/3/08
                        Me.Refresh()
                        picGraph.Visible = True
                        lblHomeRowGraphTitle.Visible = True
                        lblHomeRowTotals.Visible = True
                        pnlHomeRow_Totals.Visible = True
                        ' The home-row branch goes straight from half to full.
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width                                                    'Added 7/3/08
                        Me.Refresh()

                    Case 1              'Random key lesson
                        picRandomGraph.Visible = False
                        lblRandomGraphTitle.Visible = False
                        lblRandomTotals.Visible = False
                        pnlRandom_Totals.Visible = False
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.25                                             'Added 7/3/08
                        Me.Refresh()
                        ' Load_RandomSavedPractices already calls SelectRandomPractice after
                        ' binding, so on this path the row is selected twice.
                        Call Load_RandomSavedPractices()                                                                        'Load the list of saved results for the random key lesson
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.5                                              'Added 7/3/08
                        Me.Refresh()
                        ' The row details are filled only after the list is loaded, so they match
                        ' the grid's current row.
                        Call SelectRandomPractice()
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.75                                              'Added 7/3/08
                        Me.Refresh()
                        picRandomGraph.Visible = True
                        lblRandomGraphTitle.Visible = True
                        lblRandomTotals.Visible = True
                        pnlRandom_Totals.Visible = True
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width                                                    'Added 7/3/08
                        Me.Refresh()

                    Case 2              'Sentence
                        ' dgWordSummary is hidden too, since it still shows words from the
                        ' previous selection.
                        dgWordSummary.Visible = False
                        lblSentenceTotals.Visible = False
                        pnlSentence_Totals.Visible = False
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.25                                             'Added 7/3/08
                        Me.Refresh()
                        ' Reloads the sentence list, which itself selects the first row.
                        Call Load_SentenceSavedPractices()
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.5                                              'Added 7/3/08
                        Me.Refresh()
                        ' Selects again from the grid's current row, which reloads that row's
                        ' first sentence.
                        Call SelectSentencePractice()
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.75                                             'Added 7/3/08
                        Me.Refresh()
                        dgWordSummary.Visible = True
                        lblSentenceTotals.Visible = True
                        pnlSentence_Totals.Visible = True
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width                                                    'Added 7/3/08
                        Me.Refresh()

                    Case 3              'Paragraphs
                        picParagraphGraph.Visible = False
                        lblParagraphGraphTitle.Visible = False
                        lblParagraphTotals.Visible = False
                        pnlParagraph_Totals.Visible = False
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.25                                             'Added 7/3/08
                        Me.Refresh()
                        ' Load_ParagraphSavedPractices also ends with SelectParagraphPractice when
                        ' it binds data.
                        Call Load_ParagraphSavedPractices()
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.5                                              'Added 7/3/08
                        Me.Refresh()
                        Call SelectParagraphPractice()
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width * 0.75                                             'Added 7/3/08
                        Me.Refresh()
                        picParagraphGraph.Visible = True
                        lblParagraphGraphTitle.Visible = True
                        lblParagraphTotals.Visible = True
                        pnlParagraph_Totals.Visible = True
                        lblProgressBar_Top.Width = lblProgressBar_Back.Width                                                    'Added 7/3/08
                        Me.Refresh()

                End Select

            End If

            ' Reached after every tab change, whether the load ran or was skipped, unless an
            ' exception jumped to the Catch.
            lblLoading.Visible = False
            lblProgressBar_Back.Visible = False                                                                             'Added 7/3/08
            lblProgressBar_Top.Visible = False                                                                              'Added 7/3/08
            Me.Refresh()

        Catch ex As Exception
            lblLoading.Visible = False
            ' An error from any loader ends up here and is shown.
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Paired with the Click handler below. Both run SelectRandomPractice, so it has to be
    ''' repeatable.
    ''' </summary>
    Private Sub dgRandomSavedPractices_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgRandomSavedPractices.MouseUp

        Try

            ' SelectRandomPractice catches its own errors, so this Catch sees only what escapes
            ' it.
            SelectRandomPractice()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub dgRandomSavedPractices_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgRandomSavedPractices.Click

        Try
            Call SelectRandomPractice()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Enables each results tab only when the profile in mProfileName has a saved practice of that
    ''' kind.
    ''' </summary>
    Private Sub EnableTabs()
        Dim drPractice_Results() As DataRow
        Dim prRow As SavedResults_Paragraph.PracticeRow
        Dim drProfile_Results() As DataRow
        Dim prfRow As SavedResults_Paragraph.ProfileRow
        Dim dsSavedResults_Paragraph As SavedResults_Paragraph
        ' A local dataset, separate from mobjSavedResults; the key-lesson loaders read the file
        ' again for themselves.
        Dim dsSavedResults As SavedResults
        Dim pRow As SavedResults.PracticeRow
        Dim pfRow As SavedResults.ProfileRow
        Dim drTemp() As DataRow
        Dim dsSavedResults_Sentance As SaveResults_Sentence
        Dim sprRow As SaveResults_Sentence.PracticeRow
        Dim sprfRow As SaveResults_Sentence.ProfileRow

        Try

            ' All tabs start disabled. A tab is enabled only when a saved practice of its kind is
            ' found for this profile.
            TabControl.TabPages(0).Enabled = False              'Disable all of the tabs to start with
            TabControl.TabPages(1).Enabled = False
            TabControl.TabPages(2).Enabled = False
            TabControl.TabPages(3).Enabled = False

            'Now find out which tabs should be enabled
            If IO.File.Exists(Application.StartupPath & "\Results\TutorResults.xml") = True Then                   'Make sure that there is a saved results file

                dsSavedResults = New SavedResults
                ' The whole results file is read only to learn which lesson types exist for this
                ' profile.
                dsSavedResults.ReadXml(Application.StartupPath & "\Results\TutorResults.xml")

                ' Apostrophes are doubled as in the loaders.
                drTemp = dsSavedResults.Profile.Select("ProfileName='" & Replace(mProfileName, "'", "''") & "'")        'Get the result information for this user profile

                For Each pfRow In drTemp

                    drPractice_Results = pfRow.GetChildRows("Profile_Practice")

                    ' Every practice is checked, so one home-row practice and one random practice
                    ' anywhere in the list enable both tabs.
                    For Each pRow In drPractice_Results

                        ' These type strings must match the saved values exactly. Any other type
                        ' enables no tab.
                        If pRow.Type = CONST_HOMEROW_TYPE Then
                            TabControl.TabPages(0).Enabled = True
                        ElseIf pRow.Type = CONST_RANDOM_TYPE Then
                            ' Practices of any other type fall through both tests.
                            TabControl.TabPages(1).Enabled = True
                        End If

                    Next

                Next

            Else                                                                                    'If no results file, leave the tabs disabled
                ' The tabs were already disabled at the top, so these two lines change nothing.
                TabControl.TabPages(0).Enabled = False
                TabControl.TabPages(1).Enabled = False
            End If

            ' Each lesson kind is saved to its own XML file under the Results folder beside the
            ' program. Each file is checked and read on its own.
            If IO.File.Exists(Application.StartupPath & "\Results\TutorResults_Sentence.xml") = True Then

                ' Sentence results are a separate dataset type, read from their own file.
                dsSavedResults_Sentance = New SaveResults_Sentence
                dsSavedResults_Sentance.ReadXml(Application.StartupPath & "\Results\TutorResults_Sentence.xml")

                drTemp = dsSavedResults_Sentance.Profile.Select("ProfileName='" & Replace(mProfileName, "'", "''") & "'")        'Get the result information for this user profile

                For Each sprfRow In drTemp

                    drPractice_Results = sprfRow.GetChildRows("Profile_Practice")

                    ' Any one practice row is enough to enable the tab, so the loop stops after
                    ' the first.
                    For Each sprRow In drPractice_Results
                        ' Exit For leaves only this inner loop; any further matching profile rows
                        ' are still visited.
                        TabControl.TabPages(2).Enabled = True
                        Exit For
                    Next

                Next
                ' The WPM bar and target marker are shown whenever the sentence results file
                ' exists, even if this profile has no sentence practice in it.
                lblWPM_TopProgress.Visible = True
                picTargetWPM.Visible = True

            Else                'If there is no saved sentence practice for the currently logged in user then disable the selection tab
                ' Without the sentence file, the tab, its bar and its marker are all off.
                TabControl.TabPages(2).Enabled = False
                lblWPM_TopProgress.Visible = False
                picTargetWPM.Visible = False
            End If

            If IO.File.Exists(Application.StartupPath & "\Results\TutorResults_Paragraph.xml") = True Then

                ' Paragraph results use their own dataset type and file.
                dsSavedResults_Paragraph = New SavedResults_Paragraph
                dsSavedResults_Paragraph.ReadXml(Application.StartupPath & "\Results\TutorResults_Paragraph.xml")

                drProfile_Results = dsSavedResults_Paragraph.Profile.Select("ProfileName='" & Replace(mProfileName, "'", "''") & "'")         'Get the result information for this user profile

                For Each prfRow In drProfile_Results

                    drPractice_Results = prfRow.GetChildRows("Profile_Practice")

                    For Each prRow In drPractice_Results
                        ' As with sentences, one practice is enough to enable the tab.
                        TabControl.TabPages(3).Enabled = True
                        Exit For
                    Next

                Next
                ' Shown whenever the paragraph file exists, like the sentence bar above.
                lblWPMParagraph_TopProgress.Visible = True
                picTargetWPM_Paragraph.Visible = True

            Else                'If there is no saved paragraph practice for the currently logged in user then disable the selection tab
                TabControl.TabPages(3).Enabled = False
                lblWPMParagraph_TopProgress.Visible = False
                picTargetWPM_Paragraph.Visible = False
            End If

        Catch Ex As Exception
            ' Rethrown to the Load handler, which shows it and leaves mblnFinishedLoading False.
            Throw Ex
        End Try

    End Sub


    ''' <summary>
    ''' The form is removed through Common.RemoveForm before Dispose, while it is still intact.
    ''' </summary>
    Private Sub frmSavedPracticeResults_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try

            Call Common.RemoveForm(Me)
            Me.Dispose()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Click and MouseUp both call this, so a single click can load the same sentence twice.
    ''' </summary>
    Private Sub dgSentenceSavedPractices_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSentenceSavedPractices.Click
        ' There is no Try here; SelectSentencePractice catches and shows its own errors.
        SelectSentencePractice()
    End Sub

    Private Sub dgSentenceSavedPractices_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgSentenceSavedPractices.MouseUp
        SelectSentencePractice()
    End Sub

#End Region


#Region " Private Enumerations "
    ''' <summary>
    ''' Values start at 1, so 0 is not a member. GenerateResultsList handles only HomeRow and
    ''' Random; Sentence falls through its Select Case without updating any control.
    ''' </summary>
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
        Dim ds As TypingTutor.SavedParagraphPracticeDisplay
        Dim oPar As Paragraphs = Nothing
        Dim sr As SavedResults_Paragraph = Nothing
        Dim pr As SavedResults_Paragraph.PracticeRow
        Dim drChild() As DataRow
        Dim drUser() As DataRow
        Dim drProfile As SavedResults_Paragraph.ProfileRow

        Try
            ' A Paragraphs object is used only to fetch the saved paragraph dataset and is then
            ' dropped.
            oPar = New Paragraphs
            ' A Nothing result skips everything below and leaves the paragraph grid as it was.
            sr = oPar.Load_SavedProfilePractices
            oPar = Nothing

            If Not IsNothing(sr) Then
                ' Apostrophes are doubled so that a profile name containing a quote does not break
                ' the Select filter expression.
                drUser = sr.Profile.Select("ProfileName='" & Replace(mProfileName, "'", "''") & "'")

                ' The display table is only created when a matching profile exists; otherwise ds
                ' stays Nothing and the grid and graph are left untouched below.
                If drUser.Length > 0 Then
                    ds = New TypingTutor.SavedParagraphPracticeDisplay
                End If

                ' All practices of each matching profile are listed; there is no Type filter.
                For Each drProfile In drUser
                    ' The paragraph schema also names its practice relation Profile_Practice.
                    drChild = drProfile.GetChildRows("Profile_Practice")

                    For Each pr In drChild
                        dr = ds.SavedParagraphPracticeDisplay.NewSavedParagraphPracticeDisplayRow
                        ' This exact format string is the key that LoadParagraph matches in its
                        ' own Format call, so both must stay identical or no practice will ever be
                        ' found.
                        dr.PracticeTime = Format(pr.PracticeDateTime, "MMMM d, yyyy  hh:mm:ss tt")
                        ' TotalTime ends up in grid column 1, which LoadParagraph also copies into
                        ' lblTotalTime_Paragraph.
                        dr.TotalTime = pr.TotalTime
                        dr.TotalWordsCorrect = pr.CorrectWordCount
                        dr.TotalWordsIncorrect = pr.IncorrectWordCount
                        ' TotalWords is the sum of both counts, e.g. 40 correct and 5 incorrect
                        ' give 45.
                        dr.TotalWords = CType(pr.IncorrectWordCount, Integer) + CType(pr.CorrectWordCount, Integer)
                        ' WPM ends up in grid column 5, which SelectParagraphPractice reads for
                        ' the bar and the badge.
                        dr.WPM = pr.WPM
                        ds.SavedParagraphPracticeDisplay.AddSavedParagraphPracticeDisplayRow(dr)
                    Next
                Next

                If Not IsNothing(ds) Then
                    ' Bound before formatting, so the new style can build its six column styles.
                    dgSavedParagraphs.DataSource = ds.SavedParagraphPracticeDisplay

                    'Format grid
                    FormatParagraphSavedPracticesGrid(ds.SavedParagraphPracticeDisplay.TableName)

                    ' Drawn from the same display table the grid shows.
                    ManageGraph.WriteParagraphGraphData(picParagraphGraph, 272, 184, Pens.Gray, Pens.Red, ds.SavedParagraphPracticeDisplay)


                    ' The count covers all of this profile's paragraph practices.
                    dgSavedParagraphs.CaptionText = "Saved Practices - " & _
                        "(" & CType(ds.SavedParagraphPracticeDisplay.Rows.Count, String) & " " & _
                        "practices have been saved)"

                    'Select the first row to begin with
                    dgSavedParagraphs.Select(0)
                    ' Fills the labels and the paragraph view for the current row.
                    SelectParagraphPractice()
                End If
            End If
        Catch ex As Exception
            ' The tab-change handler shows the error.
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
        ' Whole-number WPM of the selected row, used for the label, the badge and the bar.
        Dim intWPM As Integer
        Dim dt As TypingTutor.SavedParagraphPracticeDisplay.SavedParagraphPracticeDisplayDataTable

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Nothing before the paragraph list is first bound.
            dt = CType(dgSavedParagraphs.DataSource, TypingTutor.SavedParagraphPracticeDisplay.SavedParagraphPracticeDisplayDataTable)
            If Not IsNothing(dt) Then
                ' A bound list enables both paragraph boxes; an unbound list disables them below.
                rtfEnteredResults_Paragraph.Enabled = True
                rtfExpectedResults_Paragraph.Enabled = True
                If dt.Rows.Count > 0 Then
                    ' Guards against a current row index left over from a longer list.
                    If dgSavedParagraphs.CurrentRowIndex < dt.Rows.Count Then
                        ' Cell indexes assume the display table's column order: 0 is the practice
                        ' time, 1 the total time, 2 correct words, 3 incorrect words and 5 the
                        ' WPM.
                        lblPracticeTime_Paragraph.Text = CType(dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 0), String)
                        lblTotalTime_Paragraph.Text = CType(dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 1), String)
                        lblCorrectWords_Paragraph.Text = CType(dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 2), String)
                        lblIncorrectWords_Paragraph.Text = CType(dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 3), String)
                        ' The percentage is correct over correct plus incorrect, e.g. 45 correct
                        ' and 5 incorrect show 90.00%.
                        lblCorrectWordPercent_Paragraph.Text = Format(dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 2) / (dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 2) + dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 3)), "##0.00%")
                        ' The incorrect share of the same total; for example, 5 of 50 words shows
                        ' "10.00%".
                        lblIncorrectWordPercent_Paragraph.Text = Format(dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 3) / (dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 2) + dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 3)), "##0.00%")

                        ' If the cell holds a fraction, CType rounds it to a whole number.
                        intWPM = CType(dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 5), Integer)
                        lblWPM_Paragraph.Text = intWPM.ToString & " WPM"

                        ' The achieved badge is shown only when a target is set and the selected
                        ' WPM reaches it.
                        If gintTargetWPM > 0 Then
                            ' The test is >=, so reaching the target exactly also shows the badge.
                            If intWPM >= gintTargetWPM Then
                                picAchievedWPM_Paragraph.Visible = True
                            Else
                                picAchievedWPM_Paragraph.Visible = False
                            End If
                        Else
                            picAchievedWPM_Paragraph.Visible = False
                        End If

                        ' This test reads the raw cell, while the width below uses the rounded
                        ' intWPM.
                        If dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 5) > 0 Then
                            ' Above 125 WPM the bar is simply full.
                            If (intWPM <= 125) Then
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
                            ' The marker's Left below starts from the sentence bar's Left. Both
                            ' back bars sit at x = 6 in their panels, so the two agree. With the
                            ' designer sizes, a target of 50 gives 6 + 50 / 125 * 152 - 10 / 2 =
                            ' 61.8, which CInt rounds to 62.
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
                        ' Highlights the current row again after the reload.
                        dgSavedParagraphs.Select(dgSavedParagraphs.CurrentRowIndex)
                    End If
                End If
            Else
                rtfEnteredResults_Paragraph.Enabled = False
                rtfExpectedResults_Paragraph.Enabled = False
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' Errors are shown here and not passed on.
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
        ' intParagraph numbers the paragraphs read; intCorrect and intIncorrect count words across
        ' all of them.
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
            ' The saved paragraph dataset is read afresh on every selection.
            sr = oPar.Load_SavedProfilePractices

            ' When nothing is returned, the paragraph boxes and the word grid keep their old
            ' content.
            If Not IsNothing(sr) Then
                ' The form must be shown as an MDI child of frmMain, or this cast throws; the
                ' quote doubling guards the filter as above.
                drUser = sr.Profile.Select("ProfileName='" & Replace(CType(MdiParent, frmMain).UserName, "'", "''") & "'")

                ' Every matching profile row is searched.
                For Each drProfile In drUser
                    drChild = drProfile.GetChildRows("Profile_Practice")

                    ' drChild holds the practices here, and this loop keeps walking that array
                    ' even after drChild is reused below.
                    For Each drPractice In drChild
                        ' Practices are matched by their time formatted to the second, so two
                        ' practices saved within the same second would both match and both be
                        ' shown.
                        If Format(drPractice.PracticeDateTime, "MMMM d, yyyy  hh:mm:ss tt") = PracticeTime Then
                            ' drChild is reassigned to the paragraphs. The enclosing For Each
                            ' evaluated its array once, so the practice loop is not affected.
                            drChild = drPractice.GetChildRows("Practice_Paragraphs")

                            ' One word summary per matched practice, collecting the words of all
                            ' its paragraphs.
                            ws = New WordSummary

                            ' Each paragraph overwrites both text boxes, so only the last
                            ' paragraph of the practice stays visible.
                            For Each dr In drChild
                                intParagraph += 1

                                ' Plain text goes in first; the entered box is then overwritten
                                ' with marked RTF.
                                rtfExpectedResults_Paragraph.Text = dr.ExpectedParagraph
                                rtfEnteredResults_Paragraph.Text = dr.EnteredParagraph
                                ' Replaces the plain text just set with the marked RTF version of
                                ' the entered paragraph.
                                rtfEnteredResults_Paragraph.Rtf = oPar.MarkParagraph(dr.EnteredParagraph, dr.ExpectedParagraph, rtfEntered.Font, CType(dr.ParagraphTotalSeconds, Double), False)
                                ' The total time comes from the grid's current row, not from the
                                ' paragraph row.
                                lblTotalTime_Paragraph.Text = CType(dgSavedParagraphs(dgSavedParagraphs.CurrentRowIndex, 1), String)

                                ' Words hang off each paragraph through the Paragraphs_Words
                                ' relation.
                                WordDrChildren = dr.GetChildRows("Paragraphs_Words")
                                For Each WordDr In WordDrChildren
                                    ' drNew is declared inside the loop, so each word gets its own
                                    ' row reference.
                                    Dim drNew As WordSummary.WordSummaryRow

                                    ' The word summary is created once per practice, so words from
                                    ' every paragraph accumulate in one list.
                                    drNew = ws.WordSummaryTable.NewWordSummaryRow
                                    drNew.Word = WordDr.ExpectedWord
                                    drNew.Result = WordDr.Correct
                                    ws.WordSummaryTable.AddWordSummaryRow(drNew)

                                    If WordDr.Correct Then
                                        intCorrect += 1
                                    Else
                                        intIncorrect += 1
                                    End If
                                Next

                                ' Rebinding after each paragraph leaves the grid showing the full
                                ' list once the last paragraph is read.
                                dgWordSummary_Paragraph.DataSource = ws.WordSummaryTable

                                ' The shared Common helper formats the paragraph word grid.
                                Common.FormatParagraphWordSummaryGrid(dgWordSummary_Paragraph, ws.WordSummaryTable.TableName, False)
                            Next
                        End If
                    Next
                Next
            End If

            oPar = Nothing
        Catch ex As Exception
            ' Rethrown to SelectParagraphPractice, which shows it.
            Throw ex
        Finally
            If Not IsNothing(sr) Then sr.Dispose()
            If Not IsNothing(ws) Then ws.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Click and MouseUp both run SelectParagraphPractice, so one click can reload the paragraph
    ''' twice.
    ''' </summary>
    Private Sub dgSavedParagraphs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSavedParagraphs.Click
        SelectParagraphPractice()
    End Sub
    Private Sub dgSavedParagraphs_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgSavedParagraphs.MouseUp
        SelectParagraphPractice()
    End Sub
#End Region

#End Region

End Class
