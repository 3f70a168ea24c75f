Partial Class frmMain
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'Frame5
        '
        Me.Frame5.Size = New System.Drawing.Size(218, 136)
        Me.Frame5.TabIndex = 67
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "Servo Command"
        '
        '_Check1_11
        '
        Me._Check1_11.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_11, CType(11, Short))
        Me._Check1_11.Location = New System.Drawing.Point(111, 78)
        Me._Check1_11.Name = "_Check1_11"
        Me._Check1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_11.Size = New System.Drawing.Size(105, 17)
        Me._Check1_11.TabIndex = 214
        Me._Check1_11.Text = "ABS Reset"
        Me._Check1_11.UseVisualStyleBackColor = False
        '
        '_Check1_0
        '
        Me._Check1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_0, CType(0, Short))
        Me._Check1_0.Location = New System.Drawing.Point(8, 16)
        Me._Check1_0.Name = "_Check1_0"
        Me._Check1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_0.Size = New System.Drawing.Size(97, 17)
        Me._Check1_0.TabIndex = 168
        Me._Check1_0.Text = "Servo ON"
        Me._Check1_0.UseVisualStyleBackColor = False
        '
        '_Check1_10
        '
        Me._Check1_10.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_10, CType(10, Short))
        Me._Check1_10.Location = New System.Drawing.Point(111, 62)
        Me._Check1_10.Name = "_Check1_10"
        Me._Check1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_10.Size = New System.Drawing.Size(105, 17)
        Me._Check1_10.TabIndex = 166
        Me._Check1_10.Text = "Position Reset"
        Me._Check1_10.UseVisualStyleBackColor = False
        '
        '_Check1_9
        '
        Me._Check1_9.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_9, CType(9, Short))
        Me._Check1_9.Location = New System.Drawing.Point(111, 46)
        Me._Check1_9.Name = "_Check1_9"
        Me._Check1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_9.Size = New System.Drawing.Size(81, 17)
        Me._Check1_9.TabIndex = 165
        Me._Check1_9.Text = "Home Arm"
        Me._Check1_9.UseVisualStyleBackColor = False
        '
        '_Command12_0
        '
        Me._Command12_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command12_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command12_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command12.SetIndex(Me._Command12_0, CType(0, Short))
        Me._Command12_0.Location = New System.Drawing.Point(111, 104)
        Me._Command12_0.Name = "_Command12_0"
        Me._Command12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command12_0.Size = New System.Drawing.Size(81, 25)
        Me._Command12_0.TabIndex = 68
        Me._Command12_0.Text = "SET"
        Me._Command12_0.UseVisualStyleBackColor = False
        '
        '_Check1_8
        '
        Me._Check1_8.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_8, CType(8, Short))
        Me._Check1_8.Location = New System.Drawing.Point(111, 30)
        Me._Check1_8.Name = "_Check1_8"
        Me._Check1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_8.Size = New System.Drawing.Size(97, 17)
        Me._Check1_8.TabIndex = 164
        Me._Check1_8.Text = "Gain Change"
        Me._Check1_8.UseVisualStyleBackColor = False
        '
        '_Check1_7
        '
        Me._Check1_7.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_7, CType(7, Short))
        Me._Check1_7.Location = New System.Drawing.Point(111, 14)
        Me._Check1_7.Name = "_Check1_7"
        Me._Check1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_7.Size = New System.Drawing.Size(105, 17)
        Me._Check1_7.TabIndex = 163
        Me._Check1_7.Text = "Accel Limit ON"
        Me._Check1_7.UseVisualStyleBackColor = False
        '
        '_Check1_6
        '
        Me._Check1_6.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_6, CType(6, Short))
        Me._Check1_6.Location = New System.Drawing.Point(8, 112)
        Me._Check1_6.Name = "_Check1_6"
        Me._Check1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_6.Size = New System.Drawing.Size(81, 17)
        Me._Check1_6.TabIndex = 162
        Me._Check1_6.Text = "Direction"
        Me._Check1_6.UseVisualStyleBackColor = False
        '
        '_Check1_5
        '
        Me._Check1_5.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_5, CType(5, Short))
        Me._Check1_5.Location = New System.Drawing.Point(8, 96)
        Me._Check1_5.Name = "_Check1_5"
        Me._Check1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_5.Size = New System.Drawing.Size(97, 17)
        Me._Check1_5.TabIndex = 161
        Me._Check1_5.Text = "Smooth Stop"
        Me._Check1_5.UseVisualStyleBackColor = False
        '
        '_Check1_4
        '
        Me._Check1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_4, CType(4, Short))
        Me._Check1_4.Location = New System.Drawing.Point(8, 80)
        Me._Check1_4.Name = "_Check1_4"
        Me._Check1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_4.Size = New System.Drawing.Size(89, 17)
        Me._Check1_4.TabIndex = 160
        Me._Check1_4.Text = "Hard Stop"
        Me._Check1_4.UseVisualStyleBackColor = False
        '
        '_Check1_3
        '
        Me._Check1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_3, CType(3, Short))
        Me._Check1_3.Location = New System.Drawing.Point(8, 64)
        Me._Check1_3.Name = "_Check1_3"
        Me._Check1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_3.Size = New System.Drawing.Size(97, 17)
        Me._Check1_3.TabIndex = 159
        Me._Check1_3.Text = "Clear Alarm"
        Me._Check1_3.UseVisualStyleBackColor = False
        '
        '_Check1_2
        '
        Me._Check1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_2, CType(2, Short))
        Me._Check1_2.Location = New System.Drawing.Point(8, 48)
        Me._Check1_2.Name = "_Check1_2"
        Me._Check1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_2.Size = New System.Drawing.Size(97, 17)
        Me._Check1_2.TabIndex = 158
        Me._Check1_2.Text = "Clear P-Error"
        Me._Check1_2.UseVisualStyleBackColor = False
        '
        '_Check1_1
        '
        Me._Check1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_1, CType(1, Short))
        Me._Check1_1.Location = New System.Drawing.Point(8, 32)
        Me._Check1_1.Name = "_Check1_1"
        Me._Check1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_1.Size = New System.Drawing.Size(97, 17)
        Me._Check1_1.TabIndex = 157
        Me._Check1_1.Text = "Start Profile"
        Me._Check1_1.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(442, 8)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(105, 33)
        Me.Command1.TabIndex = 1
        Me.Command1.Text = "START"
        Me.Command1.UseVisualStyleBackColor = False
        '
        '_LblNetData_2
        '
        Me._LblNetData_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblNetData_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LblNetData_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblNetData_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNetData.SetIndex(Me._LblNetData_2, CType(2, Short))
        Me._LblNetData_2.Location = New System.Drawing.Point(278, 67)
        Me._LblNetData_2.Name = "_LblNetData_2"
        Me._LblNetData_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblNetData_2.Size = New System.Drawing.Size(65, 17)
        Me._LblNetData_2.TabIndex = 156
        Me._LblNetData_2.Text = "1"
        Me._LblNetData_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(276, 50)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(82, 17)
        Me._Label1_2.TabIndex = 155
        Me._Label1_2.Text = "Product Code"
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(134, 50)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(57, 17)
        Me._Label1_0.TabIndex = 154
        Me._Label1_0.Text = "MAC　ID"
        '
        '_LblNetData_0
        '
        Me._LblNetData_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblNetData_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LblNetData_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblNetData_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNetData.SetIndex(Me._LblNetData_0, CType(0, Short))
        Me._LblNetData_0.Location = New System.Drawing.Point(136, 67)
        Me._LblNetData_0.Name = "_LblNetData_0"
        Me._LblNetData_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblNetData_0.Size = New System.Drawing.Size(49, 17)
        Me._LblNetData_0.TabIndex = 153
        Me._LblNetData_0.Text = "1"
        Me._LblNetData_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(34, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(57, 17)
        Me.Label11.TabIndex = 149
        Me.Label11.Text = "Baud rate"
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(541, 50)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(57, 17)
        Me._Label1_4.TabIndex = 90
        Me._Label1_4.Text = "Revision"
        '
        '_LblNetData_4
        '
        Me._LblNetData_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblNetData_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LblNetData_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblNetData_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNetData.SetIndex(Me._LblNetData_4, CType(4, Short))
        Me._LblNetData_4.Location = New System.Drawing.Point(541, 67)
        Me._LblNetData_4.Name = "_LblNetData_4"
        Me._LblNetData_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblNetData_4.Size = New System.Drawing.Size(49, 17)
        Me._LblNetData_4.TabIndex = 89
        Me._LblNetData_4.Text = "1"
        Me._LblNetData_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_LblNetData_3
        '
        Me._LblNetData_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblNetData_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LblNetData_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblNetData_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNetData.SetIndex(Me._LblNetData_3, CType(3, Short))
        Me._LblNetData_3.Location = New System.Drawing.Point(361, 67)
        Me._LblNetData_3.Name = "_LblNetData_3"
        Me._LblNetData_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblNetData_3.Size = New System.Drawing.Size(81, 17)
        Me._LblNetData_3.TabIndex = 71
        Me._LblNetData_3.Text = "1234567890"
        Me._LblNetData_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_LblNetData_1
        '
        Me._LblNetData_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LblNetData_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LblNetData_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LblNetData_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNetData.SetIndex(Me._LblNetData_1, CType(1, Short))
        Me._LblNetData_1.Location = New System.Drawing.Point(207, 67)
        Me._LblNetData_1.Name = "_LblNetData_1"
        Me._LblNetData_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LblNetData_1.Size = New System.Drawing.Size(49, 17)
        Me._LblNetData_1.TabIndex = 70
        Me._LblNetData_1.Text = "1"
        Me._LblNetData_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(373, 50)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(57, 17)
        Me._Label1_3.TabIndex = 69
        Me._Label1_3.Text = "Serial No."
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(197, 50)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(73, 17)
        Me._Label1_1.TabIndex = 2
        Me._Label1_1.Text = "Device Code"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 2
        '
        'MSComm1
        '
        Me.MSComm1.Enabled = True
        Me.MSComm1.Location = New System.Drawing.Point(24, 268)
        Me.MSComm1.Name = "MSComm1"
        Me.MSComm1.OcxState = CType(resources.GetObject("MSComm1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MSComm1.Size = New System.Drawing.Size(38, 38)
        Me.MSComm1.TabIndex = 4
        '
        'OpenParaFileDlg
        '
        Me.OpenParaFileDlg.FileName = "OpenFileDialog1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 647)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(659, 22)
        Me.StatusStrip1.TabIndex = 5
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.ToolStripStatusLabel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(4, 17)
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        '
        'CheckBox4
        '
        Me.CheckBox4.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(464, 79)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(27, 22)
        Me.CheckBox4.TabIndex = 236
        Me.CheckBox4.Text = "10"
        Me.CheckBox4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(464, 51)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(27, 22)
        Me.CheckBox5.TabIndex = 235
        Me.CheckBox5.Text = "10"
        Me.CheckBox5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(464, 22)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(27, 22)
        Me.CheckBox6.TabIndex = 234
        Me.CheckBox6.Text = "10"
        Me.CheckBox6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(121, 270)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 233
        Me.Button2.Text = "Button1"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(26, 185)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(170, 63)
        Me.Button3.TabIndex = 212
        Me.Button3.Text = "Set && Save All Parameters"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(198, 28)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(155, 17)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "MAC ID"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(203, 79)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(149, 17)
        Me.Label26.TabIndex = 49
        Me.Label26.Text = "Attribute #1"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(199, 107)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(154, 17)
        Me.Label27.TabIndex = 50
        Me.Label27.Text = "Attribute #1"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(203, 133)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(150, 17)
        Me.Label28.TabIndex = 51
        Me.Label28.Text = "AllocationInfo"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(203, 159)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(150, 17)
        Me.Label29.TabIndex = 52
        Me.Label29.Text = "NumberOfAttribute"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(201, 185)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(151, 17)
        Me.Label30.TabIndex = 53
        Me.Label30.Text = "Attribute #1"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(201, 211)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(152, 17)
        Me.Label31.TabIndex = 54
        Me.Label31.Text = "Attribute #1"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(203, 235)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(150, 17)
        Me.Label32.TabIndex = 55
        Me.Label32.Text = "Attribute #1"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(199, 259)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(154, 17)
        Me.Label33.TabIndex = 56
        Me.Label33.Text = "Attribute #255"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(24, 28)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(100, 12)
        Me.Label34.TabIndex = 146
        Me.Label34.Text = "Start from Data ID"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(198, 53)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(154, 17)
        Me.Label35.TabIndex = 151
        Me.Label35.Text = "BaudRate"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox1.Location = New System.Drawing.Point(354, 25)
        Me.TextBox1.MaxLength = 0
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(104, 19)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "0"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2
        '
        Me.TextBox2.AcceptsReturn = True
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox2.Location = New System.Drawing.Point(354, 77)
        Me.TextBox2.MaxLength = 0
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox2.Size = New System.Drawing.Size(104, 19)
        Me.TextBox2.TabIndex = 2
        Me.TextBox2.Text = "0"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox3
        '
        Me.TextBox3.AcceptsReturn = True
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox3.Location = New System.Drawing.Point(354, 105)
        Me.TextBox3.MaxLength = 0
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox3.Size = New System.Drawing.Size(104, 19)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.Text = "0"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.AcceptsReturn = True
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox4.Location = New System.Drawing.Point(354, 131)
        Me.TextBox4.MaxLength = 0
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox4.Size = New System.Drawing.Size(104, 19)
        Me.TextBox4.TabIndex = 4
        Me.TextBox4.Text = "0"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5
        '
        Me.TextBox5.AcceptsReturn = True
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox5.Location = New System.Drawing.Point(354, 157)
        Me.TextBox5.MaxLength = 0
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox5.Size = New System.Drawing.Size(104, 19)
        Me.TextBox5.TabIndex = 5
        Me.TextBox5.Text = "0"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.AcceptsReturn = True
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox6.Location = New System.Drawing.Point(354, 183)
        Me.TextBox6.MaxLength = 0
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox6.Size = New System.Drawing.Size(104, 19)
        Me.TextBox6.TabIndex = 6
        Me.TextBox6.Text = "0"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox7
        '
        Me.TextBox7.AcceptsReturn = True
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox7.Location = New System.Drawing.Point(354, 209)
        Me.TextBox7.MaxLength = 0
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox7.Size = New System.Drawing.Size(104, 19)
        Me.TextBox7.TabIndex = 7
        Me.TextBox7.Text = "0"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox8
        '
        Me.TextBox8.AcceptsReturn = True
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox8.Location = New System.Drawing.Point(354, 233)
        Me.TextBox8.MaxLength = 0
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox8.Size = New System.Drawing.Size(104, 19)
        Me.TextBox8.TabIndex = 8
        Me.TextBox8.Text = "0"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox9
        '
        Me.TextBox9.AcceptsReturn = True
        Me.TextBox9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox9.Location = New System.Drawing.Point(354, 257)
        Me.TextBox9.MaxLength = 0
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox9.Size = New System.Drawing.Size(104, 19)
        Me.TextBox9.TabIndex = 9
        Me.TextBox9.Text = "0"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button4.Location = New System.Drawing.Point(26, 71)
        Me.Button4.Name = "Button4"
        Me.Button4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button4.Size = New System.Drawing.Size(170, 40)
        Me.Button4.TabIndex = 87
        Me.Button4.Text = "Initialize All Parameters"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button5.Location = New System.Drawing.Point(26, 123)
        Me.Button5.Name = "Button5"
        Me.Button5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button5.Size = New System.Drawing.Size(170, 40)
        Me.Button5.TabIndex = 88
        Me.Button5.Text = "Save All Parameters"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TextBox10
        '
        Me.TextBox10.AcceptsReturn = True
        Me.TextBox10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox10.Location = New System.Drawing.Point(136, 25)
        Me.TextBox10.MaxLength = 3
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox10.Size = New System.Drawing.Size(58, 19)
        Me.TextBox10.TabIndex = 145
        Me.TextBox10.Text = "1"
        '
        'TextBox11
        '
        Me.TextBox11.AcceptsReturn = True
        Me.TextBox11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox11.Location = New System.Drawing.Point(354, 51)
        Me.TextBox11.MaxLength = 0
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox11.Size = New System.Drawing.Size(104, 19)
        Me.TextBox11.TabIndex = 1
        Me.TextBox11.Text = "0"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button6.Location = New System.Drawing.Point(541, 22)
        Me.Button6.Name = "Button6"
        Me.Button6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button6.Size = New System.Drawing.Size(49, 22)
        Me.Button6.TabIndex = 152
        Me.Button6.Text = "WRITE"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.Control
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button7.Location = New System.Drawing.Point(493, 22)
        Me.Button7.Name = "Button7"
        Me.Button7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button7.Size = New System.Drawing.Size(49, 22)
        Me.Button7.TabIndex = 167
        Me.Button7.Text = "READ"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.Control
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button8.Location = New System.Drawing.Point(493, 48)
        Me.Button8.Name = "Button8"
        Me.Button8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button8.Size = New System.Drawing.Size(49, 22)
        Me.Button8.TabIndex = 194
        Me.Button8.Text = "READ"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.Control
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button9.Location = New System.Drawing.Point(493, 74)
        Me.Button9.Name = "Button9"
        Me.Button9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button9.Size = New System.Drawing.Size(49, 22)
        Me.Button9.TabIndex = 195
        Me.Button9.Text = "READ"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.Control
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button10.Location = New System.Drawing.Point(493, 100)
        Me.Button10.Name = "Button10"
        Me.Button10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button10.Size = New System.Drawing.Size(49, 22)
        Me.Button10.TabIndex = 196
        Me.Button10.Text = "READ"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.Control
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button11.Location = New System.Drawing.Point(493, 126)
        Me.Button11.Name = "Button11"
        Me.Button11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button11.Size = New System.Drawing.Size(49, 22)
        Me.Button11.TabIndex = 197
        Me.Button11.Text = "READ"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.Control
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button12.Location = New System.Drawing.Point(493, 152)
        Me.Button12.Name = "Button12"
        Me.Button12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button12.Size = New System.Drawing.Size(49, 22)
        Me.Button12.TabIndex = 198
        Me.Button12.Text = "READ"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.Control
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button13.Location = New System.Drawing.Point(493, 178)
        Me.Button13.Name = "Button13"
        Me.Button13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button13.Size = New System.Drawing.Size(49, 22)
        Me.Button13.TabIndex = 199
        Me.Button13.Text = "READ"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.Control
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button14.Location = New System.Drawing.Point(493, 204)
        Me.Button14.Name = "Button14"
        Me.Button14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button14.Size = New System.Drawing.Size(49, 22)
        Me.Button14.TabIndex = 200
        Me.Button14.Text = "READ"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.Control
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button15.Location = New System.Drawing.Point(493, 230)
        Me.Button15.Name = "Button15"
        Me.Button15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button15.Size = New System.Drawing.Size(49, 22)
        Me.Button15.TabIndex = 201
        Me.Button15.Text = "READ"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.Control
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button16.Location = New System.Drawing.Point(493, 256)
        Me.Button16.Name = "Button16"
        Me.Button16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button16.Size = New System.Drawing.Size(49, 22)
        Me.Button16.TabIndex = 202
        Me.Button16.Text = "READ"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.Control
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button17.Location = New System.Drawing.Point(541, 48)
        Me.Button17.Name = "Button17"
        Me.Button17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button17.Size = New System.Drawing.Size(49, 22)
        Me.Button17.TabIndex = 203
        Me.Button17.Text = "WRITE"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.Control
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button18.Location = New System.Drawing.Point(541, 74)
        Me.Button18.Name = "Button18"
        Me.Button18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button18.Size = New System.Drawing.Size(49, 22)
        Me.Button18.TabIndex = 204
        Me.Button18.Text = "WRITE"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.SystemColors.Control
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button19.Location = New System.Drawing.Point(541, 100)
        Me.Button19.Name = "Button19"
        Me.Button19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button19.Size = New System.Drawing.Size(49, 22)
        Me.Button19.TabIndex = 205
        Me.Button19.Text = "WRITE"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.SystemColors.Control
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button20.Location = New System.Drawing.Point(541, 126)
        Me.Button20.Name = "Button20"
        Me.Button20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button20.Size = New System.Drawing.Size(49, 22)
        Me.Button20.TabIndex = 206
        Me.Button20.Text = "WRITE"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.SystemColors.Control
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button21.Location = New System.Drawing.Point(541, 152)
        Me.Button21.Name = "Button21"
        Me.Button21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button21.Size = New System.Drawing.Size(49, 22)
        Me.Button21.TabIndex = 207
        Me.Button21.Text = "WRITE"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.SystemColors.Control
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button22.Location = New System.Drawing.Point(541, 178)
        Me.Button22.Name = "Button22"
        Me.Button22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button22.Size = New System.Drawing.Size(49, 22)
        Me.Button22.TabIndex = 208
        Me.Button22.Text = "WRITE"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.SystemColors.Control
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button23.Location = New System.Drawing.Point(541, 204)
        Me.Button23.Name = "Button23"
        Me.Button23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button23.Size = New System.Drawing.Size(49, 22)
        Me.Button23.TabIndex = 209
        Me.Button23.Text = "WRITE"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.SystemColors.Control
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button24.Location = New System.Drawing.Point(541, 230)
        Me.Button24.Name = "Button24"
        Me.Button24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button24.Size = New System.Drawing.Size(49, 22)
        Me.Button24.TabIndex = 210
        Me.Button24.Text = "WRITE"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.SystemColors.Control
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button25.Location = New System.Drawing.Point(541, 256)
        Me.Button25.Name = "Button25"
        Me.Button25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button25.Size = New System.Drawing.Size(49, 22)
        Me.Button25.TabIndex = 211
        Me.Button25.Text = "WRITE"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'CheckBox7
        '
        Me.CheckBox7.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(464, 79)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(27, 22)
        Me.CheckBox7.TabIndex = 236
        Me.CheckBox7.Text = "10"
        Me.CheckBox7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(464, 51)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(27, 22)
        Me.CheckBox8.TabIndex = 235
        Me.CheckBox8.Text = "10"
        Me.CheckBox8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(464, 22)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(27, 22)
        Me.CheckBox9.TabIndex = 234
        Me.CheckBox9.Text = "10"
        Me.CheckBox9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(121, 270)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(75, 23)
        Me.Button26.TabIndex = 233
        Me.Button26.Text = "Button1"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.SystemColors.Control
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button27.Location = New System.Drawing.Point(26, 185)
        Me.Button27.Name = "Button27"
        Me.Button27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button27.Size = New System.Drawing.Size(170, 63)
        Me.Button27.TabIndex = 212
        Me.Button27.Text = "Set && Save All Parameters"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(198, 28)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(155, 17)
        Me.Label36.TabIndex = 48
        Me.Label36.Text = "MAC ID"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(203, 79)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(149, 17)
        Me.Label37.TabIndex = 49
        Me.Label37.Text = "Attribute #1"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        End Sub
#End Region 
End Class
