''' <summary>
''' The MDI main window: its menu opens each screen once as a child, and the status bar carries the
''' lessons' progress bar and the chosen profile.
''' </summary>
Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts as "", so UserName reads as empty even before the Load handler sets it.
    ''' </summary>
    Private mstrUserName As String = ""

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' InitializeComponent must run before UserName is set, because the setter writes to
    ''' sbpProfile, which is created there.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents mnuMain As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuProfile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSeparator1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLessons As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRandomKeyLesson As System.Windows.Forms.MenuItem
    Friend WithEvents mnuReviewFingerPositions As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHomeRowLesson As System.Windows.Forms.MenuItem
    Friend WithEvents mnuResults As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGames As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSkyDivers As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTools As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' MdiList is set in InitializeComponent, so this menu lists the open child windows and lets
    ''' the user switch between them.
    ''' </summary>
    Friend WithEvents mnuWindow As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSavedPracticeResults As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSentencePractice As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditSentences As System.Windows.Forms.MenuItem
    Friend WithEvents mnuParagraphLesson As System.Windows.Forms.MenuItem
    Friend WithEvents mnuManageParagraphs As System.Windows.Forms.MenuItem
    Public WithEvents StatusBar As CustomStatusBar
    ''' <summary>
    ''' This panel is owner-drawn and 250 pixels wide. sbpProfile springs to fill the rest of the
    ''' status bar.
    ''' </summary>
    Friend WithEvents sbpProgress As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpProfile As System.Windows.Forms.StatusBarPanel

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.mnuMain = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuProfile = New System.Windows.Forms.MenuItem
        Me.mnuSeparator1 = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnuLessons = New System.Windows.Forms.MenuItem
        Me.mnuRandomKeyLesson = New System.Windows.Forms.MenuItem
        Me.mnuReviewFingerPositions = New System.Windows.Forms.MenuItem
        Me.mnuHomeRowLesson = New System.Windows.Forms.MenuItem
        Me.mnuResults = New System.Windows.Forms.MenuItem
        Me.mnuGames = New System.Windows.Forms.MenuItem
        Me.mnuSkyDivers = New System.Windows.Forms.MenuItem
        Me.mnuTools = New System.Windows.Forms.MenuItem
        Me.mnuWindow = New System.Windows.Forms.MenuItem
        Me.mnuSavedPracticeResults = New System.Windows.Forms.MenuItem
        Me.mnuSentencePractice = New System.Windows.Forms.MenuItem
        Me.mnuEditSentences = New System.Windows.Forms.MenuItem
        Me.mnuParagraphLesson = New System.Windows.Forms.MenuItem
        Me.mnuManageParagraphs = New System.Windows.Forms.MenuItem
        Me.StatusBar = New CustomStatusBar
        Me.sbpProgress = New System.Windows.Forms.StatusBarPanel
        Me.sbpProfile = New System.Windows.Forms.StatusBarPanel
        CType(Me.sbpProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbpProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuLessons, Me.mnuResults, Me.mnuGames, Me.mnuTools, Me.mnuWindow})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuProfile, Me.mnuSeparator1, Me.mnuExit})
        Me.mnuFile.Text = "&File"
        '
        'mnuProfile
        '
        Me.mnuProfile.Index = 0
        Me.mnuProfile.Text = "&User Profile..."
        '
        'mnuSeparator1
        '
        Me.mnuSeparator1.Index = 1
        Me.mnuSeparator1.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 2
        Me.mnuExit.Text = "E&xit"
        '
        'mnuLessons
        '
        Me.mnuLessons.Index = 1
        Me.mnuLessons.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHomeRowLesson, Me.mnuRandomKeyLesson, Me.mnuSentencePractice, Me.mnuParagraphLesson, Me.mnuReviewFingerPositions})
        Me.mnuLessons.Text = "&Lessons"
        '
        'mnuHomeRowLesson
        '
        Me.mnuHomeRowLesson.Index = 0
        Me.mnuHomeRowLesson.Text = "Lesson 1 - Home Row"
        '
        'mnuRandomKeyLesson
        '
        Me.mnuRandomKeyLesson.Index = 1
        Me.mnuRandomKeyLesson.Text = "Lesson 2 - Random Keys"
        '
        'mnuSentencePractice
        '
        Me.mnuSentencePractice.Index = 2
        Me.mnuSentencePractice.Text = "Lesson 3 - Sentence Practice"
        '
        'mnuParagraphLesson
        '
        Me.mnuParagraphLesson.Index = 3
        Me.mnuParagraphLesson.Text = "Lesson 4 - Paragraph Lesson"
        '
        'mnuReviewFingerPositions
        '
        Me.mnuReviewFingerPositions.Index = 4
        Me.mnuReviewFingerPositions.Text = "Review Finger Positioning"
        '
        'mnuResults
        '
        Me.mnuResults.Index = 2
        Me.mnuResults.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSavedPracticeResults})
        Me.mnuResults.Text = "&Results"
        '
        'mnuSavedPracticeResults
        '
        Me.mnuSavedPracticeResults.Index = 0
        Me.mnuSavedPracticeResults.Text = "&Saved Practice Results"
        '
        'mnuGames
        '
        Me.mnuGames.Index = 3
        Me.mnuGames.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSkyDivers})
        Me.mnuGames.Text = "&Games"
        '
        'mnuSkyDivers
        '
        Me.mnuSkyDivers.Index = 0
        Me.mnuSkyDivers.Text = "&Sky Divers"
        '
        'mnuTools
        '
        Me.mnuTools.Index = 4
        Me.mnuTools.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuEditSentences, Me.mnuManageParagraphs})
        Me.mnuTools.Text = "&Tools"
        '
        'mnuEditSentences
        '
        Me.mnuEditSentences.Index = 0
        Me.mnuEditSentences.Text = "Edit Sentences"
        '
        'mnuManageParagraphs
        '
        Me.mnuManageParagraphs.Index = 1
        Me.mnuManageParagraphs.Text = "Manage Paragraphs"
        '
        'mnuWindow
        '
        Me.mnuWindow.Index = 5
        Me.mnuWindow.MdiList = True
        Me.mnuWindow.Text = "&Window"
        '
        'StatusBar
        '
        Me.StatusBar.Location = New System.Drawing.Point(0, 619)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbpProgress, Me.sbpProfile})
        Me.StatusBar.ShowPanels = True
        Me.StatusBar.Size = New System.Drawing.Size(1000, 22)
        Me.StatusBar.TabIndex = 1
        '
        'sbpProgress
        '
        Me.sbpProgress.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
        Me.sbpProgress.Width = 250
        '
        'sbpProfile
        '
        Me.sbpProfile.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1000, 641)
        Me.Controls.Add(Me.StatusBar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Menu = Me.mnuMain
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Typing Tutor"
        CType(Me.sbpProgress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpProfile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

    ''' <summary>
    ''' The chosen profile; "" (or "Guest") until one is chosen.
    ''' </summary>
    Public Property UserName() As String
        Get
            Return mstrUserName
        End Get
        Set(ByVal Value As String)
            ' Setting "" restores the plain title and the "No profile chosen" text. Any other
            ' value goes into both the title and the panel. For example, "Guest" gives "Typing
            ' Tutor - Guest" and "Profile: Guest".
            mstrUserName = Value
            If Value = "" Then
                Me.Text = "Typing Tutor"
                sbpProfile.Text = "No profile chosen"
            Else
                Me.Text = "Typing Tutor - " & Value
                sbpProfile.Text = "Profile: " & Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Opens the form as an MDI child unless a screen of that name is already open.
    ''' </summary>
    Private Sub OpenChild(ByVal frm As Form)
        ' FormLoaded, AddForm and RemoveForm keep one entry per form Name. Every menu handler
        ' creates a fresh instance first. That instance is disposed here when a screen of the same
        ' name is already open, and the existing child stays as it is.
        If Not FormLoaded(frm) Then
            AddForm(frm)
            ' MdiParent is set before Show, so the screen opens inside this window rather than as
            ' a separate top-level window.
            frm.MdiParent = Me
            frm.Show()
        Else
            frm.Dispose()
        End If
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The designer leaves the profile panel empty. Setting "" here fills it with "No profile
        ' chosen" and sets the plain title.
        Me.UserName = ""
    End Sub

    Private Sub mnuProfile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuProfile.Click
        Dim frm As New frmProfile
        ' The profile screen is given this window and then shown modally. It is not an MDI child
        ' and does not go through OpenChild, so it is not tracked in the open-screens list.
        frm.MDIForm(Me)
        frm.ShowDialog(Me)
    End Sub

    Private Sub mnuRandomKeyLesson_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRandomKeyLesson.Click
        OpenChild(New frmRandomKeyLesson)
    End Sub

    Private Sub mnuReviewFingerPositions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuReviewFingerPositions.Click
        OpenChild(New frmReviewFingerPositions)
    End Sub

    Private Sub mnuSentencePractice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSentencePractice.Click
        OpenChild(New frmSentencePractice)
    End Sub

    Private Sub mnuEditSentences_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuEditSentences.Click
        Dim frm As New frmChangeSentences
        ' FromMDI is set before OpenChild calls Show, so the value is already in place when the
        ' form's Load event runs.
        frm.FromMDI = True
        OpenChild(frm)
    End Sub

    Private Sub mnuParagraphLesson_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuParagraphLesson.Click
        OpenChild(New frmParagraphLesson)
    End Sub

    Private Sub mnuManageParagraphs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuManageParagraphs.Click
        Dim frm As New frmChangeParagraphs
        ' As with the sentence editor, FromMDI is set before the form is shown.
        frm.FromMDI = True
        OpenChild(frm)
    End Sub

    Private Sub mnuHomeRowLesson_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuHomeRowLesson.Click
        OpenChild(New frmHomeRowLesson)
    End Sub

    Private Sub mnuSavedPracticeResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSavedPracticeResults.Click
        OpenChild(New frmSavedPracticeResults)
    End Sub

    Private Sub mnuSkyDivers_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSkyDivers.Click
        OpenChild(New frmGame_SkyDivers)
    End Sub

    Private Sub mnuExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        ' Closing the MDI parent also closes every open child, so each child's own closing handler
        ' runs.
        Me.Close()
    End Sub

End Class
