Partial Class frmReviewFingerPositions
    Inherits System.Windows.Forms.Form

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

    Friend WithEvents pFingerPlacement As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents ilFingerPositioning As System.Windows.Forms.ImageList
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents txtKey As System.Windows.Forms.TextBox
    Friend WithEvents KeyBoardDisplay As KeyBoardDisplay

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmReviewFingerPositions))
        Me.pFingerPlacement = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblMessage = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtKey = New System.Windows.Forms.TextBox
        Me.cmdClose = New System.Windows.Forms.Button
        Me.ilFingerPositioning = New System.Windows.Forms.ImageList(Me.components)
        Me.KeyBoardDisplay = New TypingTutor.KeyBoardDisplay
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pFingerPlacement
        '
        Me.pFingerPlacement.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pFingerPlacement.Location = New System.Drawing.Point(74, 41)
        Me.pFingerPlacement.Name = "pFingerPlacement"
        Me.pFingerPlacement.Size = New System.Drawing.Size(192, 121)
        Me.pFingerPlacement.TabIndex = 105
        Me.pFingerPlacement.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(50, Byte), CType(50, Byte), CType(50, Byte))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lblMessage)
        Me.Panel2.Location = New System.Drawing.Point(74, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(192, 35)
        Me.Panel2.TabIndex = 106
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.White
        Me.lblMessage.Location = New System.Drawing.Point(1, 1)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(188, 30)
        Me.lblMessage.TabIndex = 3
        Me.lblMessage.Text = "Press a key to view its finger position."
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(50, Byte), CType(50, Byte), CType(50, Byte))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtKey)
        Me.Panel1.Location = New System.Drawing.Point(74, 165)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(192, 31)
        Me.Panel1.TabIndex = 107
        '
        'txtKey
        '
        Me.txtKey.BackColor = System.Drawing.Color.FromArgb(CType(50, Byte), CType(50, Byte), CType(50, Byte))
        Me.txtKey.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKey.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKey.ForeColor = System.Drawing.Color.Yellow
        Me.txtKey.Location = New System.Drawing.Point(0, 2)
        Me.txtKey.Name = "txtKey"
        Me.txtKey.ReadOnly = True
        Me.txtKey.Size = New System.Drawing.Size(192, 26)
        Me.txtKey.TabIndex = 109
        Me.txtKey.Text = ""
        Me.txtKey.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cmdClose.Image = CType(resources.GetObject("cmdClose.Image"), System.Drawing.Image)
        Me.cmdClose.Location = New System.Drawing.Point(267, 356)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 26)
        Me.cmdClose.TabIndex = 108
        '
        'ilFingerPositioning
        '
        Me.ilFingerPositioning.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ilFingerPositioning.ImageSize = New System.Drawing.Size(192, 121)
        Me.ilFingerPositioning.ImageStream = CType(resources.GetObject("ilFingerPositioning.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilFingerPositioning.TransparentColor = System.Drawing.Color.Transparent
        '
        'KeyBoardDisplay
        '
        Me.KeyBoardDisplay.CurrentKey = Nothing
        Me.KeyBoardDisplay.Location = New System.Drawing.Point(8, 204)
        Me.KeyBoardDisplay.Name = "KeyBoardDisplay"
        Me.KeyBoardDisplay.Size = New System.Drawing.Size(339, 142)
        Me.KeyBoardDisplay.TabIndex = 109
        '
        'frmReviewFingerPositions
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
        Me.ClientSize = New System.Drawing.Size(355, 390)
        Me.Controls.Add(Me.KeyBoardDisplay)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pFingerPlacement)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmReviewFingerPositions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Review Finger Positioning"
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
