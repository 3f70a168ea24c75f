Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO
Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Initialize Form"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(199, 107)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(154, 17)
        Me.Label38.TabIndex = 50
        Me.Label38.Text = "Attribute #1"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(203, 133)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(150, 17)
        Me.Label39.TabIndex = 51
        Me.Label39.Text = "AllocationInfo"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(203, 159)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(150, 17)
        Me.Label40.TabIndex = 52
        Me.Label40.Text = "NumberOfAttribute"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(201, 185)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(151, 17)
        Me.Label41.TabIndex = 53
        Me.Label41.Text = "Attribute #1"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(201, 211)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(152, 17)
        Me.Label42.TabIndex = 54
        Me.Label42.Text = "Attribute #1"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(203, 235)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(150, 17)
        Me.Label43.TabIndex = 55
        Me.Label43.Text = "Attribute #1"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(199, 259)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(154, 17)
        Me.Label44.TabIndex = 56
        Me.Label44.Text = "Attribute #255"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(24, 28)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(100, 12)
        Me.Label45.TabIndex = 146
        Me.Label45.Text = "Start from Data ID"
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(198, 53)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(154, 17)
        Me.Label46.TabIndex = 151
        Me.Label46.Text = "BaudRate"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TextBox12.AcceptsReturn = True
        Me.TextBox12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox12.Location = New System.Drawing.Point(354, 25)
        Me.TextBox12.MaxLength = 0
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox12.Size = New System.Drawing.Size(104, 19)
        Me.TextBox12.TabIndex = 0
        Me.TextBox12.Text = "0"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox13.AcceptsReturn = True
        Me.TextBox13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox13.Location = New System.Drawing.Point(354, 77)
        Me.TextBox13.MaxLength = 0
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox13.Size = New System.Drawing.Size(104, 19)
        Me.TextBox13.TabIndex = 2
        Me.TextBox13.Text = "0"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox14.AcceptsReturn = True
        Me.TextBox14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox14.Location = New System.Drawing.Point(354, 105)
        Me.TextBox14.MaxLength = 0
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox14.Size = New System.Drawing.Size(104, 19)
        Me.TextBox14.TabIndex = 3
        Me.TextBox14.Text = "0"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox15.AcceptsReturn = True
        Me.TextBox15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox15.Location = New System.Drawing.Point(354, 131)
        Me.TextBox15.MaxLength = 0
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox15.Size = New System.Drawing.Size(104, 19)
        Me.TextBox15.TabIndex = 4
        Me.TextBox15.Text = "0"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox16.AcceptsReturn = True
        Me.TextBox16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox16.Location = New System.Drawing.Point(354, 157)
        Me.TextBox16.MaxLength = 0
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox16.Size = New System.Drawing.Size(104, 19)
        Me.TextBox16.TabIndex = 5
        Me.TextBox16.Text = "0"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox17.AcceptsReturn = True
        Me.TextBox17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox17.Location = New System.Drawing.Point(354, 183)
        Me.TextBox17.MaxLength = 0
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox17.Size = New System.Drawing.Size(104, 19)
        Me.TextBox17.TabIndex = 6
        Me.TextBox17.Text = "0"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox18.AcceptsReturn = True
        Me.TextBox18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox18.Location = New System.Drawing.Point(354, 209)
        Me.TextBox18.MaxLength = 0
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox18.Size = New System.Drawing.Size(104, 19)
        Me.TextBox18.TabIndex = 7
        Me.TextBox18.Text = "0"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox19.AcceptsReturn = True
        Me.TextBox19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox19.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox19.Location = New System.Drawing.Point(354, 233)
        Me.TextBox19.MaxLength = 0
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox19.Size = New System.Drawing.Size(104, 19)
        Me.TextBox19.TabIndex = 8
        Me.TextBox19.Text = "0"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox20.AcceptsReturn = True
        Me.TextBox20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox20.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox20.Location = New System.Drawing.Point(354, 257)
        Me.TextBox20.MaxLength = 0
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox20.Size = New System.Drawing.Size(104, 19)
        Me.TextBox20.TabIndex = 9
        Me.TextBox20.Text = "0"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Button28.BackColor = System.Drawing.SystemColors.Control
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button28.Location = New System.Drawing.Point(26, 71)
        Me.Button28.Name = "Button28"
        Me.Button28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button28.Size = New System.Drawing.Size(170, 40)
        Me.Button28.TabIndex = 87
        Me.Button28.Text = "Initialize All Parameters"
        Me.Button28.UseVisualStyleBackColor = False
        Me.Button29.BackColor = System.Drawing.SystemColors.Control
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button29.Location = New System.Drawing.Point(26, 123)
        Me.Button29.Name = "Button29"
        Me.Button29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button29.Size = New System.Drawing.Size(170, 40)
        Me.Button29.TabIndex = 88
        Me.Button29.Text = "Save All Parameters"
        Me.Button29.UseVisualStyleBackColor = False
        Me.TextBox21.AcceptsReturn = True
        Me.TextBox21.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox21.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox21.Location = New System.Drawing.Point(136, 25)
        Me.TextBox21.MaxLength = 3
        Me.TextBox21.Multiline = True
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox21.Size = New System.Drawing.Size(58, 19)
        Me.TextBox21.TabIndex = 145
        Me.TextBox21.Text = "1"
        Me.TextBox22.AcceptsReturn = True
        Me.TextBox22.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox22.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox22.Location = New System.Drawing.Point(354, 51)
        Me.TextBox22.MaxLength = 0
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox22.Size = New System.Drawing.Size(104, 19)
        Me.TextBox22.TabIndex = 1
        Me.TextBox22.Text = "0"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Button30.BackColor = System.Drawing.SystemColors.Control
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button30.Location = New System.Drawing.Point(541, 22)
        Me.Button30.Name = "Button30"
        Me.Button30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button30.Size = New System.Drawing.Size(49, 22)
        Me.Button30.TabIndex = 152
        Me.Button30.Text = "WRITE"
        Me.Button30.UseVisualStyleBackColor = False
        Me.Button31.BackColor = System.Drawing.SystemColors.Control
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button31.Location = New System.Drawing.Point(493, 22)
        Me.Button31.Name = "Button31"
        Me.Button31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button31.Size = New System.Drawing.Size(49, 22)
        Me.Button31.TabIndex = 167
        Me.Button31.Text = "READ"
        Me.Button31.UseVisualStyleBackColor = False
        Me.Button32.BackColor = System.Drawing.SystemColors.Control
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button32.Location = New System.Drawing.Point(493, 48)
        Me.Button32.Name = "Button32"
        Me.Button32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button32.Size = New System.Drawing.Size(49, 22)
        Me.Button32.TabIndex = 194
        Me.Button32.Text = "READ"
        Me.Button32.UseVisualStyleBackColor = False
        Me.Button33.BackColor = System.Drawing.SystemColors.Control
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button33.Location = New System.Drawing.Point(493, 74)
        Me.Button33.Name = "Button33"
        Me.Button33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button33.Size = New System.Drawing.Size(49, 22)
        Me.Button33.TabIndex = 195
        Me.Button33.Text = "READ"
        Me.Button33.UseVisualStyleBackColor = False
        Me.Button34.BackColor = System.Drawing.SystemColors.Control
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button34.Location = New System.Drawing.Point(493, 100)
        Me.Button34.Name = "Button34"
        Me.Button34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button34.Size = New System.Drawing.Size(49, 22)
        Me.Button34.TabIndex = 196
        Me.Button34.Text = "READ"
        Me.Button34.UseVisualStyleBackColor = False
        Me.Button35.BackColor = System.Drawing.SystemColors.Control
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button35.Location = New System.Drawing.Point(493, 126)
        Me.Button35.Name = "Button35"
        Me.Button35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button35.Size = New System.Drawing.Size(49, 22)
        Me.Button35.TabIndex = 197
        Me.Button35.Text = "READ"
        Me.Button35.UseVisualStyleBackColor = False
        Me.Button36.BackColor = System.Drawing.SystemColors.Control
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button36.Location = New System.Drawing.Point(493, 152)
        Me.Button36.Name = "Button36"
        Me.Button36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button36.Size = New System.Drawing.Size(49, 22)
        Me.Button36.TabIndex = 198
        Me.Button36.Text = "READ"
        Me.Button36.UseVisualStyleBackColor = False
        Me.Button37.BackColor = System.Drawing.SystemColors.Control
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button37.Location = New System.Drawing.Point(493, 178)
        Me.Button37.Name = "Button37"
        Me.Button37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button37.Size = New System.Drawing.Size(49, 22)
        Me.Button37.TabIndex = 199
        Me.Button37.Text = "READ"
        Me.Button37.UseVisualStyleBackColor = False
        Me.Button38.BackColor = System.Drawing.SystemColors.Control
        Me.Button38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button38.Location = New System.Drawing.Point(493, 204)
        Me.Button38.Name = "Button38"
        Me.Button38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button38.Size = New System.Drawing.Size(49, 22)
        Me.Button38.TabIndex = 200
        Me.Button38.Text = "READ"
        Me.Button38.UseVisualStyleBackColor = False
        Me.Button39.BackColor = System.Drawing.SystemColors.Control
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button39.Location = New System.Drawing.Point(493, 230)
        Me.Button39.Name = "Button39"
        Me.Button39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button39.Size = New System.Drawing.Size(49, 22)
        Me.Button39.TabIndex = 201
        Me.Button39.Text = "READ"
        Me.Button39.UseVisualStyleBackColor = False
        Me.Button40.BackColor = System.Drawing.SystemColors.Control
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button40.Location = New System.Drawing.Point(493, 256)
        Me.Button40.Name = "Button40"
        Me.Button40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button40.Size = New System.Drawing.Size(49, 22)
        Me.Button40.TabIndex = 202
        Me.Button40.Text = "READ"
        Me.Button40.UseVisualStyleBackColor = False
        Me.Button41.BackColor = System.Drawing.SystemColors.Control
        Me.Button41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button41.Location = New System.Drawing.Point(541, 48)
        Me.Button41.Name = "Button41"
        Me.Button41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button41.Size = New System.Drawing.Size(49, 22)
        Me.Button41.TabIndex = 203
        Me.Button41.Text = "WRITE"
        Me.Button41.UseVisualStyleBackColor = False
        Me.Button42.BackColor = System.Drawing.SystemColors.Control
        Me.Button42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button42.Location = New System.Drawing.Point(541, 74)
        Me.Button42.Name = "Button42"
        Me.Button42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button42.Size = New System.Drawing.Size(49, 22)
        Me.Button42.TabIndex = 204
        Me.Button42.Text = "WRITE"
        Me.Button42.UseVisualStyleBackColor = False
        Me.Button43.BackColor = System.Drawing.SystemColors.Control
        Me.Button43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button43.Location = New System.Drawing.Point(541, 100)
        Me.Button43.Name = "Button43"
        Me.Button43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button43.Size = New System.Drawing.Size(49, 22)
        Me.Button43.TabIndex = 205
        Me.Button43.Text = "WRITE"
        Me.Button43.UseVisualStyleBackColor = False
        Me.Button44.BackColor = System.Drawing.SystemColors.Control
        Me.Button44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button44.Location = New System.Drawing.Point(541, 126)
        Me.Button44.Name = "Button44"
        Me.Button44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button44.Size = New System.Drawing.Size(49, 22)
        Me.Button44.TabIndex = 206
        Me.Button44.Text = "WRITE"
        Me.Button44.UseVisualStyleBackColor = False
        Me.Button45.BackColor = System.Drawing.SystemColors.Control
        Me.Button45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button45.Location = New System.Drawing.Point(541, 152)
        Me.Button45.Name = "Button45"
        Me.Button45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button45.Size = New System.Drawing.Size(49, 22)
        Me.Button45.TabIndex = 207
        Me.Button45.Text = "WRITE"
        Me.Button45.UseVisualStyleBackColor = False
        Me.Button46.BackColor = System.Drawing.SystemColors.Control
        Me.Button46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button46.Location = New System.Drawing.Point(541, 178)
        Me.Button46.Name = "Button46"
        Me.Button46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button46.Size = New System.Drawing.Size(49, 22)
        Me.Button46.TabIndex = 208
        Me.Button46.Text = "WRITE"
        Me.Button46.UseVisualStyleBackColor = False
        Me.Button47.BackColor = System.Drawing.SystemColors.Control
        Me.Button47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button47.Location = New System.Drawing.Point(541, 204)
        Me.Button47.Name = "Button47"
        Me.Button47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button47.Size = New System.Drawing.Size(49, 22)
        Me.Button47.TabIndex = 209
        Me.Button47.Text = "WRITE"
        Me.Button47.UseVisualStyleBackColor = False
        Me.Button48.BackColor = System.Drawing.SystemColors.Control
        Me.Button48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button48.Location = New System.Drawing.Point(541, 230)
        Me.Button48.Name = "Button48"
        Me.Button48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button48.Size = New System.Drawing.Size(49, 22)
        Me.Button48.TabIndex = 210
        Me.Button48.Text = "WRITE"
        Me.Button48.UseVisualStyleBackColor = False
        Me.Button49.BackColor = System.Drawing.SystemColors.Control
        Me.Button49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button49.Location = New System.Drawing.Point(541, 256)
        Me.Button49.Name = "Button49"
        Me.Button49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button49.Size = New System.Drawing.Size(49, 22)
        Me.Button49.TabIndex = 211
        Me.Button49.Text = "WRITE"
        Me.Button49.UseVisualStyleBackColor = False
        Me.ParaSaveDlg.DefaultExt = "csv"
        Me.ParaSaveDlg.FileName = "*.csv"
        Me.ParaSaveDlg.Filter = "SV Driver Parameter File|*.csv"
        Me.ParaSaveDlg.Title = "パラメータファイルを保存する"
        Me.ParaOpenDlg.DefaultExt = "csv"
        Me.ParaOpenDlg.FileName = "*.csv"
        Me.ParaOpenDlg.Filter = "SV Driver Parameter File|*.csv"
        Me.ParaOpenDlg.Title = "パラメータファイルを開く"
        Me.AcceptButton = Me.Command7
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(659, 669)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.MSComm1)
        Me.Controls.Add(Me.SSTab1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(20, 66)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Master of SV-NET2"
        Me.CntMenuStrip.ResumeLayout(False)
        Me.SSTab1.ResumeLayout(False)
        Me._Tab_Basic.ResumeLayout(False)
        Me._Tab_Basic.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me._Tab_Program.ResumeLayout(False)
        Me._Tab_Parameters.ResumeLayout(False)
        Me._Tab_Parameters.PerformLayout()
        Me._Tab_Inspection.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me._Tab_PatameterBatch.ResumeLayout(False)
        Me.pnlSelect.ResumeLayout(False)
        CType(Me.ParaDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me._Tab_Alarm.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me._Tab_Environment.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.grpSplSet.ResumeLayout(False)
        Me.grpFileSet.ResumeLayout(False)
        Me.grpFileSet.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me._Tab_Help.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Frame7.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.Frame6.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        CType(Me.Check1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblNetData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSComm1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

    ''';--------------------------------------------------------------------------------------
    '''<summary>パラメータ設定シーケンス固有の手順 (アトリビュート書込みの前に 6 つ、後に 2 つ)。
    ''' ポートの開閉のほかは「コマンド,値」としてドライブへ送る</summary>
    ''';--------------------------------------------------------------------------------------
    Private ReadOnly strParaInitCmd() As String = {
        "PortOpen",                     '// 通信ポートを開く
        "HardStop,1",                   '// ハードストップで動作を止める
        "ControlMode,0",                '// 制御モード 0 でサーボOFF
        "ClearAlarm,1",                 '// アラームクリア
        "ClearPError,1",                '// 偏差クリア
        "InitializeAllParameters,1",    '// 全パラメータの初期化
        "SaveAllParameters,1",          '// 全パラメータの保存
        "PortClose"}                    '// 通信ポートを閉じる
    ''' <summary>
    ''' Steps at indexes below this count (PortOpen through InitializeAllParameters) run before the
    ''' attribute rows. The remaining two run after them.
    ''' </summary>
    Private Const bytParaInitPreCnt As Byte = 6
    '// 形式情報入力の選択 (gint～) が属するパラメータファイル
    Private strParaFileSelected As String

    ''';--------------------------------------------------------------------------------------
    '''<summary>パラメータファイル (CSV) を読み込み、グローバル配列に格納する</summary>
    '''<param name="strFile">パラメータファイルのパス</param>
    '''<returns>読み込めたとき True</returns>
    ''';--------------------------------------------------------------------------------------
    Friend Function ReadParaFile(ByVal strFile As String) As Boolean
        ' Each element holds one CSV line split into fields. The whole file is read before any
        ' global array is resized.
        Dim lstLine As New System.Collections.Generic.List(Of String())
        Dim i As Integer
        Dim j As Integer

        Try
            Using objParser As New TextFieldParser(strFile)
                objParser.SetDelimiters(",")
                Do Until objParser.EndOfData
                    lstLine.Add(objParser.ReadFields())
                Loop
            End Using
            '// 1～4 行目は形式と品番のため、それより短いファイルは扱えない
            If lstLine.Count < 4 Then Return False

            '// (行, 機種) とも 1 から、1 列目は行ごとのアトリビュート ID
            ReDim gArryDataPara(lstLine.Count, lstLine(0).Length - 1)
            ' Row i of each array holds file line i-1, so index 0 is left unused. The first field
            ' goes to gArryAttID and the later fields go to gArryDataPara. Its column count comes
            ' from the first line only, so a later line with fewer fields throws and the function
            ' returns False.
            ReDim gArryAttID(lstLine.Count)
            ReDim gArryDataProc(lstLine.Count)
            For i = 1 To lstLine.Count
                gArryAttID(i) = lstLine(i - 1)(0)
                For j = 1 To gArryDataPara.GetLength(1) - 1
                    gArryDataPara(i, j) = lstLine(i - 1)(j)
                Next
            Next
        Catch ex As Exception
            ' Any failure, such as a missing file, a malformed field or a short line, becomes just
            ' False. The caller shows the message.
            Return False
        End Try
        Return True
    End Function

    ''';--------------------------------------------------------------------------------------
    '''<summary>パラメータファイルの参照ボタン押下時の処理</summary>
    ''';--------------------------------------------------------------------------------------
    Private Sub btnParaFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParaFile.Click
        ' The path box changes only on OK. Cancelling keeps the previous path.
        If ParaOpenDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtParaFile.Text = ParaOpenDlg.FileName
        End If
    End Sub

    ''';--------------------------------------------------------------------------------------
    '''<summary>Set && Save All Parameters ボタン押下時の処理</summary>
    ''';--------------------------------------------------------------------------------------
    Private Sub _Command9_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Command9_4.Click
        ' The file is read again on every click, so edits to the CSV take effect without
        ' restarting.
        If ReadParaFile(txtParaFile.Text) = False Then
            MsgBox("パラメータファイルを読み込めません。" & vbCrLf _
                   & "環境設定のパラメータファイルを確認してください。", _
                   MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        '// 別のファイルでは前の選択のインデックスが使えないため、各リストの先頭から選ぶ
        If txtParaFile.Text <> strParaFileSelected Then
            strParaFileSelected = txtParaFile.Text
            gintProductName = 0
            gintDriveNType = 0
            gintDriveEType = 0
            gintMotorName = 0
            gintMotorNType = 0
            gintMotorEType = 0
        End If

        '// 形式情報入力 (機種の選択)
        Using objNameDlg As New FormNameDlg
            ' Cancelling the model selection stops here, before the progress dialog is shown or
            ' the timer starts.
            If objNameDlg.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        End Using
        ' The name is "TA" followed by entry 4 and then entry 1 of gArryDataProc. For example,
        ' entry 4 = "A" and entry 1 = "B" give "TAAB".
        gstrDriverName = "TA" & gArryDataProc(4) & gArryDataProc(1)
        gstrSelectMotorType = gArryDataProc(2)

        '// パラメータ設定の進行表示 (ロード時に進行度を初期化する)
        gobjDlgSetParaMsg = New DlgSetParaMsg
        gobjDlgSetParaMsg.Show()
        ' Each timer tick performs one step, so the form keeps handling events between
        ' transmissions.
        Timer2.Enabled = True
    End Sub

    ''';--------------------------------------------------------------------------------------
    '''<summary>パラメータ設定シーケンス: 1 回に 1 手順を行い、進行度を 1 つ進める</summary>
    ''';--------------------------------------------------------------------------------------
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim strCmd As String = Nothing

        ' Progress values 0 to 5 index the opening steps directly.
        If gshtProgressCnt < bytParaInitPreCnt Then
            strCmd = strParaInitCmd(gshtProgressCnt)
        ElseIf gshtArrIDCount <= UBound(gArryAttID) Then
            '// アトリビュート ID のある行だけ、選択した機種の値を書き込む
            If gArryAttID(gshtArrIDCount) <> "" Then
                ' The line sent is "<LblNetData text>,<attribute ID>,<value>". Rows whose ID is
                ' empty send nothing.
                MSComm1.Output = _LblNetData_0.Text & "," & gArryAttID(gshtArrIDCount) & "," & gArryDataProc(gshtArrIDCount)
            End If
            ' The row counter advances even for skipped rows, so every row from the starting index
            ' to UBound costs one tick.
            gshtArrIDCount += 1
        Else
            ' The index is progress minus (N-1), where N = UBound(gArryAttID). It lands on 6
            ' (Save) and then 7 (PortClose) only if the attribute phase took N-1 ticks, that is,
            ' if gshtArrIDCount started at 2. With N = 10, progress 15 gives index 6 and progress
            ' 16 gives index 7.
            strCmd = strParaInitCmd(gshtProgressCnt - (UBound(gArryAttID) - 1))
        End If

        Select Case strCmd
            ' Nothing here means an attribute tick whose row was already handled above.
            Case Nothing                '// アトリビュートの手順は送信済み
            Case "PortOpen"
                ' The port steps act on the port object directly. Every other step goes out as
                ' "<LblNetData text>,<command>,<value>".
                MSComm1.PortOpen = True
            Case "PortClose"
                MSComm1.PortOpen = False
            Case Else
                MSComm1.Output = _LblNetData_0.Text & "," & strCmd
        End Select

        gshtProgressCnt += 1
        ' The sequence ends after N-1+8 ticks. With N = 10 that is 6 opening ticks, 9 row ticks
        ' and 2 closing ticks, so the timer stops when progress reaches 17.
        If gshtProgressCnt >= UBound(gArryAttID) - 1 + strParaInitCmd.Length Then
            Timer2.Enabled = False
        End If
    End Sub


End Class
