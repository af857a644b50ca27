<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplashScreenEval
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents picSplash As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents cmdPurchase As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblProgressBar_Top As System.Windows.Forms.Label
    Friend WithEvents lblProgressBar_Back As System.Windows.Forms.Label
    Friend WithEvents lblTrialStatus As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSplashScreenEval))
        Me.picSplash = New System.Windows.Forms.PictureBox
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.cmdPurchase = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.lblProgressBar_Top = New System.Windows.Forms.Label
        Me.lblProgressBar_Back = New System.Windows.Forms.Label
        Me.lblTrialStatus = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'picSplash
        '
        Me.picSplash.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picSplash.Image = CType(resources.GetObject("picSplash.Image"), System.Drawing.Image)
        Me.picSplash.Location = New System.Drawing.Point(0, 0)
        Me.picSplash.Name = "picSplash"
        Me.picSplash.Size = New System.Drawing.Size(446, 288)
        Me.picSplash.TabIndex = 5
        Me.picSplash.TabStop = False
        '
        'Timer
        '
        Me.Timer.Interval = 1000
        '
        'cmdPurchase
        '
        Me.cmdPurchase.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPurchase.Image = CType(resources.GetObject("cmdPurchase.Image"), System.Drawing.Image)
        Me.cmdPurchase.Location = New System.Drawing.Point(16, 219)
        Me.cmdPurchase.Name = "cmdPurchase"
        Me.cmdPurchase.Size = New System.Drawing.Size(150, 28)
        Me.cmdPurchase.TabIndex = 6
        Me.cmdPurchase.TabStop = False
        Me.cmdPurchase.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cmdClose.Image = CType(resources.GetObject("cmdClose.Image"), System.Drawing.Image)
        Me.cmdClose.Location = New System.Drawing.Point(16, 254)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(150, 28)
        Me.cmdClose.TabIndex = 96
        Me.cmdClose.TabStop = False
        Me.cmdClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProgressBar_Top
        '
        Me.lblProgressBar_Top.BackColor = System.Drawing.Color.Red
        Me.lblProgressBar_Top.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProgressBar_Top.Location = New System.Drawing.Point(231, 192)
        Me.lblProgressBar_Top.Name = "lblProgressBar_Top"
        Me.lblProgressBar_Top.Size = New System.Drawing.Size(177, 6)
        Me.lblProgressBar_Top.TabIndex = 108
        '
        'lblProgressBar_Back
        '
        Me.lblProgressBar_Back.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProgressBar_Back.Location = New System.Drawing.Point(231, 192)
        Me.lblProgressBar_Back.Name = "lblProgressBar_Back"
        Me.lblProgressBar_Back.Size = New System.Drawing.Size(177, 6)
        Me.lblProgressBar_Back.TabIndex = 107
        '
        'lblTrialStatus
        '
        Me.lblTrialStatus.BackColor = System.Drawing.Color.Linen
        Me.lblTrialStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTrialStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrialStatus.ForeColor = System.Drawing.Color.Red
        Me.lblTrialStatus.Location = New System.Drawing.Point(231, 209)
        Me.lblTrialStatus.Name = "lblTrialStatus"
        Me.lblTrialStatus.Size = New System.Drawing.Size(177, 19)
        Me.lblTrialStatus.TabIndex = 109
        Me.lblTrialStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSplashScreenEval
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(446, 288)
        Me.Controls.Add(Me.lblTrialStatus)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdPurchase)
        Me.Controls.Add(Me.lblProgressBar_Top)
        Me.Controls.Add(Me.lblProgressBar_Back)
        Me.Controls.Add(Me.picSplash)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSplashScreenEval"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Contoso Software Ltd - Typing Tutor (Evaluation)"
        Me.ResumeLayout(False)

    End Sub

End Class
