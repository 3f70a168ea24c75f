Partial Class frmMain
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me._Label10_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(_Label10_0, CType(0, Short))
		Me._Label10_0.Location = New System.Drawing.Point(9, 43)
		Me._Label10_0.Name = "_Label10_0"
		Me._Label10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_0.Size = New System.Drawing.Size(145, 17)
		Me._Label10_0.TabIndex = 74
		Me._Label10_0.Text = "Target Position (Pulses)"
		Me._Label10_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Command16_0.BackColor = System.Drawing.SystemColors.Control
		Me._Command16_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command16_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Command16_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command16.SetIndex(_Command16_0, CType(0, Short))
		Me._Command16_0.Location = New System.Drawing.Point(192, 49)
		Me._Command16_0.Name = "_Command16_0"
		Me._Command16_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command16_0.Size = New System.Drawing.Size(73, 20)
		Me._Command16_0.TabIndex = 173
		Me._Command16_0.Text = "SET"
		Me._Command16_0.UseVisualStyleBackColor = False
		Me.Command17.BackColor = System.Drawing.SystemColors.Control
		Me.Command17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command17.Location = New System.Drawing.Point(115, 22)
		Me.Command17.Name = "Command17"
		Me.Command17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command17.Size = New System.Drawing.Size(73, 23)
		Me.Command17.TabIndex = 176
		Me.Command17.Text = "READ"
		Me.Command17.UseVisualStyleBackColor = False
		Me._Command16_1.BackColor = System.Drawing.SystemColors.Control
		Me._Command16_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command16_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command16.SetIndex(_Command16_1, CType(1, Short))
		Me._Command16_1.Location = New System.Drawing.Point(192, 74)
		Me._Command16_1.Name = "_Command16_1"
		Me._Command16_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command16_1.Size = New System.Drawing.Size(73, 20)
		Me._Command16_1.TabIndex = 177
		Me._Command16_1.Text = "SET"
		Me._Command16_1.UseVisualStyleBackColor = False
		Me._Command16_2.BackColor = System.Drawing.SystemColors.Control
		Me._Command16_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command16_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command16.SetIndex(_Command16_2, CType(2, Short))
		Me._Command16_2.Location = New System.Drawing.Point(192, 99)
		Me._Command16_2.Name = "_Command16_2"
		Me._Command16_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command16_2.Size = New System.Drawing.Size(73, 20)
		Me._Command16_2.TabIndex = 178
		Me._Command16_2.Text = "SET"
		Me._Command16_2.UseVisualStyleBackColor = False
		Me._Text1_1.AcceptsReturn = True
		Me._Text1_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text1_1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Text1.SetIndex(_Text1_1, CType(1, Short))
		Me._Text1_1.Location = New System.Drawing.Point(114, 74)
		Me._Text1_1.MaxLength = 0
		Me._Text1_1.Name = "_Text1_1"
		Me._Text1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_1.Size = New System.Drawing.Size(73, 19)
		Me._Text1_1.TabIndex = 179
		Me._Text1_1.Text = "0"
		Me._Text1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._Text1_2.AcceptsReturn = True
		Me._Text1_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text1_2.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Text1.SetIndex(_Text1_2, CType(2, Short))
		Me._Text1_2.Location = New System.Drawing.Point(114, 99)
		Me._Text1_2.MaxLength = 0
		Me._Text1_2.Name = "_Text1_2"
		Me._Text1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_2.Size = New System.Drawing.Size(73, 19)
		Me._Text1_2.TabIndex = 180
		Me._Text1_2.Text = "0"
		Me._Text1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(txtPowerVol)
		Me.Frame3.Controls.Add(txtDriveTemp)
		Me.Frame3.Controls.Add(Label15)
		Me.Frame3.Controls.Add(Label16)
		Me.Frame3.Controls.Add(_Text5_2)
		Me.Frame3.Controls.Add(_Text5_1)
		Me.Frame3.Controls.Add(_Text5_0)
		Me.Frame3.Controls.Add(_Label9_2)
		Me.Frame3.Controls.Add(_Label9_1)
		Me.Frame3.Controls.Add(_Label9_0)
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(7, 125)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(258, 152)
		Me.Frame3.TabIndex = 181
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "Feedback Data"
		Me.txtPowerVol.AcceptsReturn = True
		Me.txtPowerVol.BackColor = System.Drawing.SystemColors.Control
		Me.txtPowerVol.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPowerVol.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.SetIndex(txtPowerVol, CType(4, Short))
		Me.txtPowerVol.Location = New System.Drawing.Point(179, 122)
		Me.txtPowerVol.MaxLength = 0
		Me.txtPowerVol.Name = "txtPowerVol"
		Me.txtPowerVol.ReadOnly = True
		Me.txtPowerVol.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPowerVol.Size = New System.Drawing.Size(73, 19)
		Me.txtPowerVol.TabIndex = 195
		Me.txtPowerVol.Text = "0"
		Me.txtPowerVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtDriveTemp.AcceptsReturn = True
		Me.txtDriveTemp.BackColor = System.Drawing.SystemColors.Control
		Me.txtDriveTemp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDriveTemp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.SetIndex(txtDriveTemp, CType(3, Short))
		Me.txtDriveTemp.Location = New System.Drawing.Point(179, 98)
		Me.txtDriveTemp.MaxLength = 0
		Me.txtDriveTemp.Name = "txtDriveTemp"
		Me.txtDriveTemp.ReadOnly = True
		Me.txtDriveTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDriveTemp.Size = New System.Drawing.Size(73, 19)
		Me.txtDriveTemp.TabIndex = 194
		Me.txtDriveTemp.Text = "0"
		Me.txtDriveTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(44, 121)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(129, 17)
		Me.Label15.TabIndex = 193
		Me.Label15.Text = "Power Voltage (0.1V)"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(33, 98)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(140, 17)
		Me.Label16.TabIndex = 192
		Me.Label16.Text = "Drive Temperature (0.1℃)"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Text5_2.AcceptsReturn = True
		Me._Text5_2.BackColor = System.Drawing.SystemColors.Control
		Me._Text5_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.SetIndex(_Text5_2, CType(2, Short))
		Me._Text5_2.Location = New System.Drawing.Point(179, 70)
		Me._Text5_2.MaxLength = 0
		Me._Text5_2.Name = "_Text5_2"
		Me._Text5_2.ReadOnly = True
		Me._Text5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_2.Size = New System.Drawing.Size(73, 19)
		Me._Text5_2.TabIndex = 187
		Me._Text5_2.Text = "0"
		Me._Text5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._Text5_1.AcceptsReturn = True
		Me._Text5_1.BackColor = System.Drawing.SystemColors.Control
		Me._Text5_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.SetIndex(_Text5_1, CType(1, Short))
		Me._Text5_1.Location = New System.Drawing.Point(179, 46)
		Me._Text5_1.MaxLength = 0
		Me._Text5_1.Name = "_Text5_1"
		Me._Text5_1.ReadOnly = True
		Me._Text5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_1.Size = New System.Drawing.Size(73, 19)
		Me._Text5_1.TabIndex = 186
		Me._Text5_1.Text = "0"
		Me._Text5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._Text5_0.AcceptsReturn = True
		Me._Text5_0.BackColor = System.Drawing.SystemColors.Control
		Me._Text5_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.SetIndex(_Text5_0, CType(0, Short))
		Me._Text5_0.Location = New System.Drawing.Point(179, 22)
		Me._Text5_0.MaxLength = 0
		Me._Text5_0.Name = "_Text5_0"
		Me._Text5_0.ReadOnly = True
		Me._Text5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_0.Size = New System.Drawing.Size(73, 19)
		Me._Text5_0.TabIndex = 185
		Me._Text5_0.Text = "0"
		Me._Text5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._Label9_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(_Label9_2, CType(2, Short))
		Me._Label9_2.Location = New System.Drawing.Point(44, 70)
		Me._Label9_2.Name = "_Label9_2"
		Me._Label9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_2.Size = New System.Drawing.Size(129, 17)
		Me._Label9_2.TabIndex = 184
		Me._Label9_2.Text = "Actual Current (0.01A)"
		Me._Label9_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label9_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(_Label9_1, CType(1, Short))
		Me._Label9_1.Location = New System.Drawing.Point(44, 45)
		Me._Label9_1.Name = "_Label9_1"
		Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_1.Size = New System.Drawing.Size(129, 17)
		Me._Label9_1.TabIndex = 183
		Me._Label9_1.Text = "Actual Velocity (rpm)"
		Me._Label9_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label9_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(_Label9_0, CType(0, Short))
		Me._Label9_0.Location = New System.Drawing.Point(44, 22)
		Me._Label9_0.Name = "_Label9_0"
		Me._Label9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_0.Size = New System.Drawing.Size(129, 17)
		Me._Label9_0.TabIndex = 182
		Me._Label9_0.Text = "Actual Position (Pulses)"
		Me._Label9_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Tab_Program.Controls.Add(Command11)
		Me._Tab_Program.Controls.Add(Command6)
		Me._Tab_Program.Controls.Add(Command5)
		Me._Tab_Program.Controls.Add(Command4)
		Me._Tab_Program.Controls.Add(_Prog_20)
		Me._Tab_Program.Controls.Add(_Label3_20)
		Me._Tab_Program.Controls.Add(_Prog_19)
		Me._Tab_Program.Controls.Add(_Label3_19)
		Me._Tab_Program.Controls.Add(_Prog_18)
		Me._Tab_Program.Controls.Add(_Label3_18)
		Me._Tab_Program.Controls.Add(_Prog_17)
		Me._Tab_Program.Controls.Add(_Label3_17)
		Me._Tab_Program.Controls.Add(_Prog_16)
		Me._Tab_Program.Controls.Add(_Label3_16)
		Me._Tab_Program.Controls.Add(_Prog_15)
		Me._Tab_Program.Controls.Add(_Label3_15)
		Me._Tab_Program.Controls.Add(_Prog_14)
		Me._Tab_Program.Controls.Add(_Label3_14)
		Me._Tab_Program.Controls.Add(_Prog_13)
		Me._Tab_Program.Controls.Add(_Label3_13)
		Me._Tab_Program.Controls.Add(_Prog_12)
		Me._Tab_Program.Controls.Add(_Label3_12)
		Me._Tab_Program.Controls.Add(_Prog_11)
		Me._Tab_Program.Controls.Add(_Label3_11)
		Me._Tab_Program.Controls.Add(_Prog_10)
		Me._Tab_Program.Controls.Add(_Label3_10)
		Me._Tab_Program.Controls.Add(_Prog_9)
		Me._Tab_Program.Controls.Add(_Label3_9)
		Me._Tab_Program.Controls.Add(_Prog_8)
		Me._Tab_Program.Controls.Add(_Label3_8)
		Me._Tab_Program.Controls.Add(_Prog_7)
		Me._Tab_Program.Controls.Add(_Label3_7)
		Me._Tab_Program.Controls.Add(_Prog_6)
		Me._Tab_Program.Controls.Add(_Label3_6)
		Me._Tab_Program.Controls.Add(_Prog_5)
		Me._Tab_Program.Controls.Add(_Label3_5)
		Me._Tab_Program.Controls.Add(_Prog_4)
		Me._Tab_Program.Controls.Add(_Label3_4)
		Me._Tab_Program.Controls.Add(_Prog_3)
		Me._Tab_Program.Controls.Add(_Label3_3)
		Me._Tab_Program.Controls.Add(_Prog_2)
		Me._Tab_Program.Controls.Add(_Label3_2)
		Me._Tab_Program.Controls.Add(_Prog_1)
		Me._Tab_Program.Controls.Add(_Label3_1)
		Me._Tab_Program.Location = New System.Drawing.Point(4, 22)
		Me._Tab_Program.Name = "_Tab_Program"
		Me._Tab_Program.Size = New System.Drawing.Size(636, 310)
		Me._Tab_Program.TabIndex = 1
		Me._Tab_Program.Text = "Program Operation"
		Me._Tab_Program.UseVisualStyleBackColor = True
		Me.Command11.BackColor = System.Drawing.SystemColors.Control
		Me.Command11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Command11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command11.Location = New System.Drawing.Point(473, 224)
		Me.Command11.Name = "Command11"
		Me.Command11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command11.Size = New System.Drawing.Size(136, 41)
		Me.Command11.TabIndex = 118
		Me.Command11.Text = "DOWNLOAD"
		Me.Command11.UseVisualStyleBackColor = False
		Me.Command6.BackColor = System.Drawing.SystemColors.Control
		Me.Command6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Command6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command6.Location = New System.Drawing.Point(473, 160)
		Me.Command6.Name = "Command6"
		Me.Command6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command6.Size = New System.Drawing.Size(136, 41)
		Me.Command6.TabIndex = 46
		Me.Command6.Text = "SAVE"
		Me.Command6.UseVisualStyleBackColor = False
		Me.Command5.BackColor = System.Drawing.SystemColors.Control
		Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command5.Location = New System.Drawing.Point(473, 96)
		Me.Command5.Name = "Command5"
		Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command5.Size = New System.Drawing.Size(136, 41)
		Me.Command5.TabIndex = 45
		Me.Command5.Text = "READ"
		Me.Command5.UseVisualStyleBackColor = False
		Me.Command4.BackColor = System.Drawing.SystemColors.Control
		Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command4.Location = New System.Drawing.Point(473, 32)
		Me.Command4.Name = "Command4"
		Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command4.Size = New System.Drawing.Size(136, 41)
		Me.Command4.TabIndex = 44
		Me.Command4.Text = "START "
		Me.Command4.UseVisualStyleBackColor = False
		Me._Prog_20.BackColor = System.Drawing.Color.White
		Me._Prog_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_20, CType(20, Short))
		Me._Prog_20.Location = New System.Drawing.Point(288, 248)
		Me._Prog_20.Name = "_Prog_20"
		Me._Prog_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_20.Size = New System.Drawing.Size(137, 17)
		Me._Prog_20.TabIndex = 43
		Me._Label3_20.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_20, CType(20, Short))
		Me._Label3_20.Location = New System.Drawing.Point(240, 248)
		Me._Label3_20.Name = "_Label3_20"
		Me._Label3_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_20.Size = New System.Drawing.Size(49, 17)
		Me._Label3_20.TabIndex = 42
		Me._Label3_20.Text = "Step20"
		Me._Prog_19.BackColor = System.Drawing.Color.White
		Me._Prog_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_19, CType(19, Short))
		Me._Prog_19.Location = New System.Drawing.Point(288, 224)
		Me._Prog_19.Name = "_Prog_19"
		Me._Prog_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_19.Size = New System.Drawing.Size(137, 17)
		Me._Prog_19.TabIndex = 41
		Me._Label3_19.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_19, CType(19, Short))
		Me._Label3_19.Location = New System.Drawing.Point(240, 224)
		Me._Label3_19.Name = "_Label3_19"
		Me._Label3_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_19.Size = New System.Drawing.Size(49, 17)
		Me._Label3_19.TabIndex = 40
		Me._Label3_19.Text = "Step19"
		Me._Prog_18.BackColor = System.Drawing.Color.White
		Me._Prog_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_18, CType(18, Short))
		Me._Prog_18.Location = New System.Drawing.Point(288, 200)
		Me._Prog_18.Name = "_Prog_18"
		Me._Prog_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_18.Size = New System.Drawing.Size(137, 17)
		Me._Prog_18.TabIndex = 39
		Me._Label3_18.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_18, CType(18, Short))
		Me._Label3_18.Location = New System.Drawing.Point(240, 200)
		Me._Label3_18.Name = "_Label3_18"
		Me._Label3_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_18.Size = New System.Drawing.Size(49, 17)
		Me._Label3_18.TabIndex = 38
		Me._Label3_18.Text = "Step18"
		Me._Prog_17.BackColor = System.Drawing.Color.White
		Me._Prog_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_17, CType(17, Short))
		Me._Prog_17.Location = New System.Drawing.Point(288, 176)
		Me._Prog_17.Name = "_Prog_17"
		Me._Prog_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_17.Size = New System.Drawing.Size(137, 17)
		Me._Prog_17.TabIndex = 37
		Me._Label3_17.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_17, CType(17, Short))
		Me._Label3_17.Location = New System.Drawing.Point(240, 176)
		Me._Label3_17.Name = "_Label3_17"
		Me._Label3_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_17.Size = New System.Drawing.Size(49, 17)
		Me._Label3_17.TabIndex = 36
		Me._Label3_17.Text = "Step17"
		Me._Prog_16.BackColor = System.Drawing.Color.White
		Me._Prog_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_16, CType(16, Short))
		Me._Prog_16.Location = New System.Drawing.Point(288, 152)
		Me._Prog_16.Name = "_Prog_16"
		Me._Prog_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_16.Size = New System.Drawing.Size(137, 17)
		Me._Prog_16.TabIndex = 35
		Me._Label3_16.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_16, CType(16, Short))
		Me._Label3_16.Location = New System.Drawing.Point(240, 152)
		Me._Label3_16.Name = "_Label3_16"
		Me._Label3_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_16.Size = New System.Drawing.Size(49, 17)
		Me._Label3_16.TabIndex = 34
		Me._Label3_16.Text = "Step16"
		Me._Prog_15.BackColor = System.Drawing.Color.White
		Me._Prog_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_15, CType(15, Short))
		Me._Prog_15.Location = New System.Drawing.Point(288, 128)
		Me._Prog_15.Name = "_Prog_15"
		Me._Prog_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_15.Size = New System.Drawing.Size(137, 17)
		Me._Prog_15.TabIndex = 33
		Me._Label3_15.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_15, CType(15, Short))
		Me._Label3_15.Location = New System.Drawing.Point(240, 128)
		Me._Label3_15.Name = "_Label3_15"
		Me._Label3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_15.Size = New System.Drawing.Size(49, 17)
		Me._Label3_15.TabIndex = 32
		Me._Label3_15.Text = "Step15"
		Me._Prog_14.BackColor = System.Drawing.Color.White
		Me._Prog_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_14, CType(14, Short))
		Me._Prog_14.Location = New System.Drawing.Point(288, 104)
		Me._Prog_14.Name = "_Prog_14"
		Me._Prog_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_14.Size = New System.Drawing.Size(137, 17)
		Me._Prog_14.TabIndex = 31
		Me._Label3_14.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_14, CType(14, Short))
		Me._Label3_14.Location = New System.Drawing.Point(240, 104)
		Me._Label3_14.Name = "_Label3_14"
		Me._Label3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_14.Size = New System.Drawing.Size(49, 17)
		Me._Label3_14.TabIndex = 30
		Me._Label3_14.Text = "Step14"
		Me._Prog_13.BackColor = System.Drawing.Color.White
		Me._Prog_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_13, CType(13, Short))
		Me._Prog_13.Location = New System.Drawing.Point(288, 80)
		Me._Prog_13.Name = "_Prog_13"
		Me._Prog_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_13.Size = New System.Drawing.Size(137, 17)
		Me._Prog_13.TabIndex = 29
		Me._Label3_13.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_13, CType(13, Short))
		Me._Label3_13.Location = New System.Drawing.Point(240, 80)
		Me._Label3_13.Name = "_Label3_13"
		Me._Label3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_13.Size = New System.Drawing.Size(49, 17)
		Me._Label3_13.TabIndex = 28
		Me._Label3_13.Text = "Step13"
		Me._Prog_12.BackColor = System.Drawing.Color.White
		Me._Prog_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_12, CType(12, Short))
		Me._Prog_12.Location = New System.Drawing.Point(288, 56)
		Me._Prog_12.Name = "_Prog_12"
		Me._Prog_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_12.Size = New System.Drawing.Size(137, 17)
		Me._Prog_12.TabIndex = 27
		Me._Label3_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_12, CType(12, Short))
		Me._Label3_12.Location = New System.Drawing.Point(240, 56)
		Me._Label3_12.Name = "_Label3_12"
		Me._Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_12.Size = New System.Drawing.Size(49, 17)
		Me._Label3_12.TabIndex = 26
		Me._Label3_12.Text = "Step12"
		Me._Prog_11.BackColor = System.Drawing.Color.White
		Me._Prog_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_11, CType(11, Short))
		Me._Prog_11.Location = New System.Drawing.Point(288, 32)
		Me._Prog_11.Name = "_Prog_11"
		Me._Prog_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_11.Size = New System.Drawing.Size(137, 17)
		Me._Prog_11.TabIndex = 25
		Me._Label3_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_11, CType(11, Short))
		Me._Label3_11.Location = New System.Drawing.Point(240, 32)
		Me._Label3_11.Name = "_Label3_11"
		Me._Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_11.Size = New System.Drawing.Size(49, 17)
		Me._Label3_11.TabIndex = 24
		Me._Label3_11.Text = "Step11"
		Me._Prog_10.BackColor = System.Drawing.Color.White
		Me._Prog_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_10, CType(10, Short))
		Me._Prog_10.Location = New System.Drawing.Point(74, 248)
		Me._Prog_10.Name = "_Prog_10"
		Me._Prog_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_10.Size = New System.Drawing.Size(137, 17)
		Me._Prog_10.TabIndex = 23
		Me._Label3_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_10, CType(10, Short))
		Me._Label3_10.Location = New System.Drawing.Point(26, 248)
		Me._Label3_10.Name = "_Label3_10"
		Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_10.Size = New System.Drawing.Size(49, 17)
		Me._Label3_10.TabIndex = 22
		Me._Label3_10.Text = "Step10"
		Me._Prog_9.BackColor = System.Drawing.Color.White
		Me._Prog_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_9, CType(9, Short))
		Me._Prog_9.Location = New System.Drawing.Point(74, 224)
		Me._Prog_9.Name = "_Prog_9"
		Me._Prog_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_9.Size = New System.Drawing.Size(137, 17)
		Me._Prog_9.TabIndex = 21
		Me._Label3_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_9, CType(9, Short))
		Me._Label3_9.Location = New System.Drawing.Point(26, 224)
		Me._Label3_9.Name = "_Label3_9"
		Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_9.Size = New System.Drawing.Size(49, 17)
		Me._Label3_9.TabIndex = 20
		Me._Label3_9.Text = "Step9"
		Me._Prog_8.BackColor = System.Drawing.Color.White
		Me._Prog_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_8, CType(8, Short))
		Me._Prog_8.Location = New System.Drawing.Point(74, 200)
		Me._Prog_8.Name = "_Prog_8"
		Me._Prog_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_8.Size = New System.Drawing.Size(137, 17)
		Me._Prog_8.TabIndex = 19
		Me._Label3_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_8, CType(8, Short))
		Me._Label3_8.Location = New System.Drawing.Point(26, 200)
		Me._Label3_8.Name = "_Label3_8"
		Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_8.Size = New System.Drawing.Size(49, 17)
		Me._Label3_8.TabIndex = 18
		Me._Label3_8.Text = "Step8"
		Me._Prog_7.BackColor = System.Drawing.Color.White
		Me._Prog_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_7, CType(7, Short))
		Me._Prog_7.Location = New System.Drawing.Point(74, 176)
		Me._Prog_7.Name = "_Prog_7"
		Me._Prog_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_7.Size = New System.Drawing.Size(137, 17)
		Me._Prog_7.TabIndex = 17
		Me._Label3_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_7, CType(7, Short))
		Me._Label3_7.Location = New System.Drawing.Point(26, 176)
		Me._Label3_7.Name = "_Label3_7"
		Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_7.Size = New System.Drawing.Size(49, 17)
		Me._Label3_7.TabIndex = 16
		Me._Label3_7.Text = "Step7"
		Me._Prog_6.BackColor = System.Drawing.Color.White
		Me._Prog_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_6, CType(6, Short))
		Me._Prog_6.Location = New System.Drawing.Point(74, 152)
		Me._Prog_6.Name = "_Prog_6"
		Me._Prog_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_6.Size = New System.Drawing.Size(137, 17)
		Me._Prog_6.TabIndex = 15
		Me._Label3_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_6, CType(6, Short))
		Me._Label3_6.Location = New System.Drawing.Point(26, 152)
		Me._Label3_6.Name = "_Label3_6"
		Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_6.Size = New System.Drawing.Size(49, 17)
		Me._Label3_6.TabIndex = 14
		Me._Label3_6.Text = "Step6"
		Me._Prog_5.BackColor = System.Drawing.Color.White
		Me._Prog_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_5, CType(5, Short))
		Me._Prog_5.Location = New System.Drawing.Point(74, 128)
		Me._Prog_5.Name = "_Prog_5"
		Me._Prog_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_5.Size = New System.Drawing.Size(137, 17)
		Me._Prog_5.TabIndex = 13
		Me._Label3_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_5, CType(5, Short))
		Me._Label3_5.Location = New System.Drawing.Point(26, 128)
		Me._Label3_5.Name = "_Label3_5"
		Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_5.Size = New System.Drawing.Size(49, 17)
		Me._Label3_5.TabIndex = 12
		Me._Label3_5.Text = "Step5"
		Me._Prog_4.BackColor = System.Drawing.Color.White
		Me._Prog_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_4, CType(4, Short))
		Me._Prog_4.Location = New System.Drawing.Point(74, 104)
		Me._Prog_4.Name = "_Prog_4"
		Me._Prog_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_4.Size = New System.Drawing.Size(137, 17)
		Me._Prog_4.TabIndex = 11
		Me._Label3_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_4, CType(4, Short))
		Me._Label3_4.Location = New System.Drawing.Point(26, 104)
		Me._Label3_4.Name = "_Label3_4"
		Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_4.Size = New System.Drawing.Size(49, 17)
		Me._Label3_4.TabIndex = 10
		Me._Label3_4.Text = "Step4"
		Me._Prog_3.BackColor = System.Drawing.Color.White
		Me._Prog_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_3, CType(3, Short))
		Me._Prog_3.Location = New System.Drawing.Point(74, 80)
		Me._Prog_3.Name = "_Prog_3"
		Me._Prog_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_3.Size = New System.Drawing.Size(137, 17)
		Me._Prog_3.TabIndex = 9
		Me._Label3_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_3, CType(3, Short))
		Me._Label3_3.Location = New System.Drawing.Point(26, 80)
		Me._Label3_3.Name = "_Label3_3"
		Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_3.Size = New System.Drawing.Size(49, 17)
		Me._Label3_3.TabIndex = 8
		Me._Label3_3.Text = "Step3"
		Me._Prog_2.BackColor = System.Drawing.Color.White
		Me._Prog_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_2, CType(2, Short))
		Me._Prog_2.Location = New System.Drawing.Point(74, 56)
		Me._Prog_2.Name = "_Prog_2"
		Me._Prog_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_2.Size = New System.Drawing.Size(137, 17)
		Me._Prog_2.TabIndex = 7
		Me._Label3_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_2, CType(2, Short))
		Me._Label3_2.Location = New System.Drawing.Point(26, 56)
		Me._Label3_2.Name = "_Label3_2"
		Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_2.Size = New System.Drawing.Size(49, 17)
		Me._Label3_2.TabIndex = 6
		Me._Label3_2.Text = "Step2"
		Me._Prog_1.BackColor = System.Drawing.Color.White
		Me._Prog_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Prog_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Prog_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Prog.SetIndex(_Prog_1, CType(1, Short))
		Me._Prog_1.Location = New System.Drawing.Point(74, 32)
		Me._Prog_1.Name = "_Prog_1"
		Me._Prog_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Prog_1.Size = New System.Drawing.Size(137, 17)
		Me._Prog_1.TabIndex = 5
		Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_1, CType(1, Short))
		Me._Label3_1.Location = New System.Drawing.Point(26, 32)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(49, 17)
		Me._Label3_1.TabIndex = 4
		Me._Label3_1.Text = "Step1"
		Me._Tab_Parameters.Controls.Add(btnbatch)
		Me._Tab_Parameters.Controls.Add(chkTglNum9)
		Me._Tab_Parameters.Controls.Add(chkTglNum8)
		Me._Tab_Parameters.Controls.Add(chkTglNum7)
		Me._Tab_Parameters.Controls.Add(chkTglNum6)
		Me._Tab_Parameters.Controls.Add(chkTglNum5)
		Me._Tab_Parameters.Controls.Add(chkTglNum4)
		Me._Tab_Parameters.Controls.Add(chkTglNum3)
		Me._Tab_Parameters.Controls.Add(chkTglNum2)
		Me._Tab_Parameters.Controls.Add(chkTglNum1)
		Me._Tab_Parameters.Controls.Add(chkTglNum0)
		Me._Tab_Parameters.Controls.Add(_Command9_4)
		Me._Tab_Parameters.Controls.Add(_Label7_0)
		Me._Tab_Parameters.Controls.Add(_Label7_2)
		Me._Tab_Parameters.Controls.Add(_Label7_3)
		Me._Tab_Parameters.Controls.Add(_Label7_4)
		Me._Tab_Parameters.Controls.Add(_Label7_5)
		Me._Tab_Parameters.Controls.Add(_Label7_6)
		Me._Tab_Parameters.Controls.Add(_Label7_7)
		Me._Tab_Parameters.Controls.Add(_Label7_8)
		Me._Tab_Parameters.Controls.Add(_Label7_9)
		Me._Tab_Parameters.Controls.Add(Label14)
		Me._Tab_Parameters.Controls.Add(_Label7_1)
		Me._Tab_Parameters.Controls.Add(_Text2_0)
		Me._Tab_Parameters.Controls.Add(_Text2_2)
		Me._Tab_Parameters.Controls.Add(_Text2_3)
		Me._Tab_Parameters.Controls.Add(_Text2_4)
		Me._Tab_Parameters.Controls.Add(_Text2_5)
		Me._Tab_Parameters.Controls.Add(_Text2_6)
		Me._Tab_Parameters.Controls.Add(_Text2_7)
		Me._Tab_Parameters.Controls.Add(_Text2_8)
		Me._Tab_Parameters.Controls.Add(_Text2_9)
		Me._Tab_Parameters.Controls.Add(_Command9_2)
		Me._Tab_Parameters.Controls.Add(_Command9_3)
		Me._Tab_Parameters.Controls.Add(Text4)
		Me._Tab_Parameters.Controls.Add(_Text2_1)
		Me._Tab_Parameters.Controls.Add(_Command14_0)
		Me._Tab_Parameters.Controls.Add(_Command15_0)
		Me._Tab_Parameters.Controls.Add(_Command15_1)
		Me._Tab_Parameters.Controls.Add(_Command15_2)
		Me._Tab_Parameters.Controls.Add(_Command15_3)
		Me._Tab_Parameters.Controls.Add(_Command15_4)
		Me._Tab_Parameters.Controls.Add(_Command15_5)
		Me._Tab_Parameters.Controls.Add(_Command15_6)
		Me._Tab_Parameters.Controls.Add(_Command15_7)
		Me._Tab_Parameters.Controls.Add(_Command15_8)
		Me._Tab_Parameters.Controls.Add(_Command15_9)
		Me._Tab_Parameters.Controls.Add(_Command14_1)
		Me._Tab_Parameters.Controls.Add(_Command14_2)
		Me._Tab_Parameters.Controls.Add(_Command14_3)
		Me._Tab_Parameters.Controls.Add(_Command14_4)
		Me._Tab_Parameters.Controls.Add(_Command14_5)
		Me._Tab_Parameters.Controls.Add(_Command14_6)
		Me._Tab_Parameters.Controls.Add(_Command14_7)
		Me._Tab_Parameters.Controls.Add(_Command14_8)
		Me._Tab_Parameters.Controls.Add(_Command14_9)
		Me._Tab_Parameters.Location = New System.Drawing.Point(4, 22)
		Me._Tab_Parameters.Name = "_Tab_Parameters"
		Me._Tab_Parameters.Size = New System.Drawing.Size(636, 310)
		Me._Tab_Parameters.TabIndex = 2
		Me._Tab_Parameters.Text = "Parameters"
		Me._Tab_Parameters.UseVisualStyleBackColor = True
		Me.btnbatch.Location = New System.Drawing.Point(14, 284)
		Me.btnbatch.Name = "btnbatch"
		Me.btnbatch.Size = New System.Drawing.Size(170, 19)
		Me.btnbatch.TabIndex = 0
		Me.btnbatch.Text = "インポート／エクスポート"
		Me.btnbatch.UseVisualStyleBackColor = True
		Me.btnbatch.Visible = False
		Me.chkTglNum9.Appearance = System.Windows.Forms.Appearance.Button
		Me.chkTglNum9.AutoSize = True
		Me.chkTglNum9.Location = New System.Drawing.Point(468, 257)
		Me.chkTglNum9.Name = "chkTglNum9"
		Me.chkTglNum9.Size = New System.Drawing.Size(38, 22)
		Me.chkTglNum9.TabIndex = 243
		Me.chkTglNum9.Text = "DEC"
		Me.chkTglNum9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.chkTglNum9.UseVisualStyleBackColor = True
		Me.chkTglNum8.Appearance = System.Windows.Forms.Appearance.Button
		Me.chkTglNum8.AutoSize = True
		Me.chkTglNum8.Location = New System.Drawing.Point(468, 232)
		Me.chkTglNum8.Name = "chkTglNum8"
		Me.chkTglNum8.Size = New System.Drawing.Size(38, 22)
		Me.chkTglNum8.TabIndex = 242
		Me.chkTglNum8.Text = "DEC"
		Me.chkTglNum8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.chkTglNum8.UseVisualStyleBackColor = True
		Me.chkTglNum7.Appearance = System.Windows.Forms.Appearance.Button
		Me.chkTglNum7.AutoSize = True
		Me.chkTglNum7.Location = New System.Drawing.Point(468, 207)
		Me.chkTglNum7.Name = "chkTglNum7"
		Me.chkTglNum7.Size = New System.Drawing.Size(38, 22)
		Me.chkTglNum7.TabIndex = 241
		Me.chkTglNum7.Text = "DEC"
		Me.chkTglNum7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.chkTglNum7.UseVisualStyleBackColor = True
		Me.chkTglNum6.Appearance = System.Windows.Forms.Appearance.Button
		Me.chkTglNum6.AutoSize = True
		Me.chkTglNum6.Location = New System.Drawing.Point(468, 182)
		Me.chkTglNum6.Name = "chkTglNum6"
		Me.chkTglNum6.Size = New System.Drawing.Size(38, 22)
		Me.chkTglNum6.TabIndex = 240
		Me.chkTglNum6.Text = "DEC"
		Me.chkTglNum6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.chkTglNum6.UseVisualStyleBackColor = True
		Me.chkTglNum5.Appearance = System.Windows.Forms.Appearance.Button
		Me.chkTglNum5.AutoSize = True
		Me.chkTglNum5.Location = New System.Drawing.Point(468, 157)
		Me.chkTglNum5.Name = "chkTglNum5"
		Me.chkTglNum5.Size = New System.Drawing.Size(38, 22)
		Me.chkTglNum5.TabIndex = 239
		Me.chkTglNum5.Text = "DEC"
		Me.chkTglNum5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.chkTglNum5.UseVisualStyleBackColor = True
		Me.chkTglNum4.Appearance = System.Windows.Forms.Appearance.Button
		Me.chkTglNum4.AutoSize = True
		Me.chkTglNum4.Location = New System.Drawing.Point(468, 132)
		Me.chkTglNum4.Name = "chkTglNum4"
		Me.chkTglNum4.Size = New System.Drawing.Size(38, 22)
		Me.chkTglNum4.TabIndex = 238
		Me.chkTglNum4.Text = "DEC"
		Me.chkTglNum4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.chkTglNum4.UseVisualStyleBackColor = True
		Me.chkTglNum3.Appearance = System.Windows.Forms.Appearance.Button
		Me.chkTglNum3.AutoSize = True
		Me.chkTglNum3.Location = New System.Drawing.Point(468, 107)
		Me.chkTglNum3.Name = "chkTglNum3"
		Me.chkTglNum3.Size = New System.Drawing.Size(38, 22)
		Me.chkTglNum3.TabIndex = 237
		Me.chkTglNum3.Text = "DEC"
		Me.chkTglNum3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.chkTglNum3.UseVisualStyleBackColor = True
		Me.chkTglNum2.Appearance = System.Windows.Forms.Appearance.Button
		Me.chkTglNum2.AutoSize = True
	End Sub
#End Region 
End Class
