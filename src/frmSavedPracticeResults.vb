Imports HS.Utility
Imports System.Data.OleDb

Partial Public Class frmSavedPracticeResults
    Inherits System.Windows.Forms.Form

    Private mobjCharPercentages As CharacterPercentages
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
    Friend WithEvents dgSavedPractices As System.Windows.Forms.DataGrid
    Friend WithEvents dgRandomSavedPractices As System.Windows.Forms.DataGrid
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents dgSentenceSavedPractices As System.Windows.Forms.DataGrid
    Friend WithEvents picGraph As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents rtfEntered As System.Windows.Forms.RichTextBox
    Friend WithEvents lblSentenceTime As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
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
    Friend WithEvents ucRandomKeyStatisticDisplay As KeyStatisticDisplay
    Friend WithEvents dgCharacterResults_Random As System.Windows.Forms.DataGrid
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tbHomeRow As System.Windows.Forms.TabControl
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents rtfEnteredResults_Paragraph As System.Windows.Forms.RichTextBox
    Friend WithEvents picRandomGraph As System.Windows.Forms.PictureBox
    Friend WithEvents lblCorrectWordPercent_Paragraph As System.Windows.Forms.Label
    Friend WithEvents lblIncorrectWordPercent_Paragraph As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents lblProgressBar_Top As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents picAchievedWPM_Paragraph As System.Windows.Forms.PictureBox
    Friend WithEvents picAchievedWPM_Sentence As System.Windows.Forms.PictureBox
    Friend WithEvents lblProgressBar_Back As System.Windows.Forms.Label
    Friend WithEvents lblFocus As System.Windows.Forms.Label
    Friend WithEvents lblTotalTime_Paragraph As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblPracticeTime_Paragraph As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblSentencePracticeTime As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblWPMParagraph_BackProgress As System.Windows.Forms.Label
    Friend WithEvents lblWPMParagraph_TopProgress As System.Windows.Forms.Label
    Friend WithEvents lblWPM_Paragraph As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents lblViewedSentenceResults As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblWPM_BackProgress As System.Windows.Forms.Label
    Friend WithEvents lblLoading As System.Windows.Forms.Label
    Friend WithEvents lblWPM_TopProgress As System.Windows.Forms.Label
    Friend WithEvents picSentenceGraph As System.Windows.Forms.PictureBox
    Friend WithEvents pnlParagraph_Totals As System.Windows.Forms.Panel
    Friend WithEvents lblParagraphGraphTitle As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblWPM As System.Windows.Forms.Label
    Friend WithEvents lblParagraphTotals As System.Windows.Forms.Label
    Friend WithEvents pnlSentence_Totals As System.Windows.Forms.Panel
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
#End Region

End Class
