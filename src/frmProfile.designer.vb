<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProfile
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtProfileName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboExistingUser As System.Windows.Forms.ComboBox
    Friend WithEvents optExistingUser As System.Windows.Forms.RadioButton
    Friend WithEvents optNewUser As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblWPMQuestion As System.Windows.Forms.Label
    Friend WithEvents tbTargetWPM As System.Windows.Forms.TrackBar
    Friend WithEvents lblTargetWPM As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmProfile))
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblWPMQuestion = New System.Windows.Forms.Label
        Me.txtProfileName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboExistingUser = New System.Windows.Forms.ComboBox
        Me.optExistingUser = New System.Windows.Forms.RadioButton
        Me.optNewUser = New System.Windows.Forms.RadioButton
        Me.lblTargetWPM = New System.Windows.Forms.Label
        Me.tbTargetWPM = New System.Windows.Forms.TrackBar
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.tbTargetWPM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.Image = CType(resources.GetObject("cmdClose.Image"), System.Drawing.Image)
        Me.cmdClose.Location = New System.Drawing.Point(216, 268)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 29)
        Me.cmdClose.TabIndex = 6
        '
        'cmdOK
        '
        Me.cmdOK.Image = CType(resources.GetObject("cmdOK.Image"), System.Drawing.Image)
        Me.cmdOK.Location = New System.Drawing.Point(127, 268)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(80, 29)
        Me.cmdOK.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblWPMQuestion)
        Me.Panel1.Controls.Add(Me.txtProfileName)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cboExistingUser)
        Me.Panel1.Controls.Add(Me.optExistingUser)
        Me.Panel1.Controls.Add(Me.optNewUser)
        Me.Panel1.Controls.Add(Me.lblTargetWPM)
        Me.Panel1.Controls.Add(Me.tbTargetWPM)
        Me.Panel1.Location = New System.Drawing.Point(16, 26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(280, 234)
        Me.Panel1.TabIndex = 1
        '
        'lblWPMQuestion
        '
        Me.lblWPMQuestion.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblWPMQuestion.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWPMQuestion.ForeColor = System.Drawing.Color.Black
        Me.lblWPMQuestion.Location = New System.Drawing.Point(24, 147)
        Me.lblWPMQuestion.Name = "lblWPMQuestion"
        Me.lblWPMQuestion.Size = New System.Drawing.Size(244, 30)
        Me.lblWPMQuestion.TabIndex = 20
        Me.lblWPMQuestion.Text = "How many Words Per Minute (WPM) would you like to eventually type?"
        '
        'txtProfileName
        '
        Me.txtProfileName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProfileName.Location = New System.Drawing.Point(24, 116)
        Me.txtProfileName.Name = "txtProfileName"
        Me.txtProfileName.Size = New System.Drawing.Size(244, 23)
        Me.txtProfileName.TabIndex = 3
        Me.txtProfileName.Text = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Profile Name"
        '
        'cboExistingUser
        '
        Me.cboExistingUser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExistingUser.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboExistingUser.Location = New System.Drawing.Point(24, 33)
        Me.cboExistingUser.Name = "cboExistingUser"
        Me.cboExistingUser.Size = New System.Drawing.Size(244, 24)
        Me.cboExistingUser.TabIndex = 1
        '
        'optExistingUser
        '
        Me.optExistingUser.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optExistingUser.Location = New System.Drawing.Point(8, 9)
        Me.optExistingUser.Name = "optExistingUser"
        Me.optExistingUser.Size = New System.Drawing.Size(112, 19)
        Me.optExistingUser.TabIndex = 0
        Me.optExistingUser.Text = "Existing User"
        '
        'optNewUser
        '
        Me.optNewUser.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNewUser.Location = New System.Drawing.Point(8, 71)
        Me.optNewUser.Name = "optNewUser"
        Me.optNewUser.Size = New System.Drawing.Size(100, 17)
        Me.optNewUser.TabIndex = 2
        Me.optNewUser.Text = "New User"
        '
        'lblTargetWPM
        '
        Me.lblTargetWPM.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTargetWPM.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblTargetWPM.Location = New System.Drawing.Point(24, 207)
        Me.lblTargetWPM.Name = "lblTargetWPM"
        Me.lblTargetWPM.Size = New System.Drawing.Size(244, 20)
        Me.lblTargetWPM.TabIndex = 23
        Me.lblTargetWPM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTargetWPM
        '
        Me.tbTargetWPM.Location = New System.Drawing.Point(24, 184)
        Me.tbTargetWPM.Maximum = 100
        Me.tbTargetWPM.Minimum = 25
        Me.tbTargetWPM.Name = "tbTargetWPM"
        Me.tbTargetWPM.Size = New System.Drawing.Size(244, 45)
        Me.tbTargetWPM.TabIndex = 4
        Me.tbTargetWPM.Tag = ""
        Me.tbTargetWPM.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbTargetWPM.Value = 25
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(16, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(280, 22)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "User Profile"
        '
        'frmProfile
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(312, 301)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmProfile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User Profile"
        Me.Panel1.ResumeLayout(False)
        CType(Me.tbTargetWPM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
