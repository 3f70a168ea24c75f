Partial Class frmMain
	Inherits System.Windows.Forms.Form

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart4()
		Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
		'
		'_Label13_4
		'
		Me._Label13_4.Location = New System.Drawing.Point(202, 169)
		Me._Label13_4.Name = "_Label13_4"
		Me._Label13_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label13_4.Size = New System.Drawing.Size(25, 17)
		Me._Label13_4.TabIndex = 107
		Me._Label13_4.Text = "OK"
		Me._Label13_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label13_3
		'
		Me._Label13_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label13_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label13_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label13_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.SetIndex(Me._Label13_3, CType(3, Short))
		Me._Label13_3.Location = New System.Drawing.Point(202, 145)
		Me._Label13_3.Name = "_Label13_3"
		Me._Label13_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label13_3.Size = New System.Drawing.Size(25, 17)
		Me._Label13_3.TabIndex = 106
		Me._Label13_3.Text = "OK"
		Me._Label13_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label13_2
		'
		Me._Label13_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._Label13_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label13_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label13_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.SetIndex(Me._Label13_2, CType(2, Short))
		Me._Label13_2.Location = New System.Drawing.Point(202, 121)
		Me._Label13_2.Name = "_Label13_2"
		Me._Label13_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label13_2.Size = New System.Drawing.Size(25, 17)
		Me._Label13_2.TabIndex = 105
		Me._Label13_2.Text = "OK"
		Me._Label13_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label13_1
		'
		Me._Label13_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._Label13_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label13_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label13_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.SetIndex(Me._Label13_1, CType(1, Short))
		Me._Label13_1.Location = New System.Drawing.Point(202, 97)
		Me._Label13_1.Name = "_Label13_1"
		Me._Label13_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label13_1.Size = New System.Drawing.Size(25, 17)
		Me._Label13_1.TabIndex = 104
		Me._Label13_1.Text = "NG"
		Me._Label13_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label13_0
		'
		Me._Label13_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._Label13_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label13_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label13_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.SetIndex(Me._Label13_0, CType(0, Short))
		Me._Label13_0.Location = New System.Drawing.Point(202, 73)
		Me._Label13_0.Name = "_Label13_0"
		Me._Label13_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label13_0.Size = New System.Drawing.Size(25, 17)
		Me._Label13_0.TabIndex = 103
		Me._Label13_0.Text = "OK"
		Me._Label13_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Tab_PatameterBatch
		'
		Me._Tab_PatameterBatch.Controls.Add(Me.pnlSelect)
		Me._Tab_PatameterBatch.Location = New System.Drawing.Point(4, 22)
		Me._Tab_PatameterBatch.Name = "_Tab_PatameterBatch"
		Me._Tab_PatameterBatch.Padding = New System.Windows.Forms.Padding(3)
		Me._Tab_PatameterBatch.Size = New System.Drawing.Size(636, 310)
		Me._Tab_PatameterBatch.TabIndex = 7
		Me._Tab_PatameterBatch.Text = "パラメータ一括"
		Me._Tab_PatameterBatch.UseVisualStyleBackColor = True
		'
		'pnlSelect
		'
		Me.pnlSelect.Controls.Add(Me.btnExport)
		Me.pnlSelect.Controls.Add(Me.btnImport)
		Me.pnlSelect.Controls.Add(Me.btnExclWrite)
		Me.pnlSelect.Controls.Add(Me.btnExclRead)
		Me.pnlSelect.Controls.Add(Me.ParaDataGrid)
		Me.pnlSelect.Location = New System.Drawing.Point(12, 16)
		Me.pnlSelect.Name = "pnlSelect"
		Me.pnlSelect.Size = New System.Drawing.Size(618, 288)
		Me.pnlSelect.TabIndex = 244
		'
		'ParaDataGrid
		'
		Me.ParaDataGrid.AllowUserToAddRows = False
		Me.ParaDataGrid.AllowUserToDeleteRows = False
		DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ParaDataGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle18
		DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
		DataGridViewCellStyle19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.ParaDataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
		Me.ParaDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
		Me.ParaDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataID, Me.ParameterName, Me.DATAVALUE, Me.DATATYPE})
		Me.ParaDataGrid.EnableHeadersVisualStyles = False
		Me.ParaDataGrid.Location = New System.Drawing.Point(174, 8)
		Me.ParaDataGrid.MultiSelect = False
		Me.ParaDataGrid.Name = "ParaDataGrid"
		Me.ParaDataGrid.RowTemplate.Height = 21
		Me.ParaDataGrid.Size = New System.Drawing.Size(420, 249)
		Me.ParaDataGrid.TabIndex = 0
		'
		'DataID
		'
		DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
		Me.DataID.DefaultCellStyle = DataGridViewCellStyle20
		Me.DataID.HeaderText = "ID"
		Me.DataID.Name = "DataID"
		Me.DataID.ReadOnly = True
		Me.DataID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.DataID.Width = 30
		'
		'ParameterName
		'
		DataGridViewCellStyle21.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
		Me.ParameterName.DefaultCellStyle = DataGridViewCellStyle21
		Me.ParameterName.HeaderText = "パラメータ名称"
		Me.ParameterName.Name = "ParameterName"
		Me.ParameterName.ReadOnly = True
		Me.ParameterName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.ParameterName.Width = 190
		'
		'DATAVALUE
		'
		DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
		Me.DATAVALUE.DefaultCellStyle = DataGridViewCellStyle22
		Me.DATAVALUE.HeaderText = "値"
		Me.DATAVALUE.Name = "DATAVALUE"
		Me.DATAVALUE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'DATATYPE
		'
		Me.DATATYPE.HeaderText = "表記"
		Me.DATATYPE.Name = "DATATYPE"
		Me.DATATYPE.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
		Me.DATATYPE.Text = "DEC"
		Me.DATATYPE.Width = 40
		'
		'_Tab_Alarm
		'
		Me._Tab_Alarm.Controls.Add(Me.GroupBox1)
		Me._Tab_Alarm.Controls.Add(Me.btnUpdate)
		Me._Tab_Alarm.Location = New System.Drawing.Point(4, 22)
		Me._Tab_Alarm.Name = "_Tab_Alarm"
		Me._Tab_Alarm.Size = New System.Drawing.Size(636, 310)
		Me._Tab_Alarm.TabIndex = 5
		Me._Tab_Alarm.Text = "アラーム情報"
		Me._Tab_Alarm.UseVisualStyleBackColor = True
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.LstAlram)
		Me.GroupBox1.Location = New System.Drawing.Point(14, 16)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(595, 243)
		Me.GroupBox1.TabIndex = 104
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "アラーム履歴情報"
		'
		'btnUpdate
		'
		Me.btnUpdate.BackColor = System.Drawing.SystemColors.Control
		Me.btnUpdate.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnUpdate.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.btnUpdate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnUpdate.Location = New System.Drawing.Point(262, 271)
		Me.btnUpdate.Name = "btnUpdate"
		Me.btnUpdate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnUpdate.Size = New System.Drawing.Size(95, 28)
		Me.btnUpdate.TabIndex = 103
		Me.btnUpdate.Text = "更新"
		Me.btnUpdate.UseVisualStyleBackColor = False
		'
		'_Tab_Environment
		'
		Me._Tab_Environment.Controls.Add(Me.GroupBox4)
		Me._Tab_Environment.Controls.Add(Me.grpSplSet)
		Me._Tab_Environment.Controls.Add(Me.grpFileSet)
		Me._Tab_Environment.Controls.Add(Me.btnDataSave)
		Me._Tab_Environment.Controls.Add(Me.GroupBox2)
		Me._Tab_Environment.Location = New System.Drawing.Point(4, 22)
		Me._Tab_Environment.Name = "_Tab_Environment"
		Me._Tab_Environment.Padding = New System.Windows.Forms.Padding(3)
		Me._Tab_Environment.Size = New System.Drawing.Size(636, 310)
		Me._Tab_Environment.TabIndex = 4
		Me._Tab_Environment.Text = "環境設定"
		Me._Tab_Environment.UseVisualStyleBackColor = True
		'
		'GroupBox4
		'
		Me.GroupBox4.Controls.Add(Me.cmbApBaudRate)
		Me.GroupBox4.Controls.Add(Me.Label49)
		Me.GroupBox4.Controls.Add(Me.cmbComPort)
		Me.GroupBox4.Controls.Add(Me.Label12)
		Me.GroupBox4.Location = New System.Drawing.Point(14, 68)
		Me.GroupBox4.Name = "GroupBox4"
		Me.GroupBox4.Size = New System.Drawing.Size(367, 71)
		Me.GroupBox4.TabIndex = 107
		Me.GroupBox4.TabStop = False
		Me.GroupBox4.Text = "アプリケーション 通信設定"
		'
		'cmbApBaudRate
		'
		Me.cmbApBaudRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbApBaudRate.FormattingEnabled = True
		Me.cmbApBaudRate.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.cmbApBaudRate.Items.AddRange(New Object() {"9600", "19200", "38400", "56000", "115200"})
		Me.cmbApBaudRate.Location = New System.Drawing.Point(100, 43)
		Me.cmbApBaudRate.Name = "cmbApBaudRate"
		Me.cmbApBaudRate.Size = New System.Drawing.Size(99, 20)
		Me.cmbApBaudRate.TabIndex = 5
		'
		'Label49
		'
		Me.Label49.AutoSize = True
		Me.Label49.Location = New System.Drawing.Point(9, 46)
		Me.Label49.Name = "Label49"
		Me.Label49.Size = New System.Drawing.Size(86, 12)
		Me.Label49.TabIndex = 4
		Me.Label49.Text = "通信速度（ｂｐｓ）"
		'
		'cmbComPort
		'
		Me.cmbComPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbComPort.FormattingEnabled = True
		Me.cmbComPort.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.cmbComPort.Location = New System.Drawing.Point(100, 18)
		Me.cmbComPort.Name = "cmbComPort"
		Me.cmbComPort.Size = New System.Drawing.Size(99, 20)
		Me.cmbComPort.TabIndex = 3
		'
		'Label12
		'
		Me.Label12.AutoSize = True
		Me.Label12.Location = New System.Drawing.Point(9, 21)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(88, 12)
		Me.Label12.TabIndex = 0
		Me.Label12.Text = "通信番号（ｐｏｒｔ）"
		'
		'grpSplSet
		'
		Me.grpSplSet.Controls.Add(Me.DataPropertyGrid)
		Me.grpSplSet.Location = New System.Drawing.Point(398, 15)
		Me.grpSplSet.Name = "grpSplSet"
		Me.grpSplSet.Size = New System.Drawing.Size(217, 251)
		Me.grpSplSet.TabIndex = 106
		Me.grpSplSet.TabStop = False
		Me.grpSplSet.Text = "特殊設定"
		'
		'DataPropertyGrid
		'
		Me.DataPropertyGrid.Cursor = System.Windows.Forms.Cursors.Default
		Me.DataPropertyGrid.Location = New System.Drawing.Point(6, 18)
		Me.DataPropertyGrid.Name = "DataPropertyGrid"
		Me.DataPropertyGrid.Size = New System.Drawing.Size(205, 226)
		Me.DataPropertyGrid.TabIndex = 0
		Me.DataPropertyGrid.ToolbarVisible = False
		'
		'grpFileSet
		'
		Me.grpFileSet.Controls.Add(Me.btnRPTFile)
		Me.grpFileSet.Controls.Add(Me.txtRPTFile)
		Me.grpFileSet.Controls.Add(Me.Label21)
		Me.grpFileSet.Controls.Add(Me.btnPRGFile)
		Me.grpFileSet.Controls.Add(Me.btnSTDFile)
		Me.grpFileSet.Controls.Add(Me.btnParaFile)
		Me.grpFileSet.Controls.Add(Me.txtSTDFile)
		Me.grpFileSet.Controls.Add(Me.Label20)
		Me.grpFileSet.Controls.Add(Me.txtPRGFile)
		Me.grpFileSet.Controls.Add(Me.Label19)
		Me.grpFileSet.Controls.Add(Me.Label18)
		Me.grpFileSet.Controls.Add(Me.txtParaFile)
		Me.grpFileSet.Location = New System.Drawing.Point(14, 141)
		Me.grpFileSet.Name = "grpFileSet"
		Me.grpFileSet.Size = New System.Drawing.Size(367, 125)
		Me.grpFileSet.TabIndex = 104
		Me.grpFileSet.TabStop = False
		Me.grpFileSet.Text = "ファイル／フォルダ設定"
		'
		'btnRPTFile
		'
		Me.btnRPTFile.Location = New System.Drawing.Point(309, 71)
		Me.btnRPTFile.Name = "btnRPTFile"
		Me.btnRPTFile.Size = New System.Drawing.Size(46, 23)
		Me.btnRPTFile.TabIndex = 6
		Me.btnRPTFile.Text = "参照"
		Me.btnRPTFile.UseVisualStyleBackColor = True
		'
		'txtRPTFile
		'
		Me.txtRPTFile.Location = New System.Drawing.Point(123, 73)
		Me.txtRPTFile.Name = "txtRPTFile"
		Me.txtRPTFile.Size = New System.Drawing.Size(180, 19)
		Me.txtRPTFile.TabIndex = 2
		'
		'Label21
		'
		Me.Label21.AutoSize = True
		Me.Label21.Location = New System.Drawing.Point(6, 76)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(111, 12)
		Me.Label21.TabIndex = 23
		Me.Label21.Text = "検査結果ﾌｧｲﾙﾌｫﾙﾀﾞ"
		'
		'btnPRGFile
		'
		Me.btnPRGFile.Location = New System.Drawing.Point(309, 20)
		Me.btnPRGFile.Name = "btnPRGFile"
		Me.btnPRGFile.Size = New System.Drawing.Size(46, 23)
		Me.btnPRGFile.TabIndex = 7
		Me.btnPRGFile.Text = "参照"
		Me.btnPRGFile.UseVisualStyleBackColor = True
		'
		'btnSTDFile
		'
		Me.btnSTDFile.Location = New System.Drawing.Point(309, 46)
		Me.btnSTDFile.Name = "btnSTDFile"
		Me.btnSTDFile.Size = New System.Drawing.Size(46, 23)
		Me.btnSTDFile.TabIndex = 5
		Me.btnSTDFile.Text = "参照"
		Me.btnSTDFile.UseVisualStyleBackColor = True
		'
		'btnParaFile
		'
		Me.btnParaFile.Location = New System.Drawing.Point(309, 96)
		Me.btnParaFile.Name = "btnParaFile"
		Me.btnParaFile.Size = New System.Drawing.Size(46, 23)
		Me.btnParaFile.TabIndex = 4
		Me.btnParaFile.Text = "参照"
		Me.btnParaFile.UseVisualStyleBackColor = True
		'
		'txtSTDFile
		'
		Me.txtSTDFile.Location = New System.Drawing.Point(123, 48)
		Me.txtSTDFile.Name = "txtSTDFile"
		Me.txtSTDFile.Size = New System.Drawing.Size(180, 19)
		Me.txtSTDFile.TabIndex = 1
		'
		'Label20
		'
		Me.Label20.AutoSize = True
		Me.Label20.Location = New System.Drawing.Point(6, 25)
		Me.Label20.Name = "Label20"
		Me.Label20.Size = New System.Drawing.Size(87, 12)
		Me.Label20.TabIndex = 18
		Me.Label20.Text = "運転ﾌｧｲﾙﾌｫﾙﾀﾞ"
		'
		'txtPRGFile
		'
		Me.txtPRGFile.Location = New System.Drawing.Point(123, 22)
		Me.txtPRGFile.Name = "txtPRGFile"
		Me.txtPRGFile.Size = New System.Drawing.Size(180, 19)
		Me.txtPRGFile.TabIndex = 3
		'
		'Label19
		'
		Me.Label19.AutoSize = True
		Me.Label19.Location = New System.Drawing.Point(6, 51)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(111, 12)
		Me.Label19.TabIndex = 16
		Me.Label19.Text = "検査基準ﾌｧｲﾙﾌｫﾙﾀﾞ"
		'
		'Label18
		'
		Me.Label18.AutoSize = True
		Me.Label18.Location = New System.Drawing.Point(6, 101)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(71, 12)
		Me.Label18.TabIndex = 14
		Me.Label18.Text = "ﾊﾟﾗﾒｰﾀﾌｧｲﾙ"
		'
		'txtParaFile
		'
		Me.txtParaFile.Location = New System.Drawing.Point(123, 98)
		Me.txtParaFile.Name = "txtParaFile"
		Me.txtParaFile.Size = New System.Drawing.Size(180, 19)
		Me.txtParaFile.TabIndex = 11
		'
		'btnDataSave
		'
		Me.btnDataSave.BackColor = System.Drawing.SystemColors.Control
		Me.btnDataSave.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnDataSave.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.btnDataSave.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnDataSave.Location = New System.Drawing.Point(274, 276)
		Me.btnDataSave.Name = "btnDataSave"
		Me.btnDataSave.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnDataSave.Size = New System.Drawing.Size(95, 28)
		Me.btnDataSave.TabIndex = 102
		Me.btnDataSave.Text = "適用"
		Me.btnDataSave.UseVisualStyleBackColor = False
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.Label17)
		Me.GroupBox2.Controls.Add(Me.cmbBaudRate)
		Me.GroupBox2.Location = New System.Drawing.Point(14, 15)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(367, 47)
		Me.GroupBox2.TabIndex = 1
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "SV-NET 通信設定"
		'
		'Label17
		'
		Me.Label17.AutoSize = True
		Me.Label17.Location = New System.Drawing.Point(9, 21)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(86, 12)
		Me.Label17.TabIndex = 2
		Me.Label17.Text = "通信速度（ｂｐｓ）"
		'
		'cmbBaudRate
		'
		Me.cmbBaudRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbBaudRate.FormattingEnabled = True
		Me.cmbBaudRate.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.cmbBaudRate.Items.AddRange(New Object() {"125KHz", "250KHz", "500KHz", "1MHz", "1.25MHz", "2MHz"})
		Me.cmbBaudRate.Location = New System.Drawing.Point(100, 18)
		Me.cmbBaudRate.Name = "cmbBaudRate"
		Me.cmbBaudRate.Size = New System.Drawing.Size(99, 20)
		Me.cmbBaudRate.TabIndex = 4
		'
		'_Tab_Help
		'
		Me._Tab_Help.Controls.Add(Me.GroupBox3)
		Me._Tab_Help.Location = New System.Drawing.Point(4, 22)
		Me._Tab_Help.Name = "_Tab_Help"
		Me._Tab_Help.Size = New System.Drawing.Size(636, 310)
		Me._Tab_Help.TabIndex = 6
		Me._Tab_Help.Text = "ヘルプ"
		Me._Tab_Help.UseVisualStyleBackColor = True
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.Add(Me.Label47)
		Me.GroupBox3.Controls.Add(Me.Button1)
		Me.GroupBox3.Location = New System.Drawing.Point(14, 15)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(383, 58)
		Me.GroupBox3.TabIndex = 2
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "ヘルプファイル"
		'
		'Label47
		'
		Me.Label47.AutoSize = True
		Me.Label47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label47.Location = New System.Drawing.Point(6, 28)
		Me.Label47.Name = "Label47"
		Me.Label47.Size = New System.Drawing.Size(274, 12)
		Me.Label47.TabIndex = 1
		Me.Label47.Text = "・ＳＶ－ＮＥＴ対応モータドライバ通信ソフト取扱説明書"
		'
		'Button1
		'
		Me.Button1.Location = New System.Drawing.Point(292, 24)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(75, 21)
		Me.Button1.TabIndex = 0
		Me.Button1.Text = "読む"
		Me.Button1.UseVisualStyleBackColor = True
		'
		'Frame7
		'
		Me.Frame7.Controls.Add(Me.lblOUTsts)
		Me.Frame7.Controls.Add(Me.Label24)
		Me.Frame7.Controls.Add(Me.Label23)
		Me.Frame7.Controls.Add(Me.lblINsts)
		Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame7.Location = New System.Drawing.Point(508, 153)
		Me.Frame7.Name = "Frame7"
		Me.Frame7.Size = New System.Drawing.Size(111, 136)
		Me.Frame7.TabIndex = 183
		Me.Frame7.TabStop = False
		Me.Frame7.Text = "I/O Status"
		'
		'lblOUTsts
		'
		Me.lblOUTsts.BackColor = System.Drawing.SystemColors.Control
		Me.lblOUTsts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblOUTsts.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOUTsts.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOUTsts.Location = New System.Drawing.Point(6, 80)
		Me.lblOUTsts.Name = "lblOUTsts"
		Me.lblOUTsts.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOUTsts.Size = New System.Drawing.Size(99, 17)
		Me.lblOUTsts.TabIndex = 140
		Me.lblOUTsts.Text = "OFF"
		Me.lblOUTsts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label24
		'
		Me.Label24.BackColor = System.Drawing.SystemColors.Control
		Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label24.Location = New System.Drawing.Point(4, 62)
		Me.Label24.Name = "Label24"
		Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24.Size = New System.Drawing.Size(49, 17)
		Me.Label24.TabIndex = 139
		Me.Label24.Text = "OUT1-3"
		'
		'Label23
		'
		Me.Label23.BackColor = System.Drawing.SystemColors.Control
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.Location = New System.Drawing.Point(4, 17)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(47, 17)
		Me.Label23.TabIndex = 138
		Me.Label23.Text = "IN1-6"
		'
		'lblINsts
		'
		Me.lblINsts.BackColor = System.Drawing.SystemColors.Control
		Me.lblINsts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblINsts.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblINsts.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblINsts.Location = New System.Drawing.Point(6, 34)
		Me.lblINsts.Name = "lblINsts"
		Me.lblINsts.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblINsts.Size = New System.Drawing.Size(99, 17)
		Me.lblINsts.TabIndex = 130
		Me.lblINsts.Text = "OFF"
		Me.lblINsts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.Label48)
		Me.Frame1.Controls.Add(Me._LblNetData_5)
		Me.Frame1.Controls.Add(Me.Frame7)
		Me.Frame1.Controls.Add(Me.Label5)
		Me.Frame1.Controls.Add(Me.lblConnectData)
		Me.Frame1.Controls.Add(Me.Combo6)
		Me.Frame1.Controls.Add(Me.Frame6)
		Me.Frame1.Controls.Add(Me.Command7)
		Me.Frame1.Controls.Add(Me.Command2)
		Me.Frame1.Controls.Add(Me.Frame5)
		Me.Frame1.Controls.Add(Me.Command1)
		Me.Frame1.Controls.Add(Me._LblNetData_2)
		Me.Frame1.Controls.Add(Me._Label1_2)
		Me.Frame1.Controls.Add(Me._Label1_0)
		Me.Frame1.Controls.Add(Me._LblNetData_0)
		Me.Frame1.Controls.Add(Me.Label11)
		Me.Frame1.Controls.Add(Me._Label1_4)
		Me.Frame1.Controls.Add(Me._LblNetData_4)
		Me.Frame1.Controls.Add(Me._LblNetData_3)
		Me.Frame1.Controls.Add(Me._LblNetData_1)
		Me.Frame1.Controls.Add(Me._Label1_3)
		Me.Frame1.Controls.Add(Me._Label1_1)
		Me.Frame1.Controls.Add(Me.MacIDInfGrp)
		Me.Frame1.Controls.Add(Me._Command9_1)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(8, 5)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(644, 301)
		Me.Frame1.TabIndex = 0
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Net Status"
		'
		'Label48
		'
		Me.Label48.BackColor = System.Drawing.SystemColors.Control
		Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label48.Location = New System.Drawing.Point(455, 50)
		Me.Label48.Name = "Label48"
		Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label48.Size = New System.Drawing.Size(87, 17)
		Me.Label48.TabIndex = 185
		Me.Label48.Text = "Program Code"
		'
		'_LblNetData_5
		'
		Me._LblNetData_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._LblNetData_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._LblNetData_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._LblNetData_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblNetData.SetIndex(Me._LblNetData_5, CType(5, Short))
		Me._LblNetData_5.Location = New System.Drawing.Point(468, 67)
		Me._LblNetData_5.Name = "_LblNetData_5"
		Me._LblNetData_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LblNetData_5.Size = New System.Drawing.Size(49, 17)
		Me._LblNetData_5.TabIndex = 184
		Me._LblNetData_5.Text = "1"
		Me._LblNetData_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label5.Location = New System.Drawing.Point(50, 50)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(65, 17)
		Me.Label5.TabIndex = 160
		Me.Label5.Text = "CONNECT"
		'
		'lblConnectData
		'
		Me.lblConnectData.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lblConnectData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblConnectData.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblConnectData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConnectData.Location = New System.Drawing.Point(52, 67)
		Me.lblConnectData.Name = "lblConnectData"
		Me.lblConnectData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblConnectData.Size = New System.Drawing.Size(56, 17)
		Me.lblConnectData.TabIndex = 159
		Me.lblConnectData.Text = "0"
		Me.lblConnectData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Combo6
		'
		Me.Combo6.BackColor = System.Drawing.SystemColors.Window
		Me.Combo6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Combo6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Combo6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo6.Items.AddRange(New Object() {"125KHz", "250KHz", "500KHz", "1MHz", "1.25MHz", "2MHz"})
		Me.Combo6.Location = New System.Drawing.Point(90, 18)
		Me.Combo6.Name = "Combo6"
		Me.Combo6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Combo6.Size = New System.Drawing.Size(65, 20)
		Me.Combo6.TabIndex = 148
		'
		'Frame6
		'
		Me.Frame6.BackColor = System.Drawing.SystemColors.Control
		Me.Frame6.Controls.Add(Me._Label6_13)
		Me.Frame6.Controls.Add(Me._Label9_9)
		Me.Frame6.Controls.Add(Me._Label6_15)
		Me.Frame6.Controls.Add(Me._Label6_12)
		Me.Frame6.Controls.Add(Me._Label6_11)
		Me.Frame6.Controls.Add(Me._Label8_15)
		Me.Frame6.Controls.Add(Me._Label8_12)
		Me.Frame6.Controls.Add(Me._Label8_6)
		Me.Frame6.Controls.Add(Me._Label8_3)
		Me.Frame6.Controls.Add(Me._Label8_4)
		Me.Frame6.Controls.Add(Me._Label8_5)
		Me.Frame6.Controls.Add(Me._Label8_0)
		Me.Frame6.Controls.Add(Me._Label6_6)
		Me.Frame6.Controls.Add(Me._Label6_3)
		Me.Frame6.Controls.Add(Me._Label6_4)
		Me.Frame6.Controls.Add(Me._Label6_5)
		Me.Frame6.Controls.Add(Me._Label6_0)
		Me.Frame6.Controls.Add(Me._Label8_1)
		Me.Frame6.Controls.Add(Me._Label8_2)
		Me.Frame6.Controls.Add(Me._Label6_1)
		Me.Frame6.Controls.Add(Me._Label6_2)
		Me.Frame6.Controls.Add(Me._Label8_7)
		Me.Frame6.Controls.Add(Me._Label6_7)
		Me.Frame6.Controls.Add(Me._Label8_8)
		Me.Frame6.Controls.Add(Me._Label6_8)
		Me.Frame6.Controls.Add(Me._Label8_11)
		Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame6.Location = New System.Drawing.Point(24, 153)
		Me.Frame6.Name = "Frame6"
		Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame6.Size = New System.Drawing.Size(258, 136)
		Me.Frame6.TabIndex = 119
		Me.Frame6.TabStop = False
		Me.Frame6.Text = "Servo Status"
		'
		'_Label6_13
		'
		Me._Label6_13.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label6_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_13, CType(13, Short))
		Me._Label6_13.Location = New System.Drawing.Point(80, 112)
		Me._Label6_13.Name = "_Label6_13"
		Me._Label6_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_13.Size = New System.Drawing.Size(33, 17)
		Me._Label6_13.TabIndex = 213
		Me._Label6_13.Text = "ON"
		Me._Label6_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Label9_9
		'
		Me._Label9_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_9, CType(9, Short))
		Me._Label9_9.Location = New System.Drawing.Point(8, 112)
		Me._Label9_9.Name = "_Label9_9"
		Me._Label9_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_9.Size = New System.Drawing.Size(65, 17)
		Me._Label9_9.TabIndex = 212
		Me._Label9_9.Text = "PowerWarn"
		'
		'_Label6_15
		'
		Me._Label6_15.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label6_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_15, CType(15, Short))
		Me._Label6_15.Location = New System.Drawing.Point(213, 96)
		Me._Label6_15.Name = "_Label6_15"
		Me._Label6_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_15.Size = New System.Drawing.Size(33, 17)
		Me._Label6_15.TabIndex = 143
		Me._Label6_15.Text = "ON"
		Me._Label6_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Label6_12
		'
		Me._Label6_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label6_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_12, CType(12, Short))
		Me._Label6_12.Location = New System.Drawing.Point(213, 80)
		Me._Label6_12.Name = "_Label6_12"
		Me._Label6_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_12.Size = New System.Drawing.Size(33, 17)
		Me._Label6_12.TabIndex = 142
		Me._Label6_12.Text = "ON"
		Me._Label6_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Label6_11
		'
		Me._Label6_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label6_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_11, CType(11, Short))
		Me._Label6_11.Location = New System.Drawing.Point(213, 64)
		Me._Label6_11.Name = "_Label6_11"
		Me._Label6_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_11.Size = New System.Drawing.Size(33, 17)
		Me._Label6_11.TabIndex = 141
		Me._Label6_11.Text = "ON"
		Me._Label6_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Label8_15
		'
		Me._Label8_15.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(Me._Label8_15, CType(15, Short))
		Me._Label8_15.Location = New System.Drawing.Point(126, 95)
		Me._Label8_15.Name = "_Label8_15"
		Me._Label8_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_15.Size = New System.Drawing.Size(81, 17)
		Me._Label8_15.TabIndex = 140
		Me._Label8_15.Text = "on ECD Reset"
		'
		'_Label8_12
		'
		Me._Label8_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(Me._Label8_12, CType(12, Short))
		Me._Label8_12.Location = New System.Drawing.Point(126, 79)
		Me._Label8_12.Name = "_Label8_12"
		Me._Label8_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_12.Size = New System.Drawing.Size(89, 17)
		Me._Label8_12.TabIndex = 139
		Me._Label8_12.Text = "Battery Warn"
		'
		'_Label8_6
		'
		Me._Label8_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(Me._Label8_6, CType(6, Short))
		Me._Label8_6.Location = New System.Drawing.Point(126, 15)
		Me._Label8_6.Name = "_Label8_6"
		Me._Label8_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_6.Size = New System.Drawing.Size(73, 17)
		Me._Label8_6.TabIndex = 138
		Me._Label8_6.Text = "Torque Limit"
		'
		'_Label8_3
		'
		Me._Label8_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(Me._Label8_3, CType(3, Short))
		Me._Label8_3.Location = New System.Drawing.Point(8, 64)
		Me._Label8_3.Name = "_Label8_3"
		Me._Label8_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_3.Size = New System.Drawing.Size(49, 17)
		Me._Label8_3.TabIndex = 137
		Me._Label8_3.Text = "Fault"
		'
		'_Label8_4
		'
		Me._Label8_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(Me._Label8_4, CType(4, Short))
		Me._Label8_4.Location = New System.Drawing.Point(8, 80)
		Me._Label8_4.Name = "_Label8_4"
		Me._Label8_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_4.Size = New System.Drawing.Size(57, 17)
		Me._Label8_4.TabIndex = 136
		Me._Label8_4.Text = "Fwd Limit"
		'
		'_Label8_5
		'
		Me._Label8_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(Me._Label8_5, CType(5, Short))
		Me._Label8_5.Location = New System.Drawing.Point(8, 96)
		Me._Label8_5.Name = "_Label8_5"
		Me._Label8_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_5.Size = New System.Drawing.Size(57, 17)
		Me._Label8_5.TabIndex = 135
		Me._Label8_5.Text = "Rvs Limit"
		'
		'_Label8_0
		'
		Me._Label8_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(Me._Label8_0, CType(0, Short))
		Me._Label8_0.Location = New System.Drawing.Point(8, 16)
		Me._Label8_0.Name = "_Label8_0"
		Me._Label8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_0.Size = New System.Drawing.Size(66, 17)
		Me._Label8_0.TabIndex = 134
		Me._Label8_0.Text = "Servo ON"
		'
		'_Label6_6
		'
		Me._Label6_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label6_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_6, CType(6, Short))
		Me._Label6_6.Location = New System.Drawing.Point(213, 16)
		Me._Label6_6.Name = "_Label6_6"
		Me._Label6_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_6.Size = New System.Drawing.Size(33, 17)
		Me._Label6_6.TabIndex = 133
		Me._Label6_6.Text = "ON"
		Me._Label6_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Label6_3
		'
		Me._Label6_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label6_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_3, CType(3, Short))
		Me._Label6_3.Location = New System.Drawing.Point(80, 64)
		Me._Label6_3.Name = "_Label6_3"
		Me._Label6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_3.Size = New System.Drawing.Size(33, 17)
		Me._Label6_3.TabIndex = 132
		Me._Label6_3.Text = "ON"
		Me._Label6_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Label6_4
		'
		Me._Label6_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label6_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_4, CType(4, Short))
		Me._Label6_4.Location = New System.Drawing.Point(80, 80)
		Me._Label6_4.Name = "_Label6_4"
		Me._Label6_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_4.Size = New System.Drawing.Size(33, 17)
		Me._Label6_4.TabIndex = 131
		Me._Label6_4.Text = "ON"
		Me._Label6_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Label6_5
		'
		Me._Label6_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label6_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_5, CType(5, Short))
		Me._Label6_5.Location = New System.Drawing.Point(80, 96)
		Me._Label6_5.Name = "_Label6_5"
		Me._Label6_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_5.Size = New System.Drawing.Size(33, 17)
		Me._Label6_5.TabIndex = 130
		Me._Label6_5.Text = "ON"
		Me._Label6_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Label6_0
		'
		Me._Label6_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label6_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_0, CType(0, Short))
		Me._Label6_0.Location = New System.Drawing.Point(80, 16)
		Me._Label6_0.Name = "_Label6_0"
		Me._Label6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_0.Size = New System.Drawing.Size(33, 17)
		Me._Label6_0.TabIndex = 129
		Me._Label6_0.Text = "ON"
		Me._Label6_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Label8_1
		'
		Me._Label8_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(Me._Label8_1, CType(1, Short))
		Me._Label8_1.Location = New System.Drawing.Point(8, 32)
		Me._Label8_1.Name = "_Label8_1"
		Me._Label8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_1.Size = New System.Drawing.Size(65, 17)
		Me._Label8_1.TabIndex = 128
		Me._Label8_1.Text = "Profile"
		'
		'_Label8_2
		'
		Me._Label8_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(Me._Label8_2, CType(2, Short))
		Me._Label8_2.Location = New System.Drawing.Point(8, 48)
		Me._Label8_2.Name = "_Label8_2"
		Me._Label8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_2.Size = New System.Drawing.Size(65, 17)
		Me._Label8_2.TabIndex = 127
		Me._Label8_2.Text = "In Position"
		'
		'_Label6_1
		'
		Me._Label6_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label6_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_1, CType(1, Short))
		Me._Label6_1.Location = New System.Drawing.Point(80, 32)
		Me._Label6_1.Name = "_Label6_1"
		Me._Label6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_1.Size = New System.Drawing.Size(33, 17)
		Me._Label6_1.TabIndex = 126
		Me._Label6_1.Text = "ON"
		Me._Label6_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Label6_2
		'
		Me._Label6_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label6_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_2, CType(2, Short))
		Me._Label6_2.Location = New System.Drawing.Point(80, 48)
		Me._Label6_2.Name = "_Label6_2"
		Me._Label6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_2.Size = New System.Drawing.Size(33, 17)
		Me._Label6_2.TabIndex = 125
		Me._Label6_2.Text = "ON"
		Me._Label6_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Label8_7
		'
		Me._Label8_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(Me._Label8_7, CType(7, Short))
		Me._Label8_7.Location = New System.Drawing.Point(126, 31)
		Me._Label8_7.Name = "_Label8_7"
		Me._Label8_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_7.Size = New System.Drawing.Size(81, 17)
		Me._Label8_7.TabIndex = 124
		Me._Label8_7.Text = "Velocity Limit"
		'
		'_Label6_7
		'
		Me._Label6_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label6_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_7, CType(7, Short))
		Me._Label6_7.Location = New System.Drawing.Point(213, 32)
		Me._Label6_7.Name = "_Label6_7"
		Me._Label6_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_7.Size = New System.Drawing.Size(33, 17)
		Me._Label6_7.TabIndex = 123
		Me._Label6_7.Text = "ON"
		Me._Label6_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Label8_8
		'
		Me._Label8_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(Me._Label8_8, CType(8, Short))
		Me._Label8_8.Location = New System.Drawing.Point(126, 47)
		Me._Label8_8.Name = "_Label8_8"
		Me._Label8_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_8.Size = New System.Drawing.Size(81, 17)
		Me._Label8_8.TabIndex = 122
		Me._Label8_8.Text = "P-error over"
		'
		'_Label6_8
		'
		Me._Label6_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label6_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_8, CType(8, Short))
		Me._Label6_8.Location = New System.Drawing.Point(213, 48)
		Me._Label6_8.Name = "_Label6_8"
		Me._Label6_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_8.Size = New System.Drawing.Size(33, 17)
		Me._Label6_8.TabIndex = 121
		Me._Label6_8.Text = "ON"
		Me._Label6_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Label8_11
		'
		Me._Label8_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(Me._Label8_11, CType(11, Short))
		Me._Label8_11.Location = New System.Drawing.Point(126, 63)
		Me._Label8_11.Name = "_Label8_11"
		Me._Label8_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_11.Size = New System.Drawing.Size(81, 17)
		Me._Label8_11.TabIndex = 120
		Me._Label8_11.Text = "Gain Select"
		'
		'Command7
		'
		Me.Command7.BackColor = System.Drawing.SystemColors.Control
		Me.Command7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Command7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command7.Location = New System.Drawing.Point(182, 9)
		Me.Command7.Name = "Command7"
		Me.Command7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command7.Size = New System.Drawing.Size(105, 33)
		Me.Command7.TabIndex = 95
		Me.Command7.Text = "SEARCH"
		Me.Command7.UseVisualStyleBackColor = False
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(314, 9)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(105, 33)
		Me.Command2.TabIndex = 94
		Me.Command2.Text = "CHANGE"
		Me.Command2.UseVisualStyleBackColor = False
		'
		'Frame5
		'
		Me.Frame5.BackColor = System.Drawing.SystemColors.Control
		Me.Frame5.Controls.Add(Me._Check1_11)
		Me.Frame5.Controls.Add(Me._Check1_0)
		Me.Frame5.Controls.Add(Me._Check1_10)
		Me.Frame5.Controls.Add(Me._Check1_9)
		Me.Frame5.Controls.Add(Me._Command12_0)
		Me.Frame5.Controls.Add(Me._Check1_8)
		Me.Frame5.Controls.Add(Me._Check1_7)
		Me.Frame5.Controls.Add(Me._Check1_6)
		Me.Frame5.Controls.Add(Me._Check1_5)
		Me.Frame5.Controls.Add(Me._Check1_4)
		Me.Frame5.Controls.Add(Me._Check1_3)
		Me.Frame5.Controls.Add(Me._Check1_2)
		Me.Frame5.Controls.Add(Me._Check1_1)
		Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5.Location = New System.Drawing.Point(288, 153)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
	End Sub
End Class
