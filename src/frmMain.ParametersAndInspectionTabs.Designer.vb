Option Strict Off
Option Explicit On
#Region "Imports statements"
Imports System
Imports System.IO
Imports System.IO.Ports
#End Region
Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.chkTglNum2.Location = New System.Drawing.Point(468, 82)
        Me.chkTglNum2.Name = "chkTglNum2"
        Me.chkTglNum2.Size = New System.Drawing.Size(38, 22)
        Me.chkTglNum2.TabIndex = 236
        Me.chkTglNum2.Text = "DEC"
        Me.chkTglNum2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkTglNum2.UseVisualStyleBackColor = True
        '
        'chkTglNum1
        '
        Me.chkTglNum1.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkTglNum1.AutoSize = True
        Me.chkTglNum1.Location = New System.Drawing.Point(468, 57)
        Me.chkTglNum1.Name = "chkTglNum1"
        Me.chkTglNum1.Size = New System.Drawing.Size(38, 22)
        Me.chkTglNum1.TabIndex = 235
        Me.chkTglNum1.Text = "DEC"
        Me.chkTglNum1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkTglNum1.UseVisualStyleBackColor = True
        '
        'chkTglNum0
        '
        Me.chkTglNum0.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkTglNum0.AutoSize = True
        Me.chkTglNum0.Location = New System.Drawing.Point(468, 32)
        Me.chkTglNum0.Name = "chkTglNum0"
        Me.chkTglNum0.Size = New System.Drawing.Size(38, 22)
        Me.chkTglNum0.TabIndex = 234
        Me.chkTglNum0.Text = "DEC"
        Me.chkTglNum0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkTglNum0.UseVisualStyleBackColor = True
        '
        '_Command9_4
        '
        Me._Command9_4.BackColor = System.Drawing.SystemColors.Control
        Me._Command9_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command9_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command9_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command9.SetIndex(Me._Command9_4, CType(4, Short))
        Me._Command9_4.Location = New System.Drawing.Point(28, 200)
        Me._Command9_4.Name = "_Command9_4"
        Me._Command9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command9_4.Size = New System.Drawing.Size(148, 70)
        Me._Command9_4.TabIndex = 212
        Me._Command9_4.Text = "Set && Save All Parameters"
        Me._Command9_4.UseVisualStyleBackColor = False
        '
        '_Label7_0
        '
        Me._Label7_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_0, CType(0, Short))
        Me._Label7_0.Location = New System.Drawing.Point(191, 37)
        Me._Label7_0.Name = "_Label7_0"
        Me._Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_0.Size = New System.Drawing.Size(146, 17)
        Me._Label7_0.TabIndex = 48
        Me._Label7_0.Text = "MAC ID"
        Me._Label7_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label7_2
        '
        Me._Label7_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_2, CType(2, Short))
        Me._Label7_2.Location = New System.Drawing.Point(191, 87)
        Me._Label7_2.Name = "_Label7_2"
        Me._Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_2.Size = New System.Drawing.Size(145, 17)
        Me._Label7_2.TabIndex = 49
        Me._Label7_2.Text = "Attribute #1"
        Me._Label7_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label7_3
        '
        Me._Label7_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_3, CType(3, Short))
        Me._Label7_3.Location = New System.Drawing.Point(193, 112)
        Me._Label7_3.Name = "_Label7_3"
        Me._Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_3.Size = New System.Drawing.Size(144, 17)
        Me._Label7_3.TabIndex = 50
        Me._Label7_3.Text = "Attribute #1"
        Me._Label7_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label7_4
        '
        Me._Label7_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_4, CType(4, Short))
        Me._Label7_4.Location = New System.Drawing.Point(191, 137)
        Me._Label7_4.Name = "_Label7_4"
        Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_4.Size = New System.Drawing.Size(146, 17)
        Me._Label7_4.TabIndex = 51
        Me._Label7_4.Text = "AllocationInfo"
        Me._Label7_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label7_5
        '
        Me._Label7_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_5, CType(5, Short))
        Me._Label7_5.Location = New System.Drawing.Point(191, 162)
        Me._Label7_5.Name = "_Label7_5"
        Me._Label7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_5.Size = New System.Drawing.Size(146, 17)
        Me._Label7_5.TabIndex = 52
        Me._Label7_5.Text = "NumberOfAttribute"
        Me._Label7_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label7_6
        '
        Me._Label7_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_6, CType(6, Short))
        Me._Label7_6.Location = New System.Drawing.Point(189, 187)
        Me._Label7_6.Name = "_Label7_6"
        Me._Label7_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_6.Size = New System.Drawing.Size(147, 17)
        Me._Label7_6.TabIndex = 53
        Me._Label7_6.Text = "Attribute #1"
        Me._Label7_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label7_7
        '
        Me._Label7_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_7, CType(7, Short))
        Me._Label7_7.Location = New System.Drawing.Point(189, 212)
        Me._Label7_7.Name = "_Label7_7"
        Me._Label7_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_7.Size = New System.Drawing.Size(148, 17)
        Me._Label7_7.TabIndex = 54
        Me._Label7_7.Text = "Attribute #1"
        Me._Label7_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label7_8
        '
        Me._Label7_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_8, CType(8, Short))
        Me._Label7_8.Location = New System.Drawing.Point(191, 237)
        Me._Label7_8.Name = "_Label7_8"
        Me._Label7_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_8.Size = New System.Drawing.Size(146, 17)
        Me._Label7_8.TabIndex = 55
        Me._Label7_8.Text = "Attribute #1"
        Me._Label7_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label7_9
        '
        Me._Label7_9.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_9, CType(9, Short))
        Me._Label7_9.Location = New System.Drawing.Point(191, 262)
        Me._Label7_9.Name = "_Label7_9"
        Me._Label7_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_9.Size = New System.Drawing.Size(146, 17)
        Me._Label7_9.TabIndex = 56
        Me._Label7_9.Text = "Attribute #255"
        Me._Label7_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(28, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(100, 12)
        Me.Label14.TabIndex = 146
        Me.Label14.Text = "Start from Data ID"
        '
        '_Label7_1
        '
        Me._Label7_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_1, CType(1, Short))
        Me._Label7_1.Location = New System.Drawing.Point(188, 62)
        Me._Label7_1.Name = "_Label7_1"
        Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_1.Size = New System.Drawing.Size(148, 17)
        Me._Label7_1.TabIndex = 151
        Me._Label7_1.Text = "BaudRate"
        Me._Label7_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Text2_0
        '
        Me._Text2_0.AcceptsReturn = True
        Me._Text2_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.SetIndex(Me._Text2_0, CType(0, Short))
        Me._Text2_0.Location = New System.Drawing.Point(343, 34)
        Me._Text2_0.MaxLength = 0
        Me._Text2_0.Name = "_Text2_0"
        Me._Text2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_0.Size = New System.Drawing.Size(119, 19)
        Me._Text2_0.TabIndex = 0
        Me._Text2_0.Text = "0"
        Me._Text2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text2_2
        '
        Me._Text2_2.AcceptsReturn = True
        Me._Text2_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.SetIndex(Me._Text2_2, CType(2, Short))
        Me._Text2_2.Location = New System.Drawing.Point(343, 84)
        Me._Text2_2.MaxLength = 0
        Me._Text2_2.Name = "_Text2_2"
        Me._Text2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_2.Size = New System.Drawing.Size(119, 19)
        Me._Text2_2.TabIndex = 2
        Me._Text2_2.Text = "0"
        Me._Text2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text2_3
        '
        Me._Text2_3.AcceptsReturn = True
        Me._Text2_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.SetIndex(Me._Text2_3, CType(3, Short))
        Me._Text2_3.Location = New System.Drawing.Point(343, 109)
        Me._Text2_3.MaxLength = 0
        Me._Text2_3.Name = "_Text2_3"
        Me._Text2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_3.Size = New System.Drawing.Size(119, 19)
        Me._Text2_3.TabIndex = 3
        Me._Text2_3.Text = "0"
        Me._Text2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text2_4
        '
        Me._Text2_4.AcceptsReturn = True
        Me._Text2_4.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.SetIndex(Me._Text2_4, CType(4, Short))
        Me._Text2_4.Location = New System.Drawing.Point(343, 134)
        Me._Text2_4.MaxLength = 0
        Me._Text2_4.Name = "_Text2_4"
        Me._Text2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_4.Size = New System.Drawing.Size(119, 19)
        Me._Text2_4.TabIndex = 4
        Me._Text2_4.Text = "0"
        Me._Text2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text2_5
        '
        Me._Text2_5.AcceptsReturn = True
        Me._Text2_5.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.SetIndex(Me._Text2_5, CType(5, Short))
        Me._Text2_5.Location = New System.Drawing.Point(343, 159)
        Me._Text2_5.MaxLength = 0
        Me._Text2_5.Name = "_Text2_5"
        Me._Text2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_5.Size = New System.Drawing.Size(119, 19)
        Me._Text2_5.TabIndex = 5
        Me._Text2_5.Text = "0"
        Me._Text2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text2_6
        '
        Me._Text2_6.AcceptsReturn = True
        Me._Text2_6.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.SetIndex(Me._Text2_6, CType(6, Short))
        Me._Text2_6.Location = New System.Drawing.Point(343, 184)
        Me._Text2_6.MaxLength = 0
        Me._Text2_6.Name = "_Text2_6"
        Me._Text2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_6.Size = New System.Drawing.Size(119, 19)
        Me._Text2_6.TabIndex = 6
        Me._Text2_6.Text = "0"
        Me._Text2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text2_7
        '
        Me._Text2_7.AcceptsReturn = True
        Me._Text2_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.SetIndex(Me._Text2_7, CType(7, Short))
        Me._Text2_7.Location = New System.Drawing.Point(343, 209)
        Me._Text2_7.MaxLength = 0
        Me._Text2_7.Name = "_Text2_7"
        Me._Text2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_7.Size = New System.Drawing.Size(119, 19)
        Me._Text2_7.TabIndex = 7
        Me._Text2_7.Text = "0"
        Me._Text2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text2_8
        '
        Me._Text2_8.AcceptsReturn = True
        Me._Text2_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.SetIndex(Me._Text2_8, CType(8, Short))
        Me._Text2_8.Location = New System.Drawing.Point(343, 234)
        Me._Text2_8.MaxLength = 0
        Me._Text2_8.Name = "_Text2_8"
        Me._Text2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_8.Size = New System.Drawing.Size(119, 19)
        Me._Text2_8.TabIndex = 8
        Me._Text2_8.Text = "0"
        Me._Text2_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text2_9
        '
        Me._Text2_9.AcceptsReturn = True
        Me._Text2_9.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.SetIndex(Me._Text2_9, CType(9, Short))
        Me._Text2_9.Location = New System.Drawing.Point(343, 259)
        Me._Text2_9.MaxLength = 0
        Me._Text2_9.Name = "_Text2_9"
        Me._Text2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_9.Size = New System.Drawing.Size(119, 19)
        Me._Text2_9.TabIndex = 9
        Me._Text2_9.Text = "0"
        Me._Text2_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Command9_2
        '
        Me._Command9_2.BackColor = System.Drawing.SystemColors.Control
        Me._Command9_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command9_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command9_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command9.SetIndex(Me._Command9_2, CType(2, Short))
        Me._Command9_2.Location = New System.Drawing.Point(30, 51)
        Me._Command9_2.Name = "_Command9_2"
        Me._Command9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command9_2.Size = New System.Drawing.Size(148, 56)
        Me._Command9_2.TabIndex = 87
        Me._Command9_2.Text = "Initialize All Parameters"
        Me._Command9_2.UseVisualStyleBackColor = False
        '
        '_Command9_3
        '
        Me._Command9_3.BackColor = System.Drawing.SystemColors.Control
        Me._Command9_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command9_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command9_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command9.SetIndex(Me._Command9_3, CType(3, Short))
        Me._Command9_3.Location = New System.Drawing.Point(29, 120)
        Me._Command9_3.Name = "_Command9_3"
        Me._Command9_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command9_3.Size = New System.Drawing.Size(148, 71)
        Me._Command9_3.TabIndex = 88
        Me._Command9_3.Text = "Save All Parameters"
        Me._Command9_3.UseVisualStyleBackColor = False
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.SystemColors.Window
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text4.Location = New System.Drawing.Point(134, 19)
        Me.Text4.MaxLength = 3
        Me.Text4.Multiline = True
        Me.Text4.Name = "Text4"
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text4.Size = New System.Drawing.Size(44, 19)
        Me.Text4.TabIndex = 145
        Me.Text4.Text = "1"
        '
        '_Text2_1
        '
        Me._Text2_1.AcceptsReturn = True
        Me._Text2_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.SetIndex(Me._Text2_1, CType(1, Short))
        Me._Text2_1.Location = New System.Drawing.Point(343, 59)
        Me._Text2_1.MaxLength = 0
        Me._Text2_1.Name = "_Text2_1"
        Me._Text2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_1.Size = New System.Drawing.Size(119, 19)
        Me._Text2_1.TabIndex = 1
        Me._Text2_1.Text = "0"
        Me._Text2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Command14_0
        '
        Me._Command14_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command14_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command14_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command14.SetIndex(Me._Command14_0, CType(0, Short))
        Me._Command14_0.Location = New System.Drawing.Point(564, 32)
        Me._Command14_0.Name = "_Command14_0"
        Me._Command14_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command14_0.Size = New System.Drawing.Size(49, 22)
        Me._Command14_0.TabIndex = 152
        Me._Command14_0.Text = "WRITE"
        Me._Command14_0.UseVisualStyleBackColor = False
        '
        '_Command15_0
        '
        Me._Command15_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command15_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command15_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command15.SetIndex(Me._Command15_0, CType(0, Short))
        Me._Command15_0.Location = New System.Drawing.Point(516, 32)
        Me._Command15_0.Name = "_Command15_0"
        Me._Command15_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command15_0.Size = New System.Drawing.Size(49, 22)
        Me._Command15_0.TabIndex = 167
        Me._Command15_0.Text = "READ"
        Me._Command15_0.UseVisualStyleBackColor = False
        '
        '_Command15_1
        '
        Me._Command15_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command15_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command15_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command15.SetIndex(Me._Command15_1, CType(1, Short))
        Me._Command15_1.Location = New System.Drawing.Point(516, 57)
        Me._Command15_1.Name = "_Command15_1"
        Me._Command15_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command15_1.Size = New System.Drawing.Size(49, 22)
        Me._Command15_1.TabIndex = 194
        Me._Command15_1.Text = "READ"
        Me._Command15_1.UseVisualStyleBackColor = False
        '
        '_Command15_2
        '
        Me._Command15_2.BackColor = System.Drawing.SystemColors.Control
        Me._Command15_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command15_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command15.SetIndex(Me._Command15_2, CType(2, Short))
        Me._Command15_2.Location = New System.Drawing.Point(516, 82)
        Me._Command15_2.Name = "_Command15_2"
        Me._Command15_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command15_2.Size = New System.Drawing.Size(49, 22)
        Me._Command15_2.TabIndex = 195
        Me._Command15_2.Text = "READ"
        Me._Command15_2.UseVisualStyleBackColor = False
        '
        '_Command15_3
        '
        Me._Command15_3.BackColor = System.Drawing.SystemColors.Control
        Me._Command15_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command15_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command15.SetIndex(Me._Command15_3, CType(3, Short))
        Me._Command15_3.Location = New System.Drawing.Point(516, 107)
        Me._Command15_3.Name = "_Command15_3"
        Me._Command15_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command15_3.Size = New System.Drawing.Size(49, 22)
        Me._Command15_3.TabIndex = 196
        Me._Command15_3.Text = "READ"
        Me._Command15_3.UseVisualStyleBackColor = False
        '
        '_Command15_4
        '
        Me._Command15_4.BackColor = System.Drawing.SystemColors.Control
        Me._Command15_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command15_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command15.SetIndex(Me._Command15_4, CType(4, Short))
        Me._Command15_4.Location = New System.Drawing.Point(516, 132)
        Me._Command15_4.Name = "_Command15_4"
        Me._Command15_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command15_4.Size = New System.Drawing.Size(49, 22)
        Me._Command15_4.TabIndex = 197
        Me._Command15_4.Text = "READ"
        Me._Command15_4.UseVisualStyleBackColor = False
        '
        '_Command15_5
        '
        Me._Command15_5.BackColor = System.Drawing.SystemColors.Control
        Me._Command15_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command15_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command15.SetIndex(Me._Command15_5, CType(5, Short))
        Me._Command15_5.Location = New System.Drawing.Point(516, 157)
        Me._Command15_5.Name = "_Command15_5"
        Me._Command15_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command15_5.Size = New System.Drawing.Size(49, 22)
        Me._Command15_5.TabIndex = 198
        Me._Command15_5.Text = "READ"
        Me._Command15_5.UseVisualStyleBackColor = False
        '
        '_Command15_6
        '
        Me._Command15_6.BackColor = System.Drawing.SystemColors.Control
        Me._Command15_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command15_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command15.SetIndex(Me._Command15_6, CType(6, Short))
        Me._Command15_6.Location = New System.Drawing.Point(516, 182)
        Me._Command15_6.Name = "_Command15_6"
        Me._Command15_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command15_6.Size = New System.Drawing.Size(49, 22)
        Me._Command15_6.TabIndex = 199
        Me._Command15_6.Text = "READ"
        Me._Command15_6.UseVisualStyleBackColor = False
        '
        '_Command15_7
        '
        Me._Command15_7.BackColor = System.Drawing.SystemColors.Control
        Me._Command15_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command15_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command15.SetIndex(Me._Command15_7, CType(7, Short))
        Me._Command15_7.Location = New System.Drawing.Point(516, 207)
        Me._Command15_7.Name = "_Command15_7"
        Me._Command15_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command15_7.Size = New System.Drawing.Size(49, 22)
        Me._Command15_7.TabIndex = 200
        Me._Command15_7.Text = "READ"
        Me._Command15_7.UseVisualStyleBackColor = False
        '
        '_Command15_8
        '
        Me._Command15_8.BackColor = System.Drawing.SystemColors.Control
        Me._Command15_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command15_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command15.SetIndex(Me._Command15_8, CType(8, Short))
        Me._Command15_8.Location = New System.Drawing.Point(516, 232)
        Me._Command15_8.Name = "_Command15_8"
        Me._Command15_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command15_8.Size = New System.Drawing.Size(49, 22)
        Me._Command15_8.TabIndex = 201
        Me._Command15_8.Text = "READ"
        Me._Command15_8.UseVisualStyleBackColor = False
        '
        '_Command15_9
        '
        Me._Command15_9.BackColor = System.Drawing.SystemColors.Control
        Me._Command15_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command15_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command15.SetIndex(Me._Command15_9, CType(9, Short))
        Me._Command15_9.Location = New System.Drawing.Point(516, 257)
        Me._Command15_9.Name = "_Command15_9"
        Me._Command15_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command15_9.Size = New System.Drawing.Size(49, 22)
        Me._Command15_9.TabIndex = 202
        Me._Command15_9.Text = "READ"
        Me._Command15_9.UseVisualStyleBackColor = False
        '
        '_Command14_1
        '
        Me._Command14_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command14_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command14_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command14.SetIndex(Me._Command14_1, CType(1, Short))
        Me._Command14_1.Location = New System.Drawing.Point(564, 57)
        Me._Command14_1.Name = "_Command14_1"
        Me._Command14_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command14_1.Size = New System.Drawing.Size(49, 22)
        Me._Command14_1.TabIndex = 203
        Me._Command14_1.Text = "WRITE"
        Me._Command14_1.UseVisualStyleBackColor = False
        '
        '_Command14_2
        '
        Me._Command14_2.BackColor = System.Drawing.SystemColors.Control
        Me._Command14_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command14_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command14.SetIndex(Me._Command14_2, CType(2, Short))
        Me._Command14_2.Location = New System.Drawing.Point(564, 82)
        Me._Command14_2.Name = "_Command14_2"
        Me._Command14_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command14_2.Size = New System.Drawing.Size(49, 22)
        Me._Command14_2.TabIndex = 204
        Me._Command14_2.Text = "WRITE"
        Me._Command14_2.UseVisualStyleBackColor = False
        '
        '_Command14_3
        '
        Me._Command14_3.BackColor = System.Drawing.SystemColors.Control
        Me._Command14_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command14_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command14.SetIndex(Me._Command14_3, CType(3, Short))
        Me._Command14_3.Location = New System.Drawing.Point(564, 107)
        Me._Command14_3.Name = "_Command14_3"
        Me._Command14_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command14_3.Size = New System.Drawing.Size(49, 22)
        Me._Command14_3.TabIndex = 205
        Me._Command14_3.Text = "WRITE"
        Me._Command14_3.UseVisualStyleBackColor = False
        '
        '_Command14_4
        '
        Me._Command14_4.BackColor = System.Drawing.SystemColors.Control
        Me._Command14_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command14_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command14.SetIndex(Me._Command14_4, CType(4, Short))
        Me._Command14_4.Location = New System.Drawing.Point(564, 132)
        Me._Command14_4.Name = "_Command14_4"
        Me._Command14_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command14_4.Size = New System.Drawing.Size(49, 22)
        Me._Command14_4.TabIndex = 206
        Me._Command14_4.Text = "WRITE"
        Me._Command14_4.UseVisualStyleBackColor = False
        '
        '_Command14_5
        '
        Me._Command14_5.BackColor = System.Drawing.SystemColors.Control
        Me._Command14_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command14_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command14.SetIndex(Me._Command14_5, CType(5, Short))
        Me._Command14_5.Location = New System.Drawing.Point(564, 157)
        Me._Command14_5.Name = "_Command14_5"
        Me._Command14_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command14_5.Size = New System.Drawing.Size(49, 22)
        Me._Command14_5.TabIndex = 207
        Me._Command14_5.Text = "WRITE"
        Me._Command14_5.UseVisualStyleBackColor = False
        '
        '_Command14_6
        '
        Me._Command14_6.BackColor = System.Drawing.SystemColors.Control
        Me._Command14_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command14_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command14.SetIndex(Me._Command14_6, CType(6, Short))
        Me._Command14_6.Location = New System.Drawing.Point(564, 182)
        Me._Command14_6.Name = "_Command14_6"
        Me._Command14_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command14_6.Size = New System.Drawing.Size(49, 22)
        Me._Command14_6.TabIndex = 208
        Me._Command14_6.Text = "WRITE"
        Me._Command14_6.UseVisualStyleBackColor = False
        '
        '_Command14_7
        '
        Me._Command14_7.BackColor = System.Drawing.SystemColors.Control
        Me._Command14_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command14_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command14.SetIndex(Me._Command14_7, CType(7, Short))
        Me._Command14_7.Location = New System.Drawing.Point(564, 207)
        Me._Command14_7.Name = "_Command14_7"
        Me._Command14_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command14_7.Size = New System.Drawing.Size(49, 22)
        Me._Command14_7.TabIndex = 209
        Me._Command14_7.Text = "WRITE"
        Me._Command14_7.UseVisualStyleBackColor = False
        '
        '_Command14_8
        '
        Me._Command14_8.BackColor = System.Drawing.SystemColors.Control
        Me._Command14_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command14_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command14.SetIndex(Me._Command14_8, CType(8, Short))
        Me._Command14_8.Location = New System.Drawing.Point(564, 232)
        Me._Command14_8.Name = "_Command14_8"
        Me._Command14_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command14_8.Size = New System.Drawing.Size(49, 22)
        Me._Command14_8.TabIndex = 210
        Me._Command14_8.Text = "WRITE"
        Me._Command14_8.UseVisualStyleBackColor = False
        '
        '_Command14_9
        '
        Me._Command14_9.BackColor = System.Drawing.SystemColors.Control
        Me._Command14_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command14_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command14.SetIndex(Me._Command14_9, CType(9, Short))
        Me._Command14_9.Location = New System.Drawing.Point(564, 257)
        Me._Command14_9.Name = "_Command14_9"
        Me._Command14_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command14_9.Size = New System.Drawing.Size(49, 22)
        Me._Command14_9.TabIndex = 211
        Me._Command14_9.Text = "WRITE"
        Me._Command14_9.UseVisualStyleBackColor = False
        '
        '_Tab_Inspection
        '
        Me._Tab_Inspection.Controls.Add(Me.Frame4)
        Me._Tab_Inspection.Location = New System.Drawing.Point(4, 22)
        Me._Tab_Inspection.Name = "_Tab_Inspection"
        Me._Tab_Inspection.Size = New System.Drawing.Size(636, 310)
        Me._Tab_Inspection.TabIndex = 3
        Me._Tab_Inspection.Text = "Inspection"
        Me._Tab_Inspection.UseVisualStyleBackColor = True
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.lblInspFileName)
        Me.Frame4.Controls.Add(Me._Check3_8)
        Me.Frame4.Controls.Add(Me._Label13_8)
        Me.Frame4.Controls.Add(Me.Combo4)
        Me.Frame4.Controls.Add(Me._Check3_1)
        Me.Frame4.Controls.Add(Me.Combo3)
        Me.Frame4.Controls.Add(Me.Command10)
        Me.Frame4.Controls.Add(Me.Command8)
        Me.Frame4.Controls.Add(Me._Check3_7)
        Me.Frame4.Controls.Add(Me._Check3_4)
        Me.Frame4.Controls.Add(Me._Check3_3)
        Me.Frame4.Controls.Add(Me._Check3_6)
        Me.Frame4.Controls.Add(Me._Check3_2)
        Me.Frame4.Controls.Add(Me._Check3_5)
        Me.Frame4.Controls.Add(Me._Check3_0)
        Me.Frame4.Controls.Add(Me._Label13_7)
        Me.Frame4.Controls.Add(Me._Label13_6)
        Me.Frame4.Controls.Add(Me._Label4_4)
        Me.Frame4.Controls.Add(Me._Label4_3)
        Me.Frame4.Controls.Add(Me._Label4_2)
        Me.Frame4.Controls.Add(Me._Label4_1)
        Me.Frame4.Controls.Add(Me._Label4_0)
        Me.Frame4.Controls.Add(Me._Label13_5)
        Me.Frame4.Controls.Add(Me._Label13_4)
        Me.Frame4.Controls.Add(Me._Label13_3)
        Me.Frame4.Controls.Add(Me._Label13_2)
        Me.Frame4.Controls.Add(Me._Label13_1)
        Me.Frame4.Controls.Add(Me._Label13_0)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(30, 14)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(603, 276)
        Me.Frame4.TabIndex = 47
        Me.Frame4.TabStop = False
        '
        'lblInspFileName
        '
        Me.lblInspFileName.AutoEllipsis = True
        Me.lblInspFileName.AutoSize = True
        Me.lblInspFileName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblInspFileName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInspFileName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInspFileName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInspFileName.Location = New System.Drawing.Point(23, 15)
        Me.lblInspFileName.Name = "lblInspFileName"
        Me.lblInspFileName.Size = New System.Drawing.Size(351, 18)
        Me.lblInspFileName.TabIndex = 155
        Me.lblInspFileName.Text = "現在、検査基準ファイルは読み込まれておりません"
        Me.lblInspFileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Check3_8
        '
        Me._Check3_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check3_8.Checked = True
        Me._Check3_8.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Check3_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check3_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.SetIndex(Me._Check3_8, CType(8, Short))
        Me._Check3_8.Location = New System.Drawing.Point(23, 50)
        Me._Check3_8.Name = "_Check3_8"
        Me._Check3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check3_8.Size = New System.Drawing.Size(170, 17)
        Me._Check3_8.TabIndex = 152
        Me._Check3_8.Text = "Parameters Setting Check"
        Me._Check3_8.UseVisualStyleBackColor = False
        '
        '_Label13_8
        '
        Me._Label13_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label13_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label13_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.SetIndex(Me._Label13_8, CType(8, Short))
        Me._Label13_8.Location = New System.Drawing.Point(202, 50)
        Me._Label13_8.Name = "_Label13_8"
        Me._Label13_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_8.Size = New System.Drawing.Size(25, 17)
        Me._Label13_8.TabIndex = 153
        Me._Label13_8.Text = "OK"
        Me._Label13_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Combo4
        '
        Me.Combo4.BackColor = System.Drawing.SystemColors.Window
        Me.Combo4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo4.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.Combo4.Location = New System.Drawing.Point(388, 50)
        Me.Combo4.Name = "Combo4"
        Me.Combo4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo4.Size = New System.Drawing.Size(41, 20)
        Me.Combo4.TabIndex = 117
        '
        '_Check3_1
        '
        Me._Check3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check3_1.Checked = True
        Me._Check3_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Check3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.SetIndex(Me._Check3_1, CType(1, Short))
        Me._Check3_1.Location = New System.Drawing.Point(23, 97)
        Me._Check3_1.Name = "_Check3_1"
        Me._Check3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check3_1.Size = New System.Drawing.Size(170, 17)
        Me._Check3_1.TabIndex = 115
        Me._Check3_1.Text = "Current Sensing"
        Me._Check3_1.UseVisualStyleBackColor = False
        '
        'Combo3
        '
        Me.Combo3.BackColor = System.Drawing.SystemColors.Window
        Me.Combo3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.Items.AddRange(New Object() {"Voltage Sensing", "Current Sensing", "Self Diagnosis", "Torque Control", "Velocity Control", "Position Control", "Brake Torque"})
        Me.Combo3.Location = New System.Drawing.Point(252, 50)
        Me.Combo3.Name = "Combo3"
        Me.Combo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo3.Size = New System.Drawing.Size(129, 20)
        Me.Combo3.TabIndex = 109
        '
        'Command10
        '
        Me.Command10.BackColor = System.Drawing.SystemColors.Control
        Me.Command10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command10.Location = New System.Drawing.Point(424, 237)
        Me.Command10.Name = "Command10"
        Me.Command10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command10.Size = New System.Drawing.Size(161, 33)
        Me.Command10.TabIndex = 101
        Me.Command10.Text = "Read Reference file"
        Me.Command10.UseVisualStyleBackColor = False
        '
        'Command8
        '
        Me.Command8.BackColor = System.Drawing.SystemColors.Control
        Me.Command8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command8.Location = New System.Drawing.Point(471, 82)
        Me.Command8.Name = "Command8"
        Me.Command8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command8.Size = New System.Drawing.Size(114, 73)
        Me.Command8.TabIndex = 100
        Me.Command8.Text = "START"
        Me.Command8.UseVisualStyleBackColor = False
        '
        '_Check3_7
        '
        Me._Check3_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check3_7.Checked = True
        Me._Check3_7.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Check3_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check3_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.SetIndex(Me._Check3_7, CType(7, Short))
        Me._Check3_7.Location = New System.Drawing.Point(23, 241)
        Me._Check3_7.Name = "_Check3_7"
        Me._Check3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check3_7.Size = New System.Drawing.Size(170, 17)
        Me._Check3_7.TabIndex = 99
        Me._Check3_7.Text = "Make inspection report"
        Me._Check3_7.UseVisualStyleBackColor = False
        '
        '_Check3_4
        '
        Me._Check3_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check3_4.Checked = True
        Me._Check3_4.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Check3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.SetIndex(Me._Check3_4, CType(4, Short))
        Me._Check3_4.Location = New System.Drawing.Point(23, 169)
        Me._Check3_4.Name = "_Check3_4"
        Me._Check3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check3_4.Size = New System.Drawing.Size(170, 17)
        Me._Check3_4.TabIndex = 98
        Me._Check3_4.Text = "Velocity Control"
        Me._Check3_4.UseVisualStyleBackColor = False
        '
        '_Check3_3
        '
        Me._Check3_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check3_3.Checked = True
        Me._Check3_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Check3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.SetIndex(Me._Check3_3, CType(3, Short))
        Me._Check3_3.Location = New System.Drawing.Point(23, 145)
        Me._Check3_3.Name = "_Check3_3"
        Me._Check3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check3_3.Size = New System.Drawing.Size(170, 17)
        Me._Check3_3.TabIndex = 97
        Me._Check3_3.Text = "Torque Control"
        Me._Check3_3.UseVisualStyleBackColor = False
        '
        '_Check3_6
        '
        Me._Check3_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check3_6.Checked = True
        Me._Check3_6.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Check3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check3_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.SetIndex(Me._Check3_6, CType(6, Short))
        Me._Check3_6.Location = New System.Drawing.Point(23, 217)
        Me._Check3_6.Name = "_Check3_6"
        Me._Check3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check3_6.Size = New System.Drawing.Size(170, 17)
        Me._Check3_6.TabIndex = 96
        Me._Check3_6.Text = "Brake Torque"
        Me._Check3_6.UseVisualStyleBackColor = False
        '
        '_Check3_2
        '
        Me._Check3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check3_2.Checked = True
        Me._Check3_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Check3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.SetIndex(Me._Check3_2, CType(2, Short))
        Me._Check3_2.Location = New System.Drawing.Point(23, 121)
        Me._Check3_2.Name = "_Check3_2"
        Me._Check3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check3_2.Size = New System.Drawing.Size(170, 17)
        Me._Check3_2.TabIndex = 93
        Me._Check3_2.Text = "Self Diagnosis (Mode14)"
        Me._Check3_2.UseVisualStyleBackColor = False
        '
        '_Check3_5
        '
        Me._Check3_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check3_5.Checked = True
        Me._Check3_5.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Check3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check3_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.SetIndex(Me._Check3_5, CType(5, Short))
        Me._Check3_5.Location = New System.Drawing.Point(23, 193)
        Me._Check3_5.Name = "_Check3_5"
        Me._Check3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check3_5.Size = New System.Drawing.Size(170, 17)
        Me._Check3_5.TabIndex = 92
        Me._Check3_5.Text = "Position Control"
        Me._Check3_5.UseVisualStyleBackColor = False
        '
        '_Check3_0
        '
        Me._Check3_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Check3_0.Checked = True
        Me._Check3_0.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Check3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.SetIndex(Me._Check3_0, CType(0, Short))
        Me._Check3_0.Location = New System.Drawing.Point(23, 73)
        Me._Check3_0.Name = "_Check3_0"
        Me._Check3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check3_0.Size = New System.Drawing.Size(170, 17)
        Me._Check3_0.TabIndex = 91
        Me._Check3_0.Text = "Voltage Sensing"
        Me._Check3_0.UseVisualStyleBackColor = False
        '
        '_Label13_7
        '
        Me._Label13_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label13_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label13_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.SetIndex(Me._Label13_7, CType(7, Short))
        Me._Label13_7.Location = New System.Drawing.Point(202, 241)
        Me._Label13_7.Name = "_Label13_7"
        Me._Label13_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_7.Size = New System.Drawing.Size(25, 17)
        Me._Label13_7.TabIndex = 147
        Me._Label13_7.Text = "OK"
        Me._Label13_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label13_6
        '
        Me._Label13_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label13_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label13_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.SetIndex(Me._Label13_6, CType(6, Short))
        Me._Label13_6.Location = New System.Drawing.Point(202, 217)
        Me._Label13_6.Name = "_Label13_6"
        Me._Label13_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_6.Size = New System.Drawing.Size(25, 17)
        Me._Label13_6.TabIndex = 116
        Me._Label13_6.Text = "OK"
        Me._Label13_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_4
        '
        Me._Label4_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label4_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label4_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_4, CType(4, Short))
        Me._Label4_4.Location = New System.Drawing.Point(252, 178)
        Me._Label4_4.Name = "_Label4_4"
        Me._Label4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_4.Size = New System.Drawing.Size(153, 17)
        Me._Label4_4.TabIndex = 114
        Me._Label4_4.Text = "Judge:"
        '
        '_Label4_3
        '
        Me._Label4_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label4_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_3, CType(3, Short))
        Me._Label4_3.Location = New System.Drawing.Point(252, 154)
        Me._Label4_3.Name = "_Label4_3"
        Me._Label4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_3.Size = New System.Drawing.Size(153, 17)
        Me._Label4_3.TabIndex = 113
        Me._Label4_3.Text = "Min:"
        '
        '_Label4_2
        '
        Me._Label4_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label4_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_2, CType(2, Short))
        Me._Label4_2.Location = New System.Drawing.Point(252, 130)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_2.Size = New System.Drawing.Size(153, 17)
        Me._Label4_2.TabIndex = 112
        Me._Label4_2.Text = "Max:"
        '
        '_Label4_1
        '
        Me._Label4_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label4_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
        Me._Label4_1.Location = New System.Drawing.Point(252, 106)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_1.Size = New System.Drawing.Size(153, 17)
        Me._Label4_1.TabIndex = 111
        Me._Label4_1.Text = "Mean:"
        '
        '_Label4_0
        '
        Me._Label4_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label4_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_0, CType(0, Short))
        Me._Label4_0.Location = New System.Drawing.Point(252, 82)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_0.Size = New System.Drawing.Size(153, 17)
        Me._Label4_0.TabIndex = 110
        Me._Label4_0.Text = "Expected:"
        '
        '_Label13_5
        '
        Me._Label13_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label13_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label13_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.SetIndex(Me._Label13_5, CType(5, Short))
        Me._Label13_5.Location = New System.Drawing.Point(202, 193)
        Me._Label13_5.Name = "_Label13_5"
        Me._Label13_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_5.Size = New System.Drawing.Size(25, 17)
        Me._Label13_5.TabIndex = 108
        Me._Label13_5.Text = "OK"
        Me._Label13_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label13_4
        '
        Me._Label13_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Label13_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label13_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.SetIndex(Me._Label13_4, CType(4, Short))
    End Sub
End Class
