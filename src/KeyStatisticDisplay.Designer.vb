Partial Class KeyStatisticDisplay
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents lblSemiColon As System.Windows.Forms.Label
    Friend WithEvents lblPercentDisplay As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblEqual = New System.Windows.Forms.Label
        Me.lblLeftApostrophe = New System.Windows.Forms.Label
        Me.lblDash = New System.Windows.Forms.Label
        Me.lbl6 = New System.Windows.Forms.Label
        Me.lbl5 = New System.Windows.Forms.Label
        Me.lbl8 = New System.Windows.Forms.Label
        Me.lbl3 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.lbl7 = New System.Windows.Forms.Label
        Me.lbl4 = New System.Windows.Forms.Label
        Me.lbl1 = New System.Windows.Forms.Label
        Me.lbl9 = New System.Windows.Forms.Label
        Me.lbl0 = New System.Windows.Forms.Label
        Me.lblBackSlash = New System.Windows.Forms.Label
        Me.lblRightBracket = New System.Windows.Forms.Label
        Me.lblTab = New System.Windows.Forms.Label
        Me.lblLeftBracket = New System.Windows.Forms.Label
        Me.lblY = New System.Windows.Forms.Label
        Me.lblT = New System.Windows.Forms.Label
        Me.lblI = New System.Windows.Forms.Label
        Me.lblE = New System.Windows.Forms.Label
        Me.lblW = New System.Windows.Forms.Label
        Me.lblU = New System.Windows.Forms.Label
        Me.lblR = New System.Windows.Forms.Label
        Me.lblQ = New System.Windows.Forms.Label
        Me.lblO = New System.Windows.Forms.Label
        Me.lblP = New System.Windows.Forms.Label
        Me.lblControl2 = New System.Windows.Forms.Label
        Me.lblControl1 = New System.Windows.Forms.Label
        Me.lblSpace = New System.Windows.Forms.Label
        Me.lblAlt1 = New System.Windows.Forms.Label
        Me.lblAlt2 = New System.Windows.Forms.Label
        Me.lblShift2 = New System.Windows.Forms.Label
        Me.lblShift1 = New System.Windows.Forms.Label
        Me.lblN = New System.Windows.Forms.Label
        Me.lblB = New System.Windows.Forms.Label
        Me.lblComma = New System.Windows.Forms.Label
        Me.lblC = New System.Windows.Forms.Label
        Me.lblX = New System.Windows.Forms.Label
        Me.lblM = New System.Windows.Forms.Label
        Me.lblV = New System.Windows.Forms.Label
        Me.lblZ = New System.Windows.Forms.Label
        Me.lblPeriod = New System.Windows.Forms.Label
        Me.lblForwardSlash = New System.Windows.Forms.Label
        Me.lblEnter = New System.Windows.Forms.Label
        Me.lblCaps = New System.Windows.Forms.Label
        Me.lblApostrophe = New System.Windows.Forms.Label
        Me.lblH = New System.Windows.Forms.Label
        Me.lblG = New System.Windows.Forms.Label
        Me.lblK = New System.Windows.Forms.Label
        Me.lblD = New System.Windows.Forms.Label
        Me.lblS = New System.Windows.Forms.Label
        Me.lblJ = New System.Windows.Forms.Label
        Me.lblF = New System.Windows.Forms.Label
        Me.lblA = New System.Windows.Forms.Label
        Me.lblL = New System.Windows.Forms.Label
        Me.lblSemiColon = New System.Windows.Forms.Label
        Me.lblPercentDisplay = New System.Windows.Forms.Label
        Me.Panel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label64)
        Me.Panel2.Location = New System.Drawing.Point(0, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(338, 35)
        Me.Panel2.TabIndex = 96
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(4, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(329, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "* Key that were not tested will not be displayed."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Yellow
        Me.Label64.Location = New System.Drawing.Point(4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(329, 16)
        Me.Label64.TabIndex = 3
        Me.Label64.Text = "Place your mouse over a key to view the keys percentange"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox3.Controls.Add(Me.lblEqual)
        Me.GroupBox3.Controls.Add(Me.lblLeftApostrophe)
        Me.GroupBox3.Controls.Add(Me.lblDash)
        Me.GroupBox3.Controls.Add(Me.lbl6)
        Me.GroupBox3.Controls.Add(Me.lbl5)
        Me.GroupBox3.Controls.Add(Me.lbl8)
        Me.GroupBox3.Controls.Add(Me.lbl3)
        Me.GroupBox3.Controls.Add(Me.lbl2)
        Me.GroupBox3.Controls.Add(Me.lbl7)
        Me.GroupBox3.Controls.Add(Me.lbl4)
        Me.GroupBox3.Controls.Add(Me.lbl1)
        Me.GroupBox3.Controls.Add(Me.lbl9)
        Me.GroupBox3.Controls.Add(Me.lbl0)
        Me.GroupBox3.Controls.Add(Me.lblBackSlash)
        Me.GroupBox3.Controls.Add(Me.lblRightBracket)
        Me.GroupBox3.Controls.Add(Me.lblTab)
        Me.GroupBox3.Controls.Add(Me.lblLeftBracket)
        Me.GroupBox3.Controls.Add(Me.lblY)
        Me.GroupBox3.Controls.Add(Me.lblT)
        Me.GroupBox3.Controls.Add(Me.lblI)
        Me.GroupBox3.Controls.Add(Me.lblE)
        Me.GroupBox3.Controls.Add(Me.lblW)
        Me.GroupBox3.Controls.Add(Me.lblU)
        Me.GroupBox3.Controls.Add(Me.lblR)
        Me.GroupBox3.Controls.Add(Me.lblQ)
        Me.GroupBox3.Controls.Add(Me.lblO)
        Me.GroupBox3.Controls.Add(Me.lblP)
        Me.GroupBox3.Controls.Add(Me.lblControl2)
        Me.GroupBox3.Controls.Add(Me.lblControl1)
        Me.GroupBox3.Controls.Add(Me.lblSpace)
        Me.GroupBox3.Controls.Add(Me.lblAlt1)
        Me.GroupBox3.Controls.Add(Me.lblAlt2)
        Me.GroupBox3.Controls.Add(Me.lblShift2)
        Me.GroupBox3.Controls.Add(Me.lblShift1)
        Me.GroupBox3.Controls.Add(Me.lblN)
        Me.GroupBox3.Controls.Add(Me.lblB)
        Me.GroupBox3.Controls.Add(Me.lblComma)
        Me.GroupBox3.Controls.Add(Me.lblC)
        Me.GroupBox3.Controls.Add(Me.lblX)
        Me.GroupBox3.Controls.Add(Me.lblM)
        Me.GroupBox3.Controls.Add(Me.lblV)
        Me.GroupBox3.Controls.Add(Me.lblZ)
        Me.GroupBox3.Controls.Add(Me.lblPeriod)
        Me.GroupBox3.Controls.Add(Me.lblForwardSlash)
        Me.GroupBox3.Controls.Add(Me.lblEnter)
        Me.GroupBox3.Controls.Add(Me.lblCaps)
        Me.GroupBox3.Controls.Add(Me.lblApostrophe)
        Me.GroupBox3.Controls.Add(Me.lblH)
        Me.GroupBox3.Controls.Add(Me.lblG)
        Me.GroupBox3.Controls.Add(Me.lblK)
        Me.GroupBox3.Controls.Add(Me.lblD)
        Me.GroupBox3.Controls.Add(Me.lblS)
        Me.GroupBox3.Controls.Add(Me.lblJ)
        Me.GroupBox3.Controls.Add(Me.lblF)
        Me.GroupBox3.Controls.Add(Me.lblA)
        Me.GroupBox3.Controls.Add(Me.lblL)
        Me.GroupBox3.Controls.Add(Me.lblSemiColon)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(0, 43)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(338, 141)
        Me.GroupBox3.TabIndex = 95
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Individual Key (%)"
        '
        'lblEqual
        '
        Me.lblEqual.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEqual.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEqual.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEqual.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEqual.Location = New System.Drawing.Point(281, 21)
        Me.lblEqual.Name = "lblEqual"
        Me.lblEqual.Size = New System.Drawing.Size(17, 19)
        Me.lblEqual.TabIndex = 108
        Me.lblEqual.Text = "="
        Me.lblEqual.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLeftApostrophe
        '
        Me.lblLeftApostrophe.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLeftApostrophe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLeftApostrophe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLeftApostrophe.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeftApostrophe.Location = New System.Drawing.Point(10, 21)
        Me.lblLeftApostrophe.Name = "lblLeftApostrophe"
        Me.lblLeftApostrophe.Size = New System.Drawing.Size(17, 19)
        Me.lblLeftApostrophe.TabIndex = 107
        Me.lblLeftApostrophe.Text = "`"
        Me.lblLeftApostrophe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDash
        '
        Me.lblDash.BackColor = System.Drawing.Color.Gainsboro
        Me.lblDash.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDash.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDash.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDash.Location = New System.Drawing.Point(259, 21)
        Me.lblDash.Name = "lblDash"
        Me.lblDash.Size = New System.Drawing.Size(17, 19)
        Me.lblDash.TabIndex = 106
        Me.lblDash.Text = "-"
        Me.lblDash.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6
        '
        Me.lbl6.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.Location = New System.Drawing.Point(149, 21)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(17, 19)
        Me.lbl6.TabIndex = 105
        Me.lbl6.Text = "6"
        Me.lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5
        '
        Me.lbl5.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.Location = New System.Drawing.Point(127, 21)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(17, 19)
        Me.lbl5.TabIndex = 104
        Me.lbl5.Text = "5"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8
        '
        Me.lbl8.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.Location = New System.Drawing.Point(193, 21)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(17, 19)
        Me.lbl8.TabIndex = 101
        Me.lbl8.Text = "8"
        Me.lbl8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.Location = New System.Drawing.Point(82, 21)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(17, 19)
        Me.lbl3.TabIndex = 100
        Me.lbl3.Text = "3"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2
        '
        Me.lbl2.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Location = New System.Drawing.Point(59, 21)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(17, 19)
        Me.lbl2.TabIndex = 99
        Me.lbl2.Text = "2"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7
        '
        Me.lbl7.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.Location = New System.Drawing.Point(171, 21)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(17, 19)
        Me.lbl7.TabIndex = 98
        Me.lbl7.Text = "7"
        Me.lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4
        '
        Me.lbl4.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.Location = New System.Drawing.Point(105, 21)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(17, 19)
        Me.lbl4.TabIndex = 97
        Me.lbl4.Text = "4"
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1
        '
        Me.lbl1.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(35, 21)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(17, 19)
        Me.lbl1.TabIndex = 96
        Me.lbl1.Text = "1"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9
        '
        Me.lbl9.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.Location = New System.Drawing.Point(215, 21)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(17, 19)
        Me.lbl9.TabIndex = 102
        Me.lbl9.Text = "9"
        Me.lbl9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl0
        '
        Me.lbl0.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl0.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl0.Location = New System.Drawing.Point(237, 21)
        Me.lbl0.Name = "lbl0"
        Me.lbl0.Size = New System.Drawing.Size(17, 19)
        Me.lbl0.TabIndex = 103
        Me.lbl0.Text = "0"
        Me.lbl0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBackSlash
        '
        Me.lblBackSlash.BackColor = System.Drawing.Color.Gainsboro
        Me.lblBackSlash.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBackSlash.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblBackSlash.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBackSlash.Location = New System.Drawing.Point(311, 43)
        Me.lblBackSlash.Name = "lblBackSlash"
        Me.lblBackSlash.Size = New System.Drawing.Size(17, 19)
        Me.lblBackSlash.TabIndex = 95
        Me.lblBackSlash.Text = "\"
        Me.lblBackSlash.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRightBracket
        '
        Me.lblRightBracket.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRightBracket.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRightBracket.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRightBracket.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRightBracket.Location = New System.Drawing.Point(290, 43)
        Me.lblRightBracket.Name = "lblRightBracket"
        Me.lblRightBracket.Size = New System.Drawing.Size(17, 19)
        Me.lblRightBracket.TabIndex = 94
        Me.lblRightBracket.Text = "]"
        Me.lblRightBracket.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTab
        '
        Me.lblTab.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTab.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTab.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTab.Location = New System.Drawing.Point(10, 43)
        Me.lblTab.Name = "lblTab"
        Me.lblTab.Size = New System.Drawing.Size(32, 19)
        Me.lblTab.TabIndex = 93
        Me.lblTab.Text = "Tab"
        Me.lblTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLeftBracket
        '
        Me.lblLeftBracket.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLeftBracket.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLeftBracket.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLeftBracket.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeftBracket.Location = New System.Drawing.Point(269, 43)
        Me.lblLeftBracket.Name = "lblLeftBracket"
        Me.lblLeftBracket.Size = New System.Drawing.Size(17, 19)
        Me.lblLeftBracket.TabIndex = 92
        Me.lblLeftBracket.Text = "["
        Me.lblLeftBracket.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblY
        '
        Me.lblY.BackColor = System.Drawing.Color.Gainsboro
        Me.lblY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblY.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblY.Location = New System.Drawing.Point(157, 43)
        Me.lblY.Name = "lblY"
        Me.lblY.Size = New System.Drawing.Size(17, 19)
        Me.lblY.TabIndex = 91
        Me.lblY.Text = "Y"
        Me.lblY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT
        '
        Me.lblT.BackColor = System.Drawing.Color.Gainsboro
        Me.lblT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT.Location = New System.Drawing.Point(135, 43)
        Me.lblT.Name = "lblT"
        Me.lblT.Size = New System.Drawing.Size(17, 19)
        Me.lblT.TabIndex = 90
        Me.lblT.Text = "T"
        Me.lblT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblI
        '
        Me.lblI.BackColor = System.Drawing.Color.Gainsboro
        Me.lblI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI.Location = New System.Drawing.Point(201, 43)
        Me.lblI.Name = "lblI"
        Me.lblI.Size = New System.Drawing.Size(17, 19)
        Me.lblI.TabIndex = 87
        Me.lblI.Text = "I"
        Me.lblI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblE
        '
        Me.lblE.BackColor = System.Drawing.Color.Gainsboro
        Me.lblE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblE.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE.Location = New System.Drawing.Point(91, 43)
        Me.lblE.Name = "lblE"
        Me.lblE.Size = New System.Drawing.Size(17, 19)
        Me.lblE.TabIndex = 86
        Me.lblE.Text = "E"
        Me.lblE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblW
        '
        Me.lblW.BackColor = System.Drawing.Color.Gainsboro
        Me.lblW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblW.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblW.Location = New System.Drawing.Point(69, 43)
        Me.lblW.Name = "lblW"
        Me.lblW.Size = New System.Drawing.Size(17, 19)
        Me.lblW.TabIndex = 85
        Me.lblW.Text = "W"
        Me.lblW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblU
        '
        Me.lblU.BackColor = System.Drawing.Color.Gainsboro
        Me.lblU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblU.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU.Location = New System.Drawing.Point(179, 43)
        Me.lblU.Name = "lblU"
        Me.lblU.Size = New System.Drawing.Size(17, 19)
        Me.lblU.TabIndex = 84
        Me.lblU.Text = "U"
        Me.lblU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblR
        '
        Me.lblR.BackColor = System.Drawing.Color.Gainsboro
        Me.lblR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR.Location = New System.Drawing.Point(113, 43)
        Me.lblR.Name = "lblR"
        Me.lblR.Size = New System.Drawing.Size(17, 19)
        Me.lblR.TabIndex = 83
        Me.lblR.Text = "R"
        Me.lblR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQ
        '
        Me.lblQ.BackColor = System.Drawing.Color.Gainsboro
        Me.lblQ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblQ.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ.Location = New System.Drawing.Point(47, 43)
        Me.lblQ.Name = "lblQ"
        Me.lblQ.Size = New System.Drawing.Size(17, 19)
        Me.lblQ.TabIndex = 82
        Me.lblQ.Text = "Q"
        Me.lblQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblO
        '
        Me.lblO.BackColor = System.Drawing.Color.Gainsboro
        Me.lblO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblO.Location = New System.Drawing.Point(223, 43)
        Me.lblO.Name = "lblO"
        Me.lblO.Size = New System.Drawing.Size(17, 19)
        Me.lblO.TabIndex = 88
        Me.lblO.Text = "O"
        Me.lblO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP
        '
        Me.lblP.BackColor = System.Drawing.Color.Gainsboro
        Me.lblP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblP.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP.Location = New System.Drawing.Point(246, 43)
        Me.lblP.Name = "lblP"
        Me.lblP.Size = New System.Drawing.Size(17, 19)
        Me.lblP.TabIndex = 89
        Me.lblP.Text = "P"
        Me.lblP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblControl2
        '
        Me.lblControl2.BackColor = System.Drawing.Color.Gainsboro
        Me.lblControl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblControl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblControl2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblControl2.Location = New System.Drawing.Point(293, 115)
        Me.lblControl2.Name = "lblControl2"
        Me.lblControl2.Size = New System.Drawing.Size(35, 19)
        Me.lblControl2.TabIndex = 81
        Me.lblControl2.Text = "Ctrl"
        Me.lblControl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblControl1
        '
        Me.lblControl1.BackColor = System.Drawing.Color.Gainsboro
        Me.lblControl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblControl1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblControl1.Location = New System.Drawing.Point(10, 115)
        Me.lblControl1.Name = "lblControl1"
        Me.lblControl1.Size = New System.Drawing.Size(40, 19)
        Me.lblControl1.TabIndex = 80
        Me.lblControl1.Text = "Ctrl"
        Me.lblControl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSpace
        '
        Me.lblSpace.BackColor = System.Drawing.Color.Gainsboro
        Me.lblSpace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSpace.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSpace.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpace.Location = New System.Drawing.Point(94, 115)
        Me.lblSpace.Name = "lblSpace"
        Me.lblSpace.Size = New System.Drawing.Size(154, 19)
        Me.lblSpace.TabIndex = 71
        Me.lblSpace.Text = "Space"
        Me.lblSpace.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlt1
        '
        Me.lblAlt1.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAlt1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAlt1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlt1.Location = New System.Drawing.Point(56, 115)
        Me.lblAlt1.Name = "lblAlt1"
        Me.lblAlt1.Size = New System.Drawing.Size(32, 19)
        Me.lblAlt1.TabIndex = 70
        Me.lblAlt1.Text = "Alt"
        Me.lblAlt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlt2
        '
        Me.lblAlt2.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAlt2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAlt2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlt2.Location = New System.Drawing.Point(254, 115)
        Me.lblAlt2.Name = "lblAlt2"
        Me.lblAlt2.Size = New System.Drawing.Size(32, 19)
        Me.lblAlt2.TabIndex = 77
        Me.lblAlt2.Text = "Alt"
        Me.lblAlt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShift2
        '
        Me.lblShift2.BackColor = System.Drawing.Color.Gainsboro
        Me.lblShift2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblShift2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblShift2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShift2.Location = New System.Drawing.Point(285, 91)
        Me.lblShift2.Name = "lblShift2"
        Me.lblShift2.Size = New System.Drawing.Size(43, 19)
        Me.lblShift2.TabIndex = 69
        Me.lblShift2.Text = "Shift"
        Me.lblShift2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShift1
        '
        Me.lblShift1.BackColor = System.Drawing.Color.Gainsboro
        Me.lblShift1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblShift1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblShift1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShift1.Location = New System.Drawing.Point(10, 91)
        Me.lblShift1.Name = "lblShift1"
        Me.lblShift1.Size = New System.Drawing.Size(48, 19)
        Me.lblShift1.TabIndex = 68
        Me.lblShift1.Text = "Shift"
        Me.lblShift1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN
        '
        Me.lblN.BackColor = System.Drawing.Color.Gainsboro
        Me.lblN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN.Location = New System.Drawing.Point(173, 91)
        Me.lblN.Name = "lblN"
        Me.lblN.Size = New System.Drawing.Size(17, 19)
        Me.lblN.TabIndex = 66
        Me.lblN.Text = "N"
        Me.lblN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB
        '
        Me.lblB.BackColor = System.Drawing.Color.Gainsboro
        Me.lblB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblB.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB.Location = New System.Drawing.Point(151, 91)
        Me.lblB.Name = "lblB"
        Me.lblB.Size = New System.Drawing.Size(17, 19)
        Me.lblB.TabIndex = 65
        Me.lblB.Text = "B"
        Me.lblB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblComma
        '
        Me.lblComma.BackColor = System.Drawing.Color.Gainsboro
        Me.lblComma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblComma.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblComma.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComma.Location = New System.Drawing.Point(217, 91)
        Me.lblComma.Name = "lblComma"
        Me.lblComma.Size = New System.Drawing.Size(17, 19)
        Me.lblComma.TabIndex = 62
        Me.lblComma.Text = ","
        Me.lblComma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC
        '
        Me.lblC.BackColor = System.Drawing.Color.Gainsboro
        Me.lblC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC.Location = New System.Drawing.Point(107, 91)
        Me.lblC.Name = "lblC"
        Me.lblC.Size = New System.Drawing.Size(17, 19)
        Me.lblC.TabIndex = 61
        Me.lblC.Text = "C"
        Me.lblC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblX
        '
        Me.lblX.BackColor = System.Drawing.Color.Gainsboro
        Me.lblX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblX.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX.Location = New System.Drawing.Point(85, 91)
        Me.lblX.Name = "lblX"
        Me.lblX.Size = New System.Drawing.Size(17, 19)
        Me.lblX.TabIndex = 60
        Me.lblX.Text = "X"
        Me.lblX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM
        '
        Me.lblM.BackColor = System.Drawing.Color.Gainsboro
        Me.lblM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblM.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM.Location = New System.Drawing.Point(195, 91)
        Me.lblM.Name = "lblM"
        Me.lblM.Size = New System.Drawing.Size(17, 19)
        Me.lblM.TabIndex = 59
        Me.lblM.Text = "M"
        Me.lblM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblV
        '
        Me.lblV.BackColor = System.Drawing.Color.Gainsboro
        Me.lblV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblV.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV.Location = New System.Drawing.Point(129, 91)
        Me.lblV.Name = "lblV"
        Me.lblV.Size = New System.Drawing.Size(17, 19)
        Me.lblV.TabIndex = 58
        Me.lblV.Text = "V"
        Me.lblV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZ
        '
        Me.lblZ.BackColor = System.Drawing.Color.Gainsboro
        Me.lblZ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblZ.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZ.Location = New System.Drawing.Point(63, 91)
        Me.lblZ.Name = "lblZ"
        Me.lblZ.Size = New System.Drawing.Size(17, 19)
        Me.lblZ.TabIndex = 57
        Me.lblZ.Text = "Z"
        Me.lblZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPeriod
        '
        Me.lblPeriod.BackColor = System.Drawing.Color.Gainsboro
        Me.lblPeriod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriod.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPeriod.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriod.Location = New System.Drawing.Point(239, 91)
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Size = New System.Drawing.Size(17, 19)
        Me.lblPeriod.TabIndex = 63
        Me.lblPeriod.Text = "."
        Me.lblPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblForwardSlash
        '
        Me.lblForwardSlash.BackColor = System.Drawing.Color.Gainsboro
        Me.lblForwardSlash.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblForwardSlash.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblForwardSlash.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForwardSlash.Location = New System.Drawing.Point(261, 91)
        Me.lblForwardSlash.Name = "lblForwardSlash"
        Me.lblForwardSlash.Size = New System.Drawing.Size(17, 19)
        Me.lblForwardSlash.TabIndex = 64
        Me.lblForwardSlash.Text = "/"
        Me.lblForwardSlash.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnter
        '
        Me.lblEnter.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEnter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEnter.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnter.Location = New System.Drawing.Point(285, 67)
        Me.lblEnter.Name = "lblEnter"
        Me.lblEnter.Size = New System.Drawing.Size(43, 19)
        Me.lblEnter.TabIndex = 56
        Me.lblEnter.Text = "Enter"
        Me.lblEnter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCaps
        '
        Me.lblCaps.BackColor = System.Drawing.Color.Gainsboro
        Me.lblCaps.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCaps.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCaps.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaps.Location = New System.Drawing.Point(10, 67)
        Me.lblCaps.Name = "lblCaps"
        Me.lblCaps.Size = New System.Drawing.Size(40, 19)
        Me.lblCaps.TabIndex = 55
        Me.lblCaps.Text = "Caps"
        Me.lblCaps.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblApostrophe
        '
        Me.lblApostrophe.BackColor = System.Drawing.Color.Gainsboro
        Me.lblApostrophe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblApostrophe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblApostrophe.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApostrophe.Location = New System.Drawing.Point(264, 67)
        Me.lblApostrophe.Name = "lblApostrophe"
        Me.lblApostrophe.Size = New System.Drawing.Size(17, 19)
        Me.lblApostrophe.TabIndex = 54
        Me.lblApostrophe.Text = "'"
        Me.lblApostrophe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblH
        '
        Me.lblH.BackColor = System.Drawing.Color.Gainsboro
        Me.lblH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblH.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH.Location = New System.Drawing.Point(159, 67)
        Me.lblH.Name = "lblH"
        Me.lblH.Size = New System.Drawing.Size(17, 19)
        Me.lblH.TabIndex = 53
        Me.lblH.Text = "H"
        Me.lblH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG
        '
        Me.lblG.BackColor = System.Drawing.Color.Gainsboro
        Me.lblG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblG.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG.Location = New System.Drawing.Point(138, 67)
        Me.lblG.Name = "lblG"
        Me.lblG.Size = New System.Drawing.Size(17, 19)
        Me.lblG.TabIndex = 52
        Me.lblG.Text = "G"
        Me.lblG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblK
        '
        Me.lblK.BackColor = System.Drawing.Color.Gainsboro
        Me.lblK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblK.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblK.Location = New System.Drawing.Point(201, 67)
        Me.lblK.Name = "lblK"
        Me.lblK.Size = New System.Drawing.Size(17, 19)
        Me.lblK.TabIndex = 49
        Me.lblK.Text = "K"
        Me.lblK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD
        '
        Me.lblD.BackColor = System.Drawing.Color.Gainsboro
        Me.lblD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblD.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD.Location = New System.Drawing.Point(96, 67)
        Me.lblD.Name = "lblD"
        Me.lblD.Size = New System.Drawing.Size(17, 19)
        Me.lblD.TabIndex = 48
        Me.lblD.Text = "D"
        Me.lblD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS
        '
        Me.lblS.BackColor = System.Drawing.Color.Gainsboro
        Me.lblS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblS.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS.Location = New System.Drawing.Point(75, 67)
        Me.lblS.Name = "lblS"
        Me.lblS.Size = New System.Drawing.Size(17, 19)
        Me.lblS.TabIndex = 47
        Me.lblS.Text = "S"
        Me.lblS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJ
        '
        Me.lblJ.BackColor = System.Drawing.Color.Gainsboro
        Me.lblJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblJ.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJ.Location = New System.Drawing.Point(180, 67)
        Me.lblJ.Name = "lblJ"
        Me.lblJ.Size = New System.Drawing.Size(17, 19)
        Me.lblJ.TabIndex = 46
        Me.lblJ.Text = "J"
        Me.lblJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF
        '
        Me.lblF.BackColor = System.Drawing.Color.Gainsboro
        Me.lblF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblF.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF.Location = New System.Drawing.Point(117, 67)
        Me.lblF.Name = "lblF"
        Me.lblF.Size = New System.Drawing.Size(17, 19)
        Me.lblF.TabIndex = 45
        Me.lblF.Text = "F"
        Me.lblF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA
        '
        Me.lblA.BackColor = System.Drawing.Color.Gainsboro
        Me.lblA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA.Location = New System.Drawing.Point(54, 67)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(17, 19)
        Me.lblA.TabIndex = 44
        Me.lblA.Text = "A"
        Me.lblA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL
        '
        Me.lblL.BackColor = System.Drawing.Color.Gainsboro
        Me.lblL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL.Location = New System.Drawing.Point(222, 67)
        Me.lblL.Name = "lblL"
        Me.lblL.Size = New System.Drawing.Size(17, 19)
        Me.lblL.TabIndex = 50
        Me.lblL.Text = "L"
        Me.lblL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSemiColon
        '
        Me.lblSemiColon.BackColor = System.Drawing.Color.Gainsboro
        Me.lblSemiColon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSemiColon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSemiColon.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSemiColon.Location = New System.Drawing.Point(243, 67)
        Me.lblSemiColon.Name = "lblSemiColon"
        Me.lblSemiColon.Size = New System.Drawing.Size(17, 19)
        Me.lblSemiColon.TabIndex = 51
        Me.lblSemiColon.Text = ";"
        Me.lblSemiColon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPercentDisplay
        '
        Me.lblPercentDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPercentDisplay.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentDisplay.ForeColor = System.Drawing.Color.Red
        Me.lblPercentDisplay.Location = New System.Drawing.Point(0, 186)
        Me.lblPercentDisplay.Name = "lblPercentDisplay"
        Me.lblPercentDisplay.Size = New System.Drawing.Size(338, 20)
        Me.lblPercentDisplay.TabIndex = 97
        Me.lblPercentDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyStatisticDisplay
        '
        Me.Controls.Add(Me.lblPercentDisplay)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Name = "KeyStatisticDisplay"
        Me.Size = New System.Drawing.Size(338, 206)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
