<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KeyBoardDisplay
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gbKeyboard = New System.Windows.Forms.GroupBox
        Me.lbl187 = New System.Windows.Forms.Label
        Me.lbl192 = New System.Windows.Forms.Label
        Me.lbl189 = New System.Windows.Forms.Label
        Me.lbl54 = New System.Windows.Forms.Label
        Me.lbl53 = New System.Windows.Forms.Label
        Me.lbl56 = New System.Windows.Forms.Label
        Me.lbl51 = New System.Windows.Forms.Label
        Me.lbl50 = New System.Windows.Forms.Label
        Me.lbl55 = New System.Windows.Forms.Label
        Me.lbl52 = New System.Windows.Forms.Label
        Me.lbl49 = New System.Windows.Forms.Label
        Me.lbl57 = New System.Windows.Forms.Label
        Me.lbl48 = New System.Windows.Forms.Label
        Me.lbl220 = New System.Windows.Forms.Label
        Me.lbl221 = New System.Windows.Forms.Label
        Me.lbl9 = New System.Windows.Forms.Label
        Me.lbl219 = New System.Windows.Forms.Label
        Me.lbl89 = New System.Windows.Forms.Label
        Me.lbl84 = New System.Windows.Forms.Label
        Me.lbl73 = New System.Windows.Forms.Label
        Me.lbl69 = New System.Windows.Forms.Label
        Me.lbl87 = New System.Windows.Forms.Label
        Me.lbl85 = New System.Windows.Forms.Label
        Me.lbl82 = New System.Windows.Forms.Label
        Me.lbl81 = New System.Windows.Forms.Label
        Me.lbl79 = New System.Windows.Forms.Label
        Me.lbl80 = New System.Windows.Forms.Label
        Me.lbl17a = New System.Windows.Forms.Label
        Me.lbl17 = New System.Windows.Forms.Label
        Me.lbl32 = New System.Windows.Forms.Label
        Me.lbl18 = New System.Windows.Forms.Label
        Me.lbl18a = New System.Windows.Forms.Label
        Me.lbl16a = New System.Windows.Forms.Label
        Me.lbl16 = New System.Windows.Forms.Label
        Me.lbl78 = New System.Windows.Forms.Label
        Me.lbl66 = New System.Windows.Forms.Label
        Me.lbl188 = New System.Windows.Forms.Label
        Me.lbl67 = New System.Windows.Forms.Label
        Me.lbl88 = New System.Windows.Forms.Label
        Me.lbl77 = New System.Windows.Forms.Label
        Me.lbl86 = New System.Windows.Forms.Label
        Me.lbl90 = New System.Windows.Forms.Label
        Me.lbl190 = New System.Windows.Forms.Label
        Me.lbl191 = New System.Windows.Forms.Label
        Me.lbl13 = New System.Windows.Forms.Label
        Me.lbl20 = New System.Windows.Forms.Label
        Me.lbl222 = New System.Windows.Forms.Label
        Me.lbl72 = New System.Windows.Forms.Label
        Me.lbl71 = New System.Windows.Forms.Label
        Me.lbl75 = New System.Windows.Forms.Label
        Me.lbl68 = New System.Windows.Forms.Label
        Me.lbl83 = New System.Windows.Forms.Label
        Me.lbl74 = New System.Windows.Forms.Label
        Me.lbl70 = New System.Windows.Forms.Label
        Me.lbl65 = New System.Windows.Forms.Label
        Me.lbl76 = New System.Windows.Forms.Label
        Me.lbl186 = New System.Windows.Forms.Label
        Me.gbKeyboard.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbKeyboard
        '
        Me.gbKeyboard.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gbKeyboard.Controls.Add(Me.lbl187)
        Me.gbKeyboard.Controls.Add(Me.lbl192)
        Me.gbKeyboard.Controls.Add(Me.lbl189)
        Me.gbKeyboard.Controls.Add(Me.lbl54)
        Me.gbKeyboard.Controls.Add(Me.lbl53)
        Me.gbKeyboard.Controls.Add(Me.lbl56)
        Me.gbKeyboard.Controls.Add(Me.lbl51)
        Me.gbKeyboard.Controls.Add(Me.lbl50)
        Me.gbKeyboard.Controls.Add(Me.lbl55)
        Me.gbKeyboard.Controls.Add(Me.lbl52)
        Me.gbKeyboard.Controls.Add(Me.lbl49)
        Me.gbKeyboard.Controls.Add(Me.lbl57)
        Me.gbKeyboard.Controls.Add(Me.lbl48)
        Me.gbKeyboard.Controls.Add(Me.lbl220)
        Me.gbKeyboard.Controls.Add(Me.lbl221)
        Me.gbKeyboard.Controls.Add(Me.lbl9)
        Me.gbKeyboard.Controls.Add(Me.lbl219)
        Me.gbKeyboard.Controls.Add(Me.lbl89)
        Me.gbKeyboard.Controls.Add(Me.lbl84)
        Me.gbKeyboard.Controls.Add(Me.lbl73)
        Me.gbKeyboard.Controls.Add(Me.lbl69)
        Me.gbKeyboard.Controls.Add(Me.lbl87)
        Me.gbKeyboard.Controls.Add(Me.lbl85)
        Me.gbKeyboard.Controls.Add(Me.lbl82)
        Me.gbKeyboard.Controls.Add(Me.lbl81)
        Me.gbKeyboard.Controls.Add(Me.lbl79)
        Me.gbKeyboard.Controls.Add(Me.lbl80)
        Me.gbKeyboard.Controls.Add(Me.lbl17a)
        Me.gbKeyboard.Controls.Add(Me.lbl17)
        Me.gbKeyboard.Controls.Add(Me.lbl32)
        Me.gbKeyboard.Controls.Add(Me.lbl18)
        Me.gbKeyboard.Controls.Add(Me.lbl18a)
        Me.gbKeyboard.Controls.Add(Me.lbl16a)
        Me.gbKeyboard.Controls.Add(Me.lbl16)
        Me.gbKeyboard.Controls.Add(Me.lbl78)
        Me.gbKeyboard.Controls.Add(Me.lbl66)
        Me.gbKeyboard.Controls.Add(Me.lbl188)
        Me.gbKeyboard.Controls.Add(Me.lbl67)
        Me.gbKeyboard.Controls.Add(Me.lbl88)
        Me.gbKeyboard.Controls.Add(Me.lbl77)
        Me.gbKeyboard.Controls.Add(Me.lbl86)
        Me.gbKeyboard.Controls.Add(Me.lbl90)
        Me.gbKeyboard.Controls.Add(Me.lbl190)
        Me.gbKeyboard.Controls.Add(Me.lbl191)
        Me.gbKeyboard.Controls.Add(Me.lbl13)
        Me.gbKeyboard.Controls.Add(Me.lbl20)
        Me.gbKeyboard.Controls.Add(Me.lbl222)
        Me.gbKeyboard.Controls.Add(Me.lbl72)
        Me.gbKeyboard.Controls.Add(Me.lbl71)
        Me.gbKeyboard.Controls.Add(Me.lbl75)
        Me.gbKeyboard.Controls.Add(Me.lbl68)
        Me.gbKeyboard.Controls.Add(Me.lbl83)
        Me.gbKeyboard.Controls.Add(Me.lbl74)
        Me.gbKeyboard.Controls.Add(Me.lbl70)
        Me.gbKeyboard.Controls.Add(Me.lbl65)
        Me.gbKeyboard.Controls.Add(Me.lbl76)
        Me.gbKeyboard.Controls.Add(Me.lbl186)
        Me.gbKeyboard.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbKeyboard.Location = New System.Drawing.Point(0, 0)
        Me.gbKeyboard.Name = "gbKeyboard"
        Me.gbKeyboard.Size = New System.Drawing.Size(338, 141)
        Me.gbKeyboard.TabIndex = 98
        Me.gbKeyboard.TabStop = False
        Me.gbKeyboard.Text = "Individual Key (%)"
        '
        'lbl187
        '
        Me.lbl187.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl187.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl187.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl187.Location = New System.Drawing.Point(281, 21)
        Me.lbl187.Name = "lbl187"
        Me.lbl187.Size = New System.Drawing.Size(17, 19)
        Me.lbl187.TabIndex = 108
        Me.lbl187.Text = "="
        Me.lbl187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl192
        '
        Me.lbl192.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl192.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl192.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl192.Location = New System.Drawing.Point(10, 21)
        Me.lbl192.Name = "lbl192"
        Me.lbl192.Size = New System.Drawing.Size(17, 19)
        Me.lbl192.TabIndex = 107
        Me.lbl192.Text = "`"
        Me.lbl192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl189
        '
        Me.lbl189.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl189.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl189.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl189.Location = New System.Drawing.Point(259, 21)
        Me.lbl189.Name = "lbl189"
        Me.lbl189.Size = New System.Drawing.Size(17, 19)
        Me.lbl189.TabIndex = 106
        Me.lbl189.Text = "-"
        Me.lbl189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl54
        '
        Me.lbl54.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl54.Location = New System.Drawing.Point(149, 21)
        Me.lbl54.Name = "lbl54"
        Me.lbl54.Size = New System.Drawing.Size(17, 19)
        Me.lbl54.TabIndex = 105
        Me.lbl54.Text = "6"
        Me.lbl54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl53
        '
        Me.lbl53.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl53.Location = New System.Drawing.Point(127, 21)
        Me.lbl53.Name = "lbl53"
        Me.lbl53.Size = New System.Drawing.Size(17, 19)
        Me.lbl53.TabIndex = 104
        Me.lbl53.Text = "5"
        Me.lbl53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl56
        '
        Me.lbl56.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl56.Location = New System.Drawing.Point(193, 21)
        Me.lbl56.Name = "lbl56"
        Me.lbl56.Size = New System.Drawing.Size(17, 19)
        Me.lbl56.TabIndex = 101
        Me.lbl56.Text = "8"
        Me.lbl56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl51
        '
        Me.lbl51.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl51.Location = New System.Drawing.Point(82, 21)
        Me.lbl51.Name = "lbl51"
        Me.lbl51.Size = New System.Drawing.Size(17, 19)
        Me.lbl51.TabIndex = 100
        Me.lbl51.Text = "3"
        Me.lbl51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl50
        '
        Me.lbl50.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl50.Location = New System.Drawing.Point(59, 21)
        Me.lbl50.Name = "lbl50"
        Me.lbl50.Size = New System.Drawing.Size(17, 19)
        Me.lbl50.TabIndex = 99
        Me.lbl50.Text = "2"
        Me.lbl50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl55
        '
        Me.lbl55.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl55.Location = New System.Drawing.Point(171, 21)
        Me.lbl55.Name = "lbl55"
        Me.lbl55.Size = New System.Drawing.Size(17, 19)
        Me.lbl55.TabIndex = 98
        Me.lbl55.Text = "7"
        Me.lbl55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl52
        '
        Me.lbl52.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl52.Location = New System.Drawing.Point(105, 21)
        Me.lbl52.Name = "lbl52"
        Me.lbl52.Size = New System.Drawing.Size(17, 19)
        Me.lbl52.TabIndex = 97
        Me.lbl52.Text = "4"
        Me.lbl52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl49
        '
        Me.lbl49.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49.Location = New System.Drawing.Point(35, 21)
        Me.lbl49.Name = "lbl49"
        Me.lbl49.Size = New System.Drawing.Size(17, 19)
        Me.lbl49.TabIndex = 96
        Me.lbl49.Text = "1"
        Me.lbl49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl57
        '
        Me.lbl57.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl57.Location = New System.Drawing.Point(215, 21)
        Me.lbl57.Name = "lbl57"
        Me.lbl57.Size = New System.Drawing.Size(17, 19)
        Me.lbl57.TabIndex = 102
        Me.lbl57.Text = "9"
        Me.lbl57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48
        '
        Me.lbl48.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48.Location = New System.Drawing.Point(237, 21)
        Me.lbl48.Name = "lbl48"
        Me.lbl48.Size = New System.Drawing.Size(17, 19)
        Me.lbl48.TabIndex = 103
        Me.lbl48.Text = "0"
        Me.lbl48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl220
        '
        Me.lbl220.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl220.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl220.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl220.Location = New System.Drawing.Point(311, 43)
        Me.lbl220.Name = "lbl220"
        Me.lbl220.Size = New System.Drawing.Size(17, 19)
        Me.lbl220.TabIndex = 95
        Me.lbl220.Text = "\"
        Me.lbl220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl221
        '
        Me.lbl221.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl221.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl221.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl221.Location = New System.Drawing.Point(290, 43)
        Me.lbl221.Name = "lbl221"
        Me.lbl221.Size = New System.Drawing.Size(17, 19)
        Me.lbl221.TabIndex = 94
        Me.lbl221.Text = "]"
        Me.lbl221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9
        '
        Me.lbl9.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.Location = New System.Drawing.Point(10, 43)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(32, 19)
        Me.lbl9.TabIndex = 93
        Me.lbl9.Text = "Tab"
        Me.lbl9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl219
        '
        Me.lbl219.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl219.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl219.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl219.Location = New System.Drawing.Point(269, 43)
        Me.lbl219.Name = "lbl219"
        Me.lbl219.Size = New System.Drawing.Size(17, 19)
        Me.lbl219.TabIndex = 92
        Me.lbl219.Text = "["
        Me.lbl219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl89
        '
        Me.lbl89.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl89.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl89.Location = New System.Drawing.Point(157, 43)
        Me.lbl89.Name = "lbl89"
        Me.lbl89.Size = New System.Drawing.Size(17, 19)
        Me.lbl89.TabIndex = 91
        Me.lbl89.Text = "Y"
        Me.lbl89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl84
        '
        Me.lbl84.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl84.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl84.Location = New System.Drawing.Point(135, 43)
        Me.lbl84.Name = "lbl84"
        Me.lbl84.Size = New System.Drawing.Size(17, 19)
        Me.lbl84.TabIndex = 90
        Me.lbl84.Text = "T"
        Me.lbl84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl73
        '
        Me.lbl73.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl73.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl73.Location = New System.Drawing.Point(201, 43)
        Me.lbl73.Name = "lbl73"
        Me.lbl73.Size = New System.Drawing.Size(17, 19)
        Me.lbl73.TabIndex = 87
        Me.lbl73.Text = "I"
        Me.lbl73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl69
        '
        Me.lbl69.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl69.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl69.Location = New System.Drawing.Point(91, 43)
        Me.lbl69.Name = "lbl69"
        Me.lbl69.Size = New System.Drawing.Size(17, 19)
        Me.lbl69.TabIndex = 86
        Me.lbl69.Text = "E"
        Me.lbl69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl87
        '
        Me.lbl87.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl87.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl87.Location = New System.Drawing.Point(69, 43)
        Me.lbl87.Name = "lbl87"
        Me.lbl87.Size = New System.Drawing.Size(17, 19)
        Me.lbl87.TabIndex = 85
        Me.lbl87.Text = "W"
        Me.lbl87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl85
        '
        Me.lbl85.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl85.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl85.Location = New System.Drawing.Point(179, 43)
        Me.lbl85.Name = "lbl85"
        Me.lbl85.Size = New System.Drawing.Size(17, 19)
        Me.lbl85.TabIndex = 84
        Me.lbl85.Text = "U"
        Me.lbl85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl82
        '
        Me.lbl82.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl82.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl82.Location = New System.Drawing.Point(113, 43)
        Me.lbl82.Name = "lbl82"
        Me.lbl82.Size = New System.Drawing.Size(17, 19)
        Me.lbl82.TabIndex = 83
        Me.lbl82.Text = "R"
        Me.lbl82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl81
        '
        Me.lbl81.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl81.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl81.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl81.Location = New System.Drawing.Point(47, 43)
        Me.lbl81.Name = "lbl81"
        Me.lbl81.Size = New System.Drawing.Size(17, 19)
        Me.lbl81.TabIndex = 82
        Me.lbl81.Text = "Q"
        Me.lbl81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl79
        '
        Me.lbl79.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl79.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl79.Location = New System.Drawing.Point(223, 43)
        Me.lbl79.Name = "lbl79"
        Me.lbl79.Size = New System.Drawing.Size(17, 19)
        Me.lbl79.TabIndex = 88
        Me.lbl79.Text = "O"
        Me.lbl79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl80
        '
        Me.lbl80.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl80.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl80.Location = New System.Drawing.Point(246, 43)
        Me.lbl80.Name = "lbl80"
        Me.lbl80.Size = New System.Drawing.Size(17, 19)
        Me.lbl80.TabIndex = 89
        Me.lbl80.Text = "P"
        Me.lbl80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17a
        '
        Me.lbl17a.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl17a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl17a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl17a.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17a.Location = New System.Drawing.Point(293, 115)
        Me.lbl17a.Name = "lbl17a"
        Me.lbl17a.Size = New System.Drawing.Size(35, 19)
        Me.lbl17a.TabIndex = 81
        Me.lbl17a.Text = "Ctrl"
        Me.lbl17a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17
        '
        Me.lbl17.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17.Location = New System.Drawing.Point(10, 115)
        Me.lbl17.Name = "lbl17"
        Me.lbl17.Size = New System.Drawing.Size(40, 19)
        Me.lbl17.TabIndex = 80
        Me.lbl17.Text = "Ctrl"
        Me.lbl17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32
        '
        Me.lbl32.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32.Location = New System.Drawing.Point(94, 115)
        Me.lbl32.Name = "lbl32"
        Me.lbl32.Size = New System.Drawing.Size(154, 19)
        Me.lbl32.TabIndex = 71
        Me.lbl32.Text = "Space"
        Me.lbl32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18
        '
        Me.lbl18.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18.Location = New System.Drawing.Point(56, 115)
        Me.lbl18.Name = "lbl18"
        Me.lbl18.Size = New System.Drawing.Size(32, 19)
        Me.lbl18.TabIndex = 70
        Me.lbl18.Text = "Alt"
        Me.lbl18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18a
        '
        Me.lbl18a.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl18a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl18a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl18a.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18a.Location = New System.Drawing.Point(254, 115)
        Me.lbl18a.Name = "lbl18a"
        Me.lbl18a.Size = New System.Drawing.Size(32, 19)
        Me.lbl18a.TabIndex = 77
        Me.lbl18a.Text = "Alt"
        Me.lbl18a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16a
        '
        Me.lbl16a.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl16a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl16a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl16a.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16a.Location = New System.Drawing.Point(285, 91)
        Me.lbl16a.Name = "lbl16a"
        Me.lbl16a.Size = New System.Drawing.Size(43, 19)
        Me.lbl16a.TabIndex = 69
        Me.lbl16a.Text = "Shift"
        Me.lbl16a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16
        '
        Me.lbl16.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16.Location = New System.Drawing.Point(10, 91)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Size = New System.Drawing.Size(48, 19)
        Me.lbl16.TabIndex = 68
        Me.lbl16.Text = "Shift"
        Me.lbl16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl78
        '
        Me.lbl78.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl78.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl78.Location = New System.Drawing.Point(173, 91)
        Me.lbl78.Name = "lbl78"
        Me.lbl78.Size = New System.Drawing.Size(17, 19)
        Me.lbl78.TabIndex = 66
        Me.lbl78.Text = "N"
        Me.lbl78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl66
        '
        Me.lbl66.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl66.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl66.Location = New System.Drawing.Point(151, 91)
        Me.lbl66.Name = "lbl66"
        Me.lbl66.Size = New System.Drawing.Size(17, 19)
        Me.lbl66.TabIndex = 65
        Me.lbl66.Text = "B"
        Me.lbl66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl188
        '
        Me.lbl188.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl188.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl188.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl188.Location = New System.Drawing.Point(217, 91)
        Me.lbl188.Name = "lbl188"
        Me.lbl188.Size = New System.Drawing.Size(17, 19)
        Me.lbl188.TabIndex = 62
        Me.lbl188.Text = ","
        Me.lbl188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl67
        '
        Me.lbl67.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl67.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl67.Location = New System.Drawing.Point(107, 91)
        Me.lbl67.Name = "lbl67"
        Me.lbl67.Size = New System.Drawing.Size(17, 19)
        Me.lbl67.TabIndex = 61
        Me.lbl67.Text = "C"
        Me.lbl67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl88
        '
        Me.lbl88.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl88.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl88.Location = New System.Drawing.Point(85, 91)
        Me.lbl88.Name = "lbl88"
        Me.lbl88.Size = New System.Drawing.Size(17, 19)
        Me.lbl88.TabIndex = 60
        Me.lbl88.Text = "X"
        Me.lbl88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl77
        '
        Me.lbl77.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl77.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl77.Location = New System.Drawing.Point(195, 91)
        Me.lbl77.Name = "lbl77"
        Me.lbl77.Size = New System.Drawing.Size(17, 19)
        Me.lbl77.TabIndex = 59
        Me.lbl77.Text = "M"
        Me.lbl77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl86
        '
        Me.lbl86.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl86.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl86.Location = New System.Drawing.Point(129, 91)
        Me.lbl86.Name = "lbl86"
        Me.lbl86.Size = New System.Drawing.Size(17, 19)
        Me.lbl86.TabIndex = 58
        Me.lbl86.Text = "V"
        Me.lbl86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl90
        '
        Me.lbl90.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl90.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl90.Location = New System.Drawing.Point(63, 91)
        Me.lbl90.Name = "lbl90"
        Me.lbl90.Size = New System.Drawing.Size(17, 19)
        Me.lbl90.TabIndex = 57
        Me.lbl90.Text = "Z"
        Me.lbl90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl190
        '
        Me.lbl190.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl190.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl190.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl190.Location = New System.Drawing.Point(239, 91)
        Me.lbl190.Name = "lbl190"
        Me.lbl190.Size = New System.Drawing.Size(17, 19)
        Me.lbl190.TabIndex = 63
        Me.lbl190.Text = "."
        Me.lbl190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl191
        '
        Me.lbl191.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl191.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl191.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl191.Location = New System.Drawing.Point(261, 91)
        Me.lbl191.Name = "lbl191"
        Me.lbl191.Size = New System.Drawing.Size(17, 19)
        Me.lbl191.TabIndex = 64
        Me.lbl191.Text = "/"
        Me.lbl191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13
        '
        Me.lbl13.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13.Location = New System.Drawing.Point(285, 67)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(43, 19)
        Me.lbl13.TabIndex = 56
        Me.lbl13.Text = "Enter"
        Me.lbl13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20
        '
        Me.lbl20.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20.Location = New System.Drawing.Point(10, 67)
        Me.lbl20.Name = "lbl20"
        Me.lbl20.Size = New System.Drawing.Size(40, 19)
        Me.lbl20.TabIndex = 55
        Me.lbl20.Text = "Caps"
        Me.lbl20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl222
        '
        Me.lbl222.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl222.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl222.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl222.Location = New System.Drawing.Point(264, 67)
        Me.lbl222.Name = "lbl222"
        Me.lbl222.Size = New System.Drawing.Size(17, 19)
        Me.lbl222.TabIndex = 54
        Me.lbl222.Text = "'"
        Me.lbl222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl72
        '
        Me.lbl72.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl72.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl72.Location = New System.Drawing.Point(159, 67)
        Me.lbl72.Name = "lbl72"
        Me.lbl72.Size = New System.Drawing.Size(17, 19)
        Me.lbl72.TabIndex = 53
        Me.lbl72.Text = "H"
        Me.lbl72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl71
        '
        Me.lbl71.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl71.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl71.Location = New System.Drawing.Point(138, 67)
        Me.lbl71.Name = "lbl71"
        Me.lbl71.Size = New System.Drawing.Size(17, 19)
        Me.lbl71.TabIndex = 52
        Me.lbl71.Text = "G"
        Me.lbl71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl75
        '
        Me.lbl75.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl75.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl75.Location = New System.Drawing.Point(201, 67)
        Me.lbl75.Name = "lbl75"
        Me.lbl75.Size = New System.Drawing.Size(17, 19)
        Me.lbl75.TabIndex = 49
        Me.lbl75.Text = "K"
        Me.lbl75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl68
        '
        Me.lbl68.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl68.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl68.Location = New System.Drawing.Point(96, 67)
        Me.lbl68.Name = "lbl68"
        Me.lbl68.Size = New System.Drawing.Size(17, 19)
        Me.lbl68.TabIndex = 48
        Me.lbl68.Text = "D"
        Me.lbl68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl83
        '
        Me.lbl83.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl83.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl83.Location = New System.Drawing.Point(75, 67)
        Me.lbl83.Name = "lbl83"
        Me.lbl83.Size = New System.Drawing.Size(17, 19)
        Me.lbl83.TabIndex = 47
        Me.lbl83.Text = "S"
        Me.lbl83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl74
        '
        Me.lbl74.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl74.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl74.Location = New System.Drawing.Point(180, 67)
        Me.lbl74.Name = "lbl74"
        Me.lbl74.Size = New System.Drawing.Size(17, 19)
        Me.lbl74.TabIndex = 46
        Me.lbl74.Text = "J"
        Me.lbl74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl70
        '
        Me.lbl70.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl70.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl70.Location = New System.Drawing.Point(117, 67)
        Me.lbl70.Name = "lbl70"
        Me.lbl70.Size = New System.Drawing.Size(17, 19)
        Me.lbl70.TabIndex = 45
        Me.lbl70.Text = "F"
        Me.lbl70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl65
        '
        Me.lbl65.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl65.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl65.Location = New System.Drawing.Point(54, 67)
        Me.lbl65.Name = "lbl65"
        Me.lbl65.Size = New System.Drawing.Size(17, 19)
        Me.lbl65.TabIndex = 44
        Me.lbl65.Text = "A"
        Me.lbl65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl76
        '
        Me.lbl76.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl76.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl76.Location = New System.Drawing.Point(222, 67)
        Me.lbl76.Name = "lbl76"
        Me.lbl76.Size = New System.Drawing.Size(17, 19)
        Me.lbl76.TabIndex = 50
        Me.lbl76.Text = "L"
        Me.lbl76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl186
        '
        Me.lbl186.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl186.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl186.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl186.Location = New System.Drawing.Point(243, 67)
        Me.lbl186.Name = "lbl186"
        Me.lbl186.Size = New System.Drawing.Size(17, 19)
        Me.lbl186.TabIndex = 51
        Me.lbl186.Text = ";"
        Me.lbl186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyBoardDisplay
        '
        Me.Controls.Add(Me.gbKeyboard)
        Me.Name = "KeyBoardDisplay"
        Me.Size = New System.Drawing.Size(339, 142)
        Me.gbKeyboard.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbKeyboard As System.Windows.Forms.GroupBox
    Friend WithEvents lbl192 As System.Windows.Forms.Label
    Friend WithEvents lbl49 As System.Windows.Forms.Label
    Friend WithEvents lbl54 As System.Windows.Forms.Label
    Friend WithEvents lbl53 As System.Windows.Forms.Label
    Friend WithEvents lbl56 As System.Windows.Forms.Label
    Friend WithEvents lbl51 As System.Windows.Forms.Label
    Friend WithEvents lbl50 As System.Windows.Forms.Label
    Friend WithEvents lbl55 As System.Windows.Forms.Label
    Friend WithEvents lbl52 As System.Windows.Forms.Label
    Friend WithEvents lbl57 As System.Windows.Forms.Label
    Friend WithEvents lbl48 As System.Windows.Forms.Label
    Friend WithEvents lbl187 As System.Windows.Forms.Label
    Friend WithEvents lbl189 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lbl81 As System.Windows.Forms.Label
    Friend WithEvents lbl69 As System.Windows.Forms.Label
    Friend WithEvents lbl87 As System.Windows.Forms.Label
    Friend WithEvents lbl89 As System.Windows.Forms.Label
    Friend WithEvents lbl84 As System.Windows.Forms.Label
    Friend WithEvents lbl82 As System.Windows.Forms.Label
    Friend WithEvents lbl73 As System.Windows.Forms.Label
    Friend WithEvents lbl85 As System.Windows.Forms.Label
    Friend WithEvents lbl79 As System.Windows.Forms.Label
    Friend WithEvents lbl219 As System.Windows.Forms.Label
    Friend WithEvents lbl80 As System.Windows.Forms.Label
    Friend WithEvents lbl221 As System.Windows.Forms.Label
    Friend WithEvents lbl220 As System.Windows.Forms.Label
    Friend WithEvents lbl20 As System.Windows.Forms.Label
    Friend WithEvents lbl65 As System.Windows.Forms.Label
    Friend WithEvents lbl83 As System.Windows.Forms.Label
    Friend WithEvents lbl68 As System.Windows.Forms.Label
    Friend WithEvents lbl70 As System.Windows.Forms.Label
    Friend WithEvents lbl72 As System.Windows.Forms.Label
    Friend WithEvents lbl71 As System.Windows.Forms.Label
    Friend WithEvents lbl75 As System.Windows.Forms.Label
    Friend WithEvents lbl74 As System.Windows.Forms.Label
    Friend WithEvents lbl76 As System.Windows.Forms.Label
    Friend WithEvents lbl186 As System.Windows.Forms.Label
    Friend WithEvents lbl222 As System.Windows.Forms.Label
    Friend WithEvents lbl13 As System.Windows.Forms.Label
    Friend WithEvents lbl16a As System.Windows.Forms.Label
    Friend WithEvents lbl16 As System.Windows.Forms.Label
    Friend WithEvents lbl67 As System.Windows.Forms.Label
    Friend WithEvents lbl88 As System.Windows.Forms.Label
    Friend WithEvents lbl90 As System.Windows.Forms.Label
    Friend WithEvents lbl66 As System.Windows.Forms.Label
    Friend WithEvents lbl86 As System.Windows.Forms.Label
    Friend WithEvents lbl78 As System.Windows.Forms.Label
    Friend WithEvents lbl77 As System.Windows.Forms.Label
    Friend WithEvents lbl188 As System.Windows.Forms.Label
    Friend WithEvents lbl190 As System.Windows.Forms.Label
    Friend WithEvents lbl191 As System.Windows.Forms.Label
    Friend WithEvents lbl17 As System.Windows.Forms.Label
    Friend WithEvents lbl18 As System.Windows.Forms.Label
    Friend WithEvents lbl17a As System.Windows.Forms.Label
    Friend WithEvents lbl32 As System.Windows.Forms.Label
    Friend WithEvents lbl18a As System.Windows.Forms.Label

End Class
