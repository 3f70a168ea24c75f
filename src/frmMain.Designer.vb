Partial Class frmMain
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents _Text1_0 As System.Windows.Forms.TextBox
	Friend WithEvents CntMenuStrip As System.Windows.Forms.ContextMenuStrip
	Friend WithEvents CntSelect1 As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents CntSelect2 As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents CntSelect3 As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents CntSelect4 As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents CntSelect5 As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents CntSelect6 As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents CntSelect7 As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents CntSelect8 As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MacIDInfGrp As System.Windows.Forms.GroupBox
	Friend WithEvents LstAlram As System.Windows.Forms.ListView
	Friend WithEvents btnImport As System.Windows.Forms.Button
	Friend WithEvents btnExport As System.Windows.Forms.Button
	Friend WithEvents btnExclWrite As System.Windows.Forms.Button
	Friend WithEvents btnExclRead As System.Windows.Forms.Button
	Friend WithEvents _Command9_1 As System.Windows.Forms.Button
	Friend WithEvents SSTab1 As System.Windows.Forms.TabControl
	Friend WithEvents _Tab_Basic As System.Windows.Forms.TabPage
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents _Label2_0 As System.Windows.Forms.Label
	Friend WithEvents _Label2_1 As System.Windows.Forms.Label
	Friend WithEvents _Label2_2 As System.Windows.Forms.Label
	Friend WithEvents Frame2 As System.Windows.Forms.GroupBox
	Friend WithEvents _Command3_6 As System.Windows.Forms.Button
	Friend WithEvents _Command3_5 As System.Windows.Forms.Button
	Friend WithEvents _Command3_4 As System.Windows.Forms.Button
	Friend WithEvents _Command3_3 As System.Windows.Forms.Button
	Friend WithEvents _Command3_2 As System.Windows.Forms.Button
	Friend WithEvents _Command3_1 As System.Windows.Forms.Button
	Friend WithEvents Command13 As System.Windows.Forms.Button
	Friend WithEvents _Command3_0 As System.Windows.Forms.Button
	Friend WithEvents _Text3_6 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_5 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_4 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_3 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_2 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_1 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_0 As System.Windows.Forms.TextBox
	Friend WithEvents _Label10_6 As System.Windows.Forms.Label
	Friend WithEvents _Label10_5 As System.Windows.Forms.Label
	Friend WithEvents _Label10_4 As System.Windows.Forms.Label
	Friend WithEvents _Label10_3 As System.Windows.Forms.Label
	Friend WithEvents _Label10_2 As System.Windows.Forms.Label
	Friend WithEvents _Label10_1 As System.Windows.Forms.Label
	Friend WithEvents _Label10_0 As System.Windows.Forms.Label
	Friend WithEvents _Command16_0 As System.Windows.Forms.Button
	Friend WithEvents Command17 As System.Windows.Forms.Button
	Friend WithEvents _Command16_1 As System.Windows.Forms.Button
	Friend WithEvents _Command16_2 As System.Windows.Forms.Button
	Friend WithEvents _Text1_1 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_2 As System.Windows.Forms.TextBox
	Friend WithEvents Frame3 As System.Windows.Forms.GroupBox
	Friend WithEvents txtPowerVol As System.Windows.Forms.TextBox
	Friend WithEvents txtDriveTemp As System.Windows.Forms.TextBox
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents _Text5_2 As System.Windows.Forms.TextBox
	Friend WithEvents _Text5_1 As System.Windows.Forms.TextBox
	Friend WithEvents _Text5_0 As System.Windows.Forms.TextBox
	Friend WithEvents _Label9_2 As System.Windows.Forms.Label
	Friend WithEvents _Label9_1 As System.Windows.Forms.Label
	Friend WithEvents _Label9_0 As System.Windows.Forms.Label
	Friend WithEvents _Tab_Program As System.Windows.Forms.TabPage
	Friend WithEvents Command11 As System.Windows.Forms.Button
	Friend WithEvents Command6 As System.Windows.Forms.Button
	Friend WithEvents Command5 As System.Windows.Forms.Button
	Friend WithEvents Command4 As System.Windows.Forms.Button
	Friend WithEvents _Prog_20 As System.Windows.Forms.Label
	Friend WithEvents _Label3_20 As System.Windows.Forms.Label
	Friend WithEvents _Prog_19 As System.Windows.Forms.Label
	Friend WithEvents _Label3_19 As System.Windows.Forms.Label
	Friend WithEvents _Prog_18 As System.Windows.Forms.Label
	Friend WithEvents _Label3_18 As System.Windows.Forms.Label
	Friend WithEvents _Prog_17 As System.Windows.Forms.Label
	Friend WithEvents _Label3_17 As System.Windows.Forms.Label
	Friend WithEvents _Prog_16 As System.Windows.Forms.Label
	Friend WithEvents _Label3_16 As System.Windows.Forms.Label
	Friend WithEvents _Prog_15 As System.Windows.Forms.Label
	Friend WithEvents _Label3_15 As System.Windows.Forms.Label
	Friend WithEvents _Prog_14 As System.Windows.Forms.Label
	Friend WithEvents _Label3_14 As System.Windows.Forms.Label
	Friend WithEvents _Prog_13 As System.Windows.Forms.Label
	Friend WithEvents _Label3_13 As System.Windows.Forms.Label
	Friend WithEvents _Prog_12 As System.Windows.Forms.Label
	Friend WithEvents _Label3_12 As System.Windows.Forms.Label
	Friend WithEvents _Prog_11 As System.Windows.Forms.Label
	Friend WithEvents _Label3_11 As System.Windows.Forms.Label
	Friend WithEvents _Prog_10 As System.Windows.Forms.Label
	Friend WithEvents _Label3_10 As System.Windows.Forms.Label
	Friend WithEvents _Prog_9 As System.Windows.Forms.Label
	Friend WithEvents _Label3_9 As System.Windows.Forms.Label
	Friend WithEvents _Prog_8 As System.Windows.Forms.Label
	Friend WithEvents _Label3_8 As System.Windows.Forms.Label
	Friend WithEvents _Prog_7 As System.Windows.Forms.Label
	Friend WithEvents _Label3_7 As System.Windows.Forms.Label
	Friend WithEvents _Prog_6 As System.Windows.Forms.Label
	Friend WithEvents _Label3_6 As System.Windows.Forms.Label
	Friend WithEvents _Prog_5 As System.Windows.Forms.Label
	Friend WithEvents _Label3_5 As System.Windows.Forms.Label
	Friend WithEvents _Prog_4 As System.Windows.Forms.Label
	Friend WithEvents _Label3_4 As System.Windows.Forms.Label
	Friend WithEvents _Prog_3 As System.Windows.Forms.Label
	Friend WithEvents _Label3_3 As System.Windows.Forms.Label
	Friend WithEvents _Prog_2 As System.Windows.Forms.Label
	Friend WithEvents _Label3_2 As System.Windows.Forms.Label
	Friend WithEvents _Prog_1 As System.Windows.Forms.Label
	Friend WithEvents _Label3_1 As System.Windows.Forms.Label
	Friend WithEvents _Tab_Parameters As System.Windows.Forms.TabPage
	Friend WithEvents btnbatch As System.Windows.Forms.CheckBox
	Friend WithEvents chkTglNum9 As System.Windows.Forms.CheckBox
	Friend WithEvents chkTglNum8 As System.Windows.Forms.CheckBox
	Friend WithEvents chkTglNum7 As System.Windows.Forms.CheckBox
	Friend WithEvents chkTglNum6 As System.Windows.Forms.CheckBox
	Friend WithEvents chkTglNum5 As System.Windows.Forms.CheckBox
	Friend WithEvents chkTglNum4 As System.Windows.Forms.CheckBox
	Friend WithEvents chkTglNum3 As System.Windows.Forms.CheckBox
	Friend WithEvents chkTglNum2 As System.Windows.Forms.CheckBox
	Friend WithEvents chkTglNum1 As System.Windows.Forms.CheckBox
	Friend WithEvents chkTglNum0 As System.Windows.Forms.CheckBox
	Friend WithEvents _Command9_4 As System.Windows.Forms.Button
	Friend WithEvents _Label7_0 As System.Windows.Forms.Label
	Friend WithEvents _Label7_2 As System.Windows.Forms.Label
	Friend WithEvents _Label7_3 As System.Windows.Forms.Label
	Friend WithEvents _Label7_4 As System.Windows.Forms.Label
	Friend WithEvents _Label7_5 As System.Windows.Forms.Label
	Friend WithEvents _Label7_6 As System.Windows.Forms.Label
	Friend WithEvents _Label7_7 As System.Windows.Forms.Label
	Friend WithEvents _Label7_8 As System.Windows.Forms.Label
	Friend WithEvents _Label7_9 As System.Windows.Forms.Label
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents _Label7_1 As System.Windows.Forms.Label
	Friend WithEvents _Text2_0 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_2 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_3 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_4 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_5 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_6 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_7 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_8 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_9 As System.Windows.Forms.TextBox
	Friend WithEvents _Command9_2 As System.Windows.Forms.Button
	Friend WithEvents _Command9_3 As System.Windows.Forms.Button
	Friend WithEvents Text4 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_1 As System.Windows.Forms.TextBox
	Friend WithEvents _Command14_0 As System.Windows.Forms.Button
	Friend WithEvents _Command15_0 As System.Windows.Forms.Button
	Friend WithEvents _Command15_1 As System.Windows.Forms.Button
	Friend WithEvents _Command15_2 As System.Windows.Forms.Button
	Friend WithEvents _Command15_3 As System.Windows.Forms.Button
	Friend WithEvents _Command15_4 As System.Windows.Forms.Button
	Friend WithEvents _Command15_5 As System.Windows.Forms.Button
	Friend WithEvents _Command15_6 As System.Windows.Forms.Button
	Friend WithEvents _Command15_7 As System.Windows.Forms.Button
	Friend WithEvents _Command15_8 As System.Windows.Forms.Button
	Friend WithEvents _Command15_9 As System.Windows.Forms.Button
	Friend WithEvents _Command14_1 As System.Windows.Forms.Button
	Friend WithEvents _Command14_2 As System.Windows.Forms.Button
	Friend WithEvents _Command14_3 As System.Windows.Forms.Button
	Friend WithEvents _Command14_4 As System.Windows.Forms.Button
	Friend WithEvents _Command14_5 As System.Windows.Forms.Button
	Friend WithEvents _Command14_6 As System.Windows.Forms.Button
	Friend WithEvents _Command14_7 As System.Windows.Forms.Button
	Friend WithEvents _Command14_8 As System.Windows.Forms.Button
	Friend WithEvents _Command14_9 As System.Windows.Forms.Button
	Friend WithEvents _Tab_Inspection As System.Windows.Forms.TabPage
	Friend WithEvents Frame4 As System.Windows.Forms.GroupBox
	Friend WithEvents lblInspFileName As System.Windows.Forms.Label
	Friend WithEvents _Check3_8 As System.Windows.Forms.CheckBox
	Friend WithEvents _Label13_8 As System.Windows.Forms.Label
	Friend WithEvents Combo4 As System.Windows.Forms.ComboBox
	Friend WithEvents _Check3_1 As System.Windows.Forms.CheckBox
	Friend WithEvents Combo3 As System.Windows.Forms.ComboBox
	Friend WithEvents Command10 As System.Windows.Forms.Button
	Friend WithEvents Command8 As System.Windows.Forms.Button
	Friend WithEvents _Check3_7 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check3_4 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check3_3 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check3_6 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check3_2 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check3_5 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check3_0 As System.Windows.Forms.CheckBox
	Friend WithEvents _Label13_7 As System.Windows.Forms.Label
	Friend WithEvents _Label13_6 As System.Windows.Forms.Label
	Friend WithEvents _Label4_4 As System.Windows.Forms.Label
	Friend WithEvents _Label4_3 As System.Windows.Forms.Label
	Friend WithEvents _Label4_2 As System.Windows.Forms.Label
	Friend WithEvents _Label4_1 As System.Windows.Forms.Label
	Friend WithEvents _Label4_0 As System.Windows.Forms.Label
	Friend WithEvents _Label13_5 As System.Windows.Forms.Label
	Friend WithEvents _Label13_4 As System.Windows.Forms.Label
	Friend WithEvents _Label13_3 As System.Windows.Forms.Label
	Friend WithEvents _Label13_2 As System.Windows.Forms.Label
	Friend WithEvents _Label13_1 As System.Windows.Forms.Label
	Friend WithEvents _Label13_0 As System.Windows.Forms.Label
	Friend WithEvents _Tab_PatameterBatch As System.Windows.Forms.TabPage
	Friend WithEvents pnlSelect As System.Windows.Forms.Panel
	Friend WithEvents ParaDataGrid As System.Windows.Forms.DataGridView
	Friend WithEvents DataID As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents ParameterName As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents DATAVALUE As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents DATATYPE As System.Windows.Forms.DataGridViewButtonColumn
	Friend WithEvents _Tab_Alarm As System.Windows.Forms.TabPage
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents btnUpdate As System.Windows.Forms.Button
	Friend WithEvents _Tab_Environment As System.Windows.Forms.TabPage
	Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
	Friend WithEvents cmbApBaudRate As System.Windows.Forms.ComboBox
	Friend WithEvents Label49 As System.Windows.Forms.Label
	Friend WithEvents cmbComPort As System.Windows.Forms.ComboBox
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents grpSplSet As System.Windows.Forms.GroupBox
	Friend WithEvents DataPropertyGrid As System.Windows.Forms.PropertyGrid
	Friend WithEvents grpFileSet As System.Windows.Forms.GroupBox
	Friend WithEvents btnRPTFile As System.Windows.Forms.Button
	Friend WithEvents txtRPTFile As System.Windows.Forms.TextBox
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents btnPRGFile As System.Windows.Forms.Button
	Friend WithEvents btnSTDFile As System.Windows.Forms.Button
	Friend WithEvents btnParaFile As System.Windows.Forms.Button
	Friend WithEvents txtSTDFile As System.Windows.Forms.TextBox
	Friend WithEvents Label20 As System.Windows.Forms.Label
	Friend WithEvents txtPRGFile As System.Windows.Forms.TextBox
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents txtParaFile As System.Windows.Forms.TextBox
	Friend WithEvents btnDataSave As System.Windows.Forms.Button
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents cmbBaudRate As System.Windows.Forms.ComboBox
	Friend WithEvents _Tab_Help As System.Windows.Forms.TabPage
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents Label47 As System.Windows.Forms.Label
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents Frame7 As System.Windows.Forms.GroupBox
	Friend WithEvents lblOUTsts As System.Windows.Forms.Label
	Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents lblINsts As System.Windows.Forms.Label
	Friend WithEvents CD2Open As System.Windows.Forms.OpenFileDialog
	Friend WithEvents CD2Save As System.Windows.Forms.SaveFileDialog
	Friend WithEvents CD3Save As System.Windows.Forms.SaveFileDialog
	Friend WithEvents CD1Open As System.Windows.Forms.OpenFileDialog
	Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
	Friend WithEvents Label48 As System.Windows.Forms.Label
	Friend WithEvents _LblNetData_5 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents lblConnectData As System.Windows.Forms.Label
	Friend WithEvents Combo6 As System.Windows.Forms.ComboBox
	Friend WithEvents Frame6 As System.Windows.Forms.GroupBox
	Friend WithEvents _Label6_13 As System.Windows.Forms.Label
	Friend WithEvents _Label9_9 As System.Windows.Forms.Label
	Friend WithEvents _Label6_15 As System.Windows.Forms.Label
	Friend WithEvents _Label6_12 As System.Windows.Forms.Label
	Friend WithEvents _Label6_11 As System.Windows.Forms.Label
	Friend WithEvents _Label8_15 As System.Windows.Forms.Label
	Friend WithEvents _Label8_12 As System.Windows.Forms.Label
	Friend WithEvents _Label8_6 As System.Windows.Forms.Label
	Friend WithEvents _Label8_3 As System.Windows.Forms.Label
	Friend WithEvents _Label8_4 As System.Windows.Forms.Label
	Friend WithEvents _Label8_5 As System.Windows.Forms.Label
	Friend WithEvents _Label8_0 As System.Windows.Forms.Label
	Friend WithEvents _Label6_6 As System.Windows.Forms.Label
	Friend WithEvents _Label6_3 As System.Windows.Forms.Label
	Friend WithEvents _Label6_4 As System.Windows.Forms.Label
	Friend WithEvents _Label6_5 As System.Windows.Forms.Label
	Friend WithEvents _Label6_0 As System.Windows.Forms.Label
	Friend WithEvents _Label8_1 As System.Windows.Forms.Label
	Friend WithEvents _Label8_2 As System.Windows.Forms.Label
	Friend WithEvents _Label6_1 As System.Windows.Forms.Label
	Friend WithEvents _Label6_2 As System.Windows.Forms.Label
	Friend WithEvents _Label8_7 As System.Windows.Forms.Label
	Friend WithEvents _Label6_7 As System.Windows.Forms.Label
	Friend WithEvents _Label8_8 As System.Windows.Forms.Label
	Friend WithEvents _Label6_8 As System.Windows.Forms.Label
	Friend WithEvents _Label8_11 As System.Windows.Forms.Label
	Friend WithEvents Command7 As System.Windows.Forms.Button
	Friend WithEvents Command2 As System.Windows.Forms.Button
	Friend WithEvents Frame5 As System.Windows.Forms.GroupBox
	Friend WithEvents _Check1_11 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_0 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_10 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_9 As System.Windows.Forms.CheckBox
	Friend WithEvents _Command12_0 As System.Windows.Forms.Button
	Friend WithEvents _Check1_8 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_7 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_6 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_5 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_4 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_3 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_2 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_1 As System.Windows.Forms.CheckBox
	Friend WithEvents Command1 As System.Windows.Forms.Button
	Friend WithEvents _LblNetData_2 As System.Windows.Forms.Label
	Friend WithEvents _Label1_2 As System.Windows.Forms.Label
	Friend WithEvents _Label1_0 As System.Windows.Forms.Label
	Friend WithEvents _LblNetData_0 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents _Label1_4 As System.Windows.Forms.Label
	Friend WithEvents _LblNetData_4 As System.Windows.Forms.Label
	Friend WithEvents _LblNetData_3 As System.Windows.Forms.Label
	Friend WithEvents _LblNetData_1 As System.Windows.Forms.Label
	Friend WithEvents _Label1_3 As System.Windows.Forms.Label
	Friend WithEvents _Label1_1 As System.Windows.Forms.Label
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents Check1 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Friend WithEvents Check3 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Friend WithEvents Command12 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Friend WithEvents Command14 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Friend WithEvents Command15 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Friend WithEvents Command16 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Friend WithEvents Command3 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Friend WithEvents Command9 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Friend WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label10 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label13 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label8 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents LblNetData As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Prog As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Text1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Text2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Text3 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Text5 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents MSComm1 As AxMSCommLib.AxMSComm
	Friend WithEvents Timer2 As System.Windows.Forms.Timer
	Friend WithEvents OpenParaFileDlg As System.Windows.Forms.OpenFileDialog
	Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
	Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
	Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
	Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents Button3 As System.Windows.Forms.Button
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents Label30 As System.Windows.Forms.Label
	Friend WithEvents Label31 As System.Windows.Forms.Label
	Friend WithEvents Label32 As System.Windows.Forms.Label
	Friend WithEvents Label33 As System.Windows.Forms.Label
	Friend WithEvents Label34 As System.Windows.Forms.Label
	Friend WithEvents Label35 As System.Windows.Forms.Label
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
	Friend WithEvents Button4 As System.Windows.Forms.Button
	Friend WithEvents Button5 As System.Windows.Forms.Button
	Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
	Friend WithEvents Button6 As System.Windows.Forms.Button
	Friend WithEvents Button7 As System.Windows.Forms.Button
	Friend WithEvents Button8 As System.Windows.Forms.Button
	Friend WithEvents Button9 As System.Windows.Forms.Button
	Friend WithEvents Button10 As System.Windows.Forms.Button
	Friend WithEvents Button11 As System.Windows.Forms.Button
	Friend WithEvents Button12 As System.Windows.Forms.Button
	Friend WithEvents Button13 As System.Windows.Forms.Button
	Friend WithEvents Button14 As System.Windows.Forms.Button
	Friend WithEvents Button15 As System.Windows.Forms.Button
	Friend WithEvents Button16 As System.Windows.Forms.Button
	Friend WithEvents Button17 As System.Windows.Forms.Button
	Friend WithEvents Button18 As System.Windows.Forms.Button
	Friend WithEvents Button19 As System.Windows.Forms.Button
	Friend WithEvents Button20 As System.Windows.Forms.Button
	Friend WithEvents Button21 As System.Windows.Forms.Button
	Friend WithEvents Button22 As System.Windows.Forms.Button
	Friend WithEvents Button23 As System.Windows.Forms.Button
	Friend WithEvents Button24 As System.Windows.Forms.Button
	Friend WithEvents Button25 As System.Windows.Forms.Button
	Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
	Friend WithEvents Button26 As System.Windows.Forms.Button
	Friend WithEvents Button27 As System.Windows.Forms.Button
	Friend WithEvents Label36 As System.Windows.Forms.Label
	Friend WithEvents Label37 As System.Windows.Forms.Label
	Friend WithEvents Label38 As System.Windows.Forms.Label
	Friend WithEvents Label39 As System.Windows.Forms.Label
	Friend WithEvents Label40 As System.Windows.Forms.Label
	Friend WithEvents Label41 As System.Windows.Forms.Label
	Friend WithEvents Label42 As System.Windows.Forms.Label
	Friend WithEvents Label43 As System.Windows.Forms.Label
	Friend WithEvents Label44 As System.Windows.Forms.Label
	Friend WithEvents Label45 As System.Windows.Forms.Label
	Friend WithEvents Label46 As System.Windows.Forms.Label
	Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
	Friend WithEvents Button28 As System.Windows.Forms.Button
	Friend WithEvents Button29 As System.Windows.Forms.Button
	Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
	Friend WithEvents Button30 As System.Windows.Forms.Button
	Friend WithEvents Button31 As System.Windows.Forms.Button
	Friend WithEvents Button32 As System.Windows.Forms.Button
	Friend WithEvents Button33 As System.Windows.Forms.Button
	Friend WithEvents Button34 As System.Windows.Forms.Button
	Friend WithEvents Button35 As System.Windows.Forms.Button
	Friend WithEvents Button36 As System.Windows.Forms.Button
	Friend WithEvents Button37 As System.Windows.Forms.Button
	Friend WithEvents Button38 As System.Windows.Forms.Button
	Friend WithEvents Button39 As System.Windows.Forms.Button
	Friend WithEvents Button40 As System.Windows.Forms.Button
	Friend WithEvents Button41 As System.Windows.Forms.Button
	Friend WithEvents Button42 As System.Windows.Forms.Button
	Friend WithEvents Button43 As System.Windows.Forms.Button
	Friend WithEvents Button44 As System.Windows.Forms.Button
	Friend WithEvents Button45 As System.Windows.Forms.Button
	Friend WithEvents Button46 As System.Windows.Forms.Button
	Friend WithEvents Button47 As System.Windows.Forms.Button
	Friend WithEvents Button48 As System.Windows.Forms.Button
	Friend WithEvents Button49 As System.Windows.Forms.Button
	Friend WithEvents ParaSaveDlg As System.Windows.Forms.SaveFileDialog
	Friend WithEvents ParaOpenDlg As System.Windows.Forms.OpenFileDialog
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
	Me.components = New System.ComponentModel.Container
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me._Text1_0 = New System.Windows.Forms.TextBox
    Me.CntMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
    Me.CntSelect1 = New System.Windows.Forms.ToolStripMenuItem
    Me.CntSelect2 = New System.Windows.Forms.ToolStripMenuItem
    Me.CntSelect3 = New System.Windows.Forms.ToolStripMenuItem
    Me.CntSelect4 = New System.Windows.Forms.ToolStripMenuItem
    Me.CntSelect5 = New System.Windows.Forms.ToolStripMenuItem
    Me.CntSelect6 = New System.Windows.Forms.ToolStripMenuItem
    Me.CntSelect7 = New System.Windows.Forms.ToolStripMenuItem
    Me.CntSelect8 = New System.Windows.Forms.ToolStripMenuItem
    Me.MacIDInfGrp = New System.Windows.Forms.GroupBox
    Me.LstAlram = New System.Windows.Forms.ListView
    Me.btnImport = New System.Windows.Forms.Button
    Me.btnExport = New System.Windows.Forms.Button
    Me.btnExclWrite = New System.Windows.Forms.Button
    Me.btnExclRead = New System.Windows.Forms.Button
    Me._Command9_1 = New System.Windows.Forms.Button
    Me.SSTab1 = New System.Windows.Forms.TabControl
    Me._Tab_Basic = New System.Windows.Forms.TabPage
    Me.Label22 = New System.Windows.Forms.Label
    Me._Label2_0 = New System.Windows.Forms.Label
    Me._Label2_1 = New System.Windows.Forms.Label
    Me._Label2_2 = New System.Windows.Forms.Label
    Me.Frame2 = New System.Windows.Forms.GroupBox
    Me._Command3_6 = New System.Windows.Forms.Button
    Me._Command3_5 = New System.Windows.Forms.Button
    Me._Command3_4 = New System.Windows.Forms.Button
    Me._Command3_3 = New System.Windows.Forms.Button
    Me._Command3_2 = New System.Windows.Forms.Button
    Me._Command3_1 = New System.Windows.Forms.Button
    Me.Command13 = New System.Windows.Forms.Button
    Me._Command3_0 = New System.Windows.Forms.Button
    Me._Text3_6 = New System.Windows.Forms.TextBox
    Me._Text3_5 = New System.Windows.Forms.TextBox
    Me._Text3_4 = New System.Windows.Forms.TextBox
    Me._Text3_3 = New System.Windows.Forms.TextBox
    Me._Text3_2 = New System.Windows.Forms.TextBox
    Me._Text3_1 = New System.Windows.Forms.TextBox
    Me._Text3_0 = New System.Windows.Forms.TextBox
    Me._Label10_6 = New System.Windows.Forms.Label
    Me._Label10_5 = New System.Windows.Forms.Label
    Me._Label10_4 = New System.Windows.Forms.Label
    Me._Label10_3 = New System.Windows.Forms.Label
    Me._Label10_2 = New System.Windows.Forms.Label
    Me._Label10_1 = New System.Windows.Forms.Label
    Me._Label10_0 = New System.Windows.Forms.Label
    Me._Command16_0 = New System.Windows.Forms.Button
    Me.Command17 = New System.Windows.Forms.Button
    Me._Command16_1 = New System.Windows.Forms.Button
    Me._Command16_2 = New System.Windows.Forms.Button
    Me._Text1_1 = New System.Windows.Forms.TextBox
    Me._Text1_2 = New System.Windows.Forms.TextBox
    Me.Frame3 = New System.Windows.Forms.GroupBox
    Me.txtPowerVol = New System.Windows.Forms.TextBox
    Me.txtDriveTemp = New System.Windows.Forms.TextBox
    Me.Label15 = New System.Windows.Forms.Label
    Me.Label16 = New System.Windows.Forms.Label
    Me._Text5_2 = New System.Windows.Forms.TextBox
    Me._Text5_1 = New System.Windows.Forms.TextBox
    Me._Text5_0 = New System.Windows.Forms.TextBox
    Me._Label9_2 = New System.Windows.Forms.Label
    Me._Label9_1 = New System.Windows.Forms.Label
    Me._Label9_0 = New System.Windows.Forms.Label
    Me._Tab_Program = New System.Windows.Forms.TabPage
    Me.Command11 = New System.Windows.Forms.Button
    Me.Command6 = New System.Windows.Forms.Button
    Me.Command5 = New System.Windows.Forms.Button
    Me.Command4 = New System.Windows.Forms.Button
    Me._Prog_20 = New System.Windows.Forms.Label
    Me._Label3_20 = New System.Windows.Forms.Label
    Me._Prog_19 = New System.Windows.Forms.Label
    Me._Label3_19 = New System.Windows.Forms.Label
    Me._Prog_18 = New System.Windows.Forms.Label
    Me._Label3_18 = New System.Windows.Forms.Label
    Me._Prog_17 = New System.Windows.Forms.Label
    Me._Label3_17 = New System.Windows.Forms.Label
    Me._Prog_16 = New System.Windows.Forms.Label
    Me._Label3_16 = New System.Windows.Forms.Label
    Me._Prog_15 = New System.Windows.Forms.Label
    Me._Label3_15 = New System.Windows.Forms.Label
    Me._Prog_14 = New System.Windows.Forms.Label
    Me._Label3_14 = New System.Windows.Forms.Label
    Me._Prog_13 = New System.Windows.Forms.Label
    Me._Label3_13 = New System.Windows.Forms.Label
    Me._Prog_12 = New System.Windows.Forms.Label
    Me._Label3_12 = New System.Windows.Forms.Label
    Me._Prog_11 = New System.Windows.Forms.Label
    Me._Label3_11 = New System.Windows.Forms.Label
    Me._Prog_10 = New System.Windows.Forms.Label
    Me._Label3_10 = New System.Windows.Forms.Label
    Me._Prog_9 = New System.Windows.Forms.Label
    Me._Label3_9 = New System.Windows.Forms.Label
    Me._Prog_8 = New System.Windows.Forms.Label
    Me._Label3_8 = New System.Windows.Forms.Label
    Me._Prog_7 = New System.Windows.Forms.Label
    Me._Label3_7 = New System.Windows.Forms.Label
    Me._Prog_6 = New System.Windows.Forms.Label
    Me._Label3_6 = New System.Windows.Forms.Label
    Me._Prog_5 = New System.Windows.Forms.Label
    Me._Label3_5 = New System.Windows.Forms.Label
    Me._Prog_4 = New System.Windows.Forms.Label
    Me._Label3_4 = New System.Windows.Forms.Label
    Me._Prog_3 = New System.Windows.Forms.Label
    Me._Label3_3 = New System.Windows.Forms.Label
    Me._Prog_2 = New System.Windows.Forms.Label
    Me._Label3_2 = New System.Windows.Forms.Label
    Me._Prog_1 = New System.Windows.Forms.Label
    Me._Label3_1 = New System.Windows.Forms.Label
    Me._Tab_Parameters = New System.Windows.Forms.TabPage
    Me.btnbatch = New System.Windows.Forms.CheckBox
    Me.chkTglNum9 = New System.Windows.Forms.CheckBox
    Me.chkTglNum8 = New System.Windows.Forms.CheckBox
    Me.chkTglNum7 = New System.Windows.Forms.CheckBox
    Me.chkTglNum6 = New System.Windows.Forms.CheckBox
    Me.chkTglNum5 = New System.Windows.Forms.CheckBox
    Me.chkTglNum4 = New System.Windows.Forms.CheckBox
    Me.chkTglNum3 = New System.Windows.Forms.CheckBox
    Me.chkTglNum2 = New System.Windows.Forms.CheckBox
    Me.chkTglNum1 = New System.Windows.Forms.CheckBox
    Me.chkTglNum0 = New System.Windows.Forms.CheckBox
    Me._Command9_4 = New System.Windows.Forms.Button
    Me._Label7_0 = New System.Windows.Forms.Label
    Me._Label7_2 = New System.Windows.Forms.Label
    Me._Label7_3 = New System.Windows.Forms.Label
    Me._Label7_4 = New System.Windows.Forms.Label
    Me._Label7_5 = New System.Windows.Forms.Label
    Me._Label7_6 = New System.Windows.Forms.Label
    Me._Label7_7 = New System.Windows.Forms.Label
    Me._Label7_8 = New System.Windows.Forms.Label
    Me._Label7_9 = New System.Windows.Forms.Label
    Me.Label14 = New System.Windows.Forms.Label
    Me._Label7_1 = New System.Windows.Forms.Label
    Me._Text2_0 = New System.Windows.Forms.TextBox
    Me._Text2_2 = New System.Windows.Forms.TextBox
    Me._Text2_3 = New System.Windows.Forms.TextBox
    Me._Text2_4 = New System.Windows.Forms.TextBox
    Me._Text2_5 = New System.Windows.Forms.TextBox
    Me._Text2_6 = New System.Windows.Forms.TextBox
    Me._Text2_7 = New System.Windows.Forms.TextBox
    Me._Text2_8 = New System.Windows.Forms.TextBox
    Me._Text2_9 = New System.Windows.Forms.TextBox
    Me._Command9_2 = New System.Windows.Forms.Button
    Me._Command9_3 = New System.Windows.Forms.Button
    Me.Text4 = New System.Windows.Forms.TextBox
    Me._Text2_1 = New System.Windows.Forms.TextBox
    Me._Command14_0 = New System.Windows.Forms.Button
    Me._Command15_0 = New System.Windows.Forms.Button
    Me._Command15_1 = New System.Windows.Forms.Button
    Me._Command15_2 = New System.Windows.Forms.Button
    Me._Command15_3 = New System.Windows.Forms.Button
    Me._Command15_4 = New System.Windows.Forms.Button
    Me._Command15_5 = New System.Windows.Forms.Button
    Me._Command15_6 = New System.Windows.Forms.Button
    Me._Command15_7 = New System.Windows.Forms.Button
    Me._Command15_8 = New System.Windows.Forms.Button
    Me._Command15_9 = New System.Windows.Forms.Button
    Me._Command14_1 = New System.Windows.Forms.Button
    Me._Command14_2 = New System.Windows.Forms.Button
    Me._Command14_3 = New System.Windows.Forms.Button
    Me._Command14_4 = New System.Windows.Forms.Button
    Me._Command14_5 = New System.Windows.Forms.Button
    Me._Command14_6 = New System.Windows.Forms.Button
    Me._Command14_7 = New System.Windows.Forms.Button
    Me._Command14_8 = New System.Windows.Forms.Button
    Me._Command14_9 = New System.Windows.Forms.Button
    Me._Tab_Inspection = New System.Windows.Forms.TabPage
    Me.Frame4 = New System.Windows.Forms.GroupBox
    Me.lblInspFileName = New System.Windows.Forms.Label
    Me._Check3_8 = New System.Windows.Forms.CheckBox
    Me._Label13_8 = New System.Windows.Forms.Label
    Me.Combo4 = New System.Windows.Forms.ComboBox
    Me._Check3_1 = New System.Windows.Forms.CheckBox
    Me.Combo3 = New System.Windows.Forms.ComboBox
    Me.Command10 = New System.Windows.Forms.Button
    Me.Command8 = New System.Windows.Forms.Button
    Me._Check3_7 = New System.Windows.Forms.CheckBox
    Me._Check3_4 = New System.Windows.Forms.CheckBox
    Me._Check3_3 = New System.Windows.Forms.CheckBox
    Me._Check3_6 = New System.Windows.Forms.CheckBox
    Me._Check3_2 = New System.Windows.Forms.CheckBox
    Me._Check3_5 = New System.Windows.Forms.CheckBox
    Me._Check3_0 = New System.Windows.Forms.CheckBox
    Me._Label13_7 = New System.Windows.Forms.Label
    Me._Label13_6 = New System.Windows.Forms.Label
    Me._Label4_4 = New System.Windows.Forms.Label
    Me._Label4_3 = New System.Windows.Forms.Label
    Me._Label4_2 = New System.Windows.Forms.Label
    Me._Label4_1 = New System.Windows.Forms.Label
    Me._Label4_0 = New System.Windows.Forms.Label
    Me._Label13_5 = New System.Windows.Forms.Label
    Me._Label13_4 = New System.Windows.Forms.Label
    Me._Label13_3 = New System.Windows.Forms.Label
    Me._Label13_2 = New System.Windows.Forms.Label
    Me._Label13_1 = New System.Windows.Forms.Label
    Me._Label13_0 = New System.Windows.Forms.Label
    Me._Tab_PatameterBatch = New System.Windows.Forms.TabPage
    Me.pnlSelect = New System.Windows.Forms.Panel
    Me.ParaDataGrid = New System.Windows.Forms.DataGridView
    Me.DataID = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.ParameterName = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DATAVALUE = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DATATYPE = New System.Windows.Forms.DataGridViewButtonColumn
    Me._Tab_Alarm = New System.Windows.Forms.TabPage
    Me.GroupBox1 = New System.Windows.Forms.GroupBox
    Me.btnUpdate = New System.Windows.Forms.Button
    Me._Tab_Environment = New System.Windows.Forms.TabPage
    Me.GroupBox4 = New System.Windows.Forms.GroupBox
    Me.cmbApBaudRate = New System.Windows.Forms.ComboBox
    Me.Label49 = New System.Windows.Forms.Label
    Me.cmbComPort = New System.Windows.Forms.ComboBox
    Me.Label12 = New System.Windows.Forms.Label
    Me.grpSplSet = New System.Windows.Forms.GroupBox
    Me.DataPropertyGrid = New System.Windows.Forms.PropertyGrid
    Me.grpFileSet = New System.Windows.Forms.GroupBox
    Me.btnRPTFile = New System.Windows.Forms.Button
    Me.txtRPTFile = New System.Windows.Forms.TextBox
    Me.Label21 = New System.Windows.Forms.Label
    Me.btnPRGFile = New System.Windows.Forms.Button
    Me.btnSTDFile = New System.Windows.Forms.Button
    Me.btnParaFile = New System.Windows.Forms.Button
    Me.txtSTDFile = New System.Windows.Forms.TextBox
    Me.Label20 = New System.Windows.Forms.Label
    Me.txtPRGFile = New System.Windows.Forms.TextBox
    Me.Label19 = New System.Windows.Forms.Label
    Me.Label18 = New System.Windows.Forms.Label
    Me.txtParaFile = New System.Windows.Forms.TextBox
    Me.btnDataSave = New System.Windows.Forms.Button
    Me.GroupBox2 = New System.Windows.Forms.GroupBox
    Me.Label17 = New System.Windows.Forms.Label
    Me.cmbBaudRate = New System.Windows.Forms.ComboBox
    Me._Tab_Help = New System.Windows.Forms.TabPage
    Me.GroupBox3 = New System.Windows.Forms.GroupBox
    Me.Label47 = New System.Windows.Forms.Label
    Me.Button1 = New System.Windows.Forms.Button
    Me.Frame7 = New System.Windows.Forms.GroupBox
    Me.lblOUTsts = New System.Windows.Forms.Label
    Me.Label24 = New System.Windows.Forms.Label
    Me.Label23 = New System.Windows.Forms.Label
    Me.lblINsts = New System.Windows.Forms.Label
    Me.CD2Open = New System.Windows.Forms.OpenFileDialog
    Me.CD2Save = New System.Windows.Forms.SaveFileDialog
    Me.CD3Save = New System.Windows.Forms.SaveFileDialog
    Me.CD1Open = New System.Windows.Forms.OpenFileDialog
    Me.Frame1 = New System.Windows.Forms.GroupBox
    Me.Label48 = New System.Windows.Forms.Label
    Me._LblNetData_5 = New System.Windows.Forms.Label
    Me.Label5 = New System.Windows.Forms.Label
    Me.lblConnectData = New System.Windows.Forms.Label
    Me.Combo6 = New System.Windows.Forms.ComboBox
    Me.Frame6 = New System.Windows.Forms.GroupBox
    Me._Label6_13 = New System.Windows.Forms.Label
    Me._Label9_9 = New System.Windows.Forms.Label
    Me._Label6_15 = New System.Windows.Forms.Label
    Me._Label6_12 = New System.Windows.Forms.Label
    Me._Label6_11 = New System.Windows.Forms.Label
    Me._Label8_15 = New System.Windows.Forms.Label
    Me._Label8_12 = New System.Windows.Forms.Label
    Me._Label8_6 = New System.Windows.Forms.Label
    Me._Label8_3 = New System.Windows.Forms.Label
    Me._Label8_4 = New System.Windows.Forms.Label
    Me._Label8_5 = New System.Windows.Forms.Label
    Me._Label8_0 = New System.Windows.Forms.Label
    Me._Label6_6 = New System.Windows.Forms.Label
    Me._Label6_3 = New System.Windows.Forms.Label
    Me._Label6_4 = New System.Windows.Forms.Label
    Me._Label6_5 = New System.Windows.Forms.Label
    Me._Label6_0 = New System.Windows.Forms.Label
    Me._Label8_1 = New System.Windows.Forms.Label
    Me._Label8_2 = New System.Windows.Forms.Label
    Me._Label6_1 = New System.Windows.Forms.Label
    Me._Label6_2 = New System.Windows.Forms.Label
    Me._Label8_7 = New System.Windows.Forms.Label
    Me._Label6_7 = New System.Windows.Forms.Label
    Me._Label8_8 = New System.Windows.Forms.Label
    Me._Label6_8 = New System.Windows.Forms.Label
    Me._Label8_11 = New System.Windows.Forms.Label
    Me.Command7 = New System.Windows.Forms.Button
    Me.Command2 = New System.Windows.Forms.Button
    Me.Frame5 = New System.Windows.Forms.GroupBox
    Me._Check1_11 = New System.Windows.Forms.CheckBox
    Me._Check1_0 = New System.Windows.Forms.CheckBox
    Me._Check1_10 = New System.Windows.Forms.CheckBox
    Me._Check1_9 = New System.Windows.Forms.CheckBox
    Me._Command12_0 = New System.Windows.Forms.Button
    Me._Check1_8 = New System.Windows.Forms.CheckBox
    Me._Check1_7 = New System.Windows.Forms.CheckBox
    Me._Check1_6 = New System.Windows.Forms.CheckBox
    Me._Check1_5 = New System.Windows.Forms.CheckBox
    Me._Check1_4 = New System.Windows.Forms.CheckBox
    Me._Check1_3 = New System.Windows.Forms.CheckBox
    Me._Check1_2 = New System.Windows.Forms.CheckBox
    Me._Check1_1 = New System.Windows.Forms.CheckBox
    Me.Command1 = New System.Windows.Forms.Button
    Me._LblNetData_2 = New System.Windows.Forms.Label
    Me._Label1_2 = New System.Windows.Forms.Label
    Me._Label1_0 = New System.Windows.Forms.Label
    Me._LblNetData_0 = New System.Windows.Forms.Label
    Me.Label11 = New System.Windows.Forms.Label
    Me._Label1_4 = New System.Windows.Forms.Label
    Me._LblNetData_4 = New System.Windows.Forms.Label
    Me._LblNetData_3 = New System.Windows.Forms.Label
    Me._LblNetData_1 = New System.Windows.Forms.Label
    Me._Label1_3 = New System.Windows.Forms.Label
    Me._Label1_1 = New System.Windows.Forms.Label
    Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
    Me.Check1 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
    Me.Check3 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
    Me.Command12 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
    Me.Command14 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
    Me.Command15 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
    Me.Command16 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
    Me.Command3 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
    Me.Command9 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
    Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label13 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.LblNetData = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Prog = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
    Me.Text2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
    Me.Text3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
    Me.Text5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
    Me.MSComm1 = New AxMSCommLib.AxMSComm
    Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
    Me.OpenParaFileDlg = New System.Windows.Forms.OpenFileDialog
    Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
    Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
    Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
    Me.CheckBox4 = New System.Windows.Forms.CheckBox
    Me.CheckBox5 = New System.Windows.Forms.CheckBox
    Me.CheckBox6 = New System.Windows.Forms.CheckBox
    Me.Button2 = New System.Windows.Forms.Button
    Me.Button3 = New System.Windows.Forms.Button
    Me.Label25 = New System.Windows.Forms.Label
    Me.Label26 = New System.Windows.Forms.Label
    Me.Label27 = New System.Windows.Forms.Label
    Me.Label28 = New System.Windows.Forms.Label
    Me.Label29 = New System.Windows.Forms.Label
    Me.Label30 = New System.Windows.Forms.Label
    Me.Label31 = New System.Windows.Forms.Label
    Me.Label32 = New System.Windows.Forms.Label
    Me.Label33 = New System.Windows.Forms.Label
    Me.Label34 = New System.Windows.Forms.Label
    Me.Label35 = New System.Windows.Forms.Label
    Me.TextBox1 = New System.Windows.Forms.TextBox
    Me.TextBox2 = New System.Windows.Forms.TextBox
    Me.TextBox3 = New System.Windows.Forms.TextBox
    Me.TextBox4 = New System.Windows.Forms.TextBox
    Me.TextBox5 = New System.Windows.Forms.TextBox
    Me.TextBox6 = New System.Windows.Forms.TextBox
    Me.TextBox7 = New System.Windows.Forms.TextBox
    Me.TextBox8 = New System.Windows.Forms.TextBox
    Me.TextBox9 = New System.Windows.Forms.TextBox
    Me.Button4 = New System.Windows.Forms.Button
    Me.Button5 = New System.Windows.Forms.Button
    Me.TextBox10 = New System.Windows.Forms.TextBox
    Me.TextBox11 = New System.Windows.Forms.TextBox
    Me.Button6 = New System.Windows.Forms.Button
    Me.Button7 = New System.Windows.Forms.Button
    Me.Button8 = New System.Windows.Forms.Button
    Me.Button9 = New System.Windows.Forms.Button
    Me.Button10 = New System.Windows.Forms.Button
    Me.Button11 = New System.Windows.Forms.Button
    Me.Button12 = New System.Windows.Forms.Button
    Me.Button13 = New System.Windows.Forms.Button
    Me.Button14 = New System.Windows.Forms.Button
    Me.Button15 = New System.Windows.Forms.Button
    Me.Button16 = New System.Windows.Forms.Button
    Me.Button17 = New System.Windows.Forms.Button
    Me.Button18 = New System.Windows.Forms.Button
    Me.Button19 = New System.Windows.Forms.Button
    Me.Button20 = New System.Windows.Forms.Button
    Me.Button21 = New System.Windows.Forms.Button
    Me.Button22 = New System.Windows.Forms.Button
    Me.Button23 = New System.Windows.Forms.Button
    Me.Button24 = New System.Windows.Forms.Button
    Me.Button25 = New System.Windows.Forms.Button
    Me.CheckBox7 = New System.Windows.Forms.CheckBox
    Me.CheckBox8 = New System.Windows.Forms.CheckBox
    Me.CheckBox9 = New System.Windows.Forms.CheckBox
    Me.Button26 = New System.Windows.Forms.Button
    Me.Button27 = New System.Windows.Forms.Button
    Me.Label36 = New System.Windows.Forms.Label
    Me.Label37 = New System.Windows.Forms.Label
    Me.Label38 = New System.Windows.Forms.Label
    Me.Label39 = New System.Windows.Forms.Label
    Me.Label40 = New System.Windows.Forms.Label
    Me.Label41 = New System.Windows.Forms.Label
    Me.Label42 = New System.Windows.Forms.Label
    Me.Label43 = New System.Windows.Forms.Label
    Me.Label44 = New System.Windows.Forms.Label
    Me.Label45 = New System.Windows.Forms.Label
    Me.Label46 = New System.Windows.Forms.Label
    Me.TextBox12 = New System.Windows.Forms.TextBox
    Me.TextBox13 = New System.Windows.Forms.TextBox
    Me.TextBox14 = New System.Windows.Forms.TextBox
    Me.TextBox15 = New System.Windows.Forms.TextBox
    Me.TextBox16 = New System.Windows.Forms.TextBox
    Me.TextBox17 = New System.Windows.Forms.TextBox
    Me.TextBox18 = New System.Windows.Forms.TextBox
    Me.TextBox19 = New System.Windows.Forms.TextBox
    Me.TextBox20 = New System.Windows.Forms.TextBox
    Me.Button28 = New System.Windows.Forms.Button
    Me.Button29 = New System.Windows.Forms.Button
    Me.TextBox21 = New System.Windows.Forms.TextBox
    Me.TextBox22 = New System.Windows.Forms.TextBox
    Me.Button30 = New System.Windows.Forms.Button
    Me.Button31 = New System.Windows.Forms.Button
    Me.Button32 = New System.Windows.Forms.Button
    Me.Button33 = New System.Windows.Forms.Button
    Me.Button34 = New System.Windows.Forms.Button
    Me.Button35 = New System.Windows.Forms.Button
    Me.Button36 = New System.Windows.Forms.Button
    Me.Button37 = New System.Windows.Forms.Button
    Me.Button38 = New System.Windows.Forms.Button
    Me.Button39 = New System.Windows.Forms.Button
    Me.Button40 = New System.Windows.Forms.Button
    Me.Button41 = New System.Windows.Forms.Button
    Me.Button42 = New System.Windows.Forms.Button
    Me.Button43 = New System.Windows.Forms.Button
    Me.Button44 = New System.Windows.Forms.Button
    Me.Button45 = New System.Windows.Forms.Button
    Me.Button46 = New System.Windows.Forms.Button
    Me.Button47 = New System.Windows.Forms.Button
    Me.Button48 = New System.Windows.Forms.Button
    Me.Button49 = New System.Windows.Forms.Button
    Me.ParaSaveDlg = New System.Windows.Forms.SaveFileDialog
    Me.ParaOpenDlg = New System.Windows.Forms.OpenFileDialog
    Me.CntMenuStrip.SuspendLayout()
    Me.SSTab1.SuspendLayout()
    Me._Tab_Basic.SuspendLayout()
    Me.Frame2.SuspendLayout()
    Me.Frame3.SuspendLayout()
    Me._Tab_Program.SuspendLayout()
    Me._Tab_Parameters.SuspendLayout()
    Me._Tab_Inspection.SuspendLayout()
    Me.Frame4.SuspendLayout()
    Me._Tab_PatameterBatch.SuspendLayout()
    Me.pnlSelect.SuspendLayout()
    CType(Me.ParaDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
    Me._Tab_Alarm.SuspendLayout()
    Me.GroupBox1.SuspendLayout()
    Me._Tab_Environment.SuspendLayout()
    Me.GroupBox4.SuspendLayout()
    Me.grpSplSet.SuspendLayout()
    Me.grpFileSet.SuspendLayout()
    Me.GroupBox2.SuspendLayout()
    Me._Tab_Help.SuspendLayout()
    Me.GroupBox3.SuspendLayout()
    Me.Frame7.SuspendLayout()
    Me.Frame1.SuspendLayout()
    Me.Frame6.SuspendLayout()
    Me.Frame5.SuspendLayout()
    CType(Me.Check1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Check3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Command12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Command14, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Command15, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Command16, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Command3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Command9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LblNetData, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Prog, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.MSComm1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.StatusStrip1.SuspendLayout()
    Me.SuspendLayout()
    '
    '_Text1_0
    '
    Me._Text1_0.AcceptsReturn = True
    Me._Text1_0.BackColor = System.Drawing.SystemColors.Window
    Me._Text1_0.ContextMenuStrip = Me.CntMenuStrip
    Me._Text1_0.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._Text1_0.ForeColor = System.Drawing.SystemColors.WindowText
    Me._Text1_0.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Text1.SetIndex(Me._Text1_0, CType(0, Short))
    Me._Text1_0.Location = New System.Drawing.Point(114, 49)
    Me._Text1_0.MaxLength = 2
    Me._Text1_0.Name = "_Text1_0"
    Me._Text1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Text1_0.Size = New System.Drawing.Size(73, 19)
    Me._Text1_0.TabIndex = 172
    Me._Text1_0.Text = "0"
    Me._Text1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me._Text1_0, "Control Mode:  0: servo off, 1:Position, 2:Velocity, 3:Torque, 4:Homing, 5:Autotu" & _
            "ning, 13:Wizard 15:Demo")
    '
    'CntMenuStrip
    '
    Me.CntMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CntSelect1, Me.CntSelect2, Me.CntSelect3, Me.CntSelect4, Me.CntSelect5, Me.CntSelect6, Me.CntSelect7, Me.CntSelect8})
    Me.CntMenuStrip.Name = "CntMenuStrip"
    Me.CntMenuStrip.ShowCheckMargin = True
    Me.CntMenuStrip.ShowImageMargin = False
    Me.CntMenuStrip.Size = New System.Drawing.Size(162, 180)
    '
    'CntSelect1
    '
    Me.CntSelect1.Name = "CntSelect1"
    Me.CntSelect1.Size = New System.Drawing.Size(161, 22)
    Me.CntSelect1.Tag = "0"
    Me.CntSelect1.Text = "0:Servo OFF"
    '
    'CntSelect2
    '
    Me.CntSelect2.Name = "CntSelect2"
    Me.CntSelect2.Size = New System.Drawing.Size(161, 22)
    Me.CntSelect2.Tag = "1"
    Me.CntSelect2.Text = "1:Position Control"
    '
    'CntSelect3
    '
    Me.CntSelect3.Name = "CntSelect3"
    Me.CntSelect3.Size = New System.Drawing.Size(161, 22)
    Me.CntSelect3.Tag = "2"
    Me.CntSelect3.Text = "2:Velocity Control"
    '
    'CntSelect4
    '
    Me.CntSelect4.Name = "CntSelect4"
    Me.CntSelect4.Size = New System.Drawing.Size(161, 22)
    Me.CntSelect4.Tag = "3"
    Me.CntSelect4.Text = "3:Torque Control"
    '
    'CntSelect5
    '
    Me.CntSelect5.Name = "CntSelect5"
    Me.CntSelect5.Size = New System.Drawing.Size(161, 22)
    Me.CntSelect5.Tag = "4"
    Me.CntSelect5.Text = "4:Homing"
    '
    'CntSelect6
    '
    Me.CntSelect6.Name = "CntSelect6"
    Me.CntSelect6.Size = New System.Drawing.Size(161, 22)
    Me.CntSelect6.Tag = "5"
    Me.CntSelect6.Text = "5:Auto Tuning"
    '
    'CntSelect7
    '
    Me.CntSelect7.Name = "CntSelect7"
    Me.CntSelect7.Size = New System.Drawing.Size(161, 22)
    Me.CntSelect7.Tag = "13"
    Me.CntSelect7.Text = "13:Wizard"
    '
    'CntSelect8
    '
    Me.CntSelect8.Name = "CntSelect8"
    Me.CntSelect8.Size = New System.Drawing.Size(161, 22)
    Me.CntSelect8.Tag = "15"
    Me.CntSelect8.Text = "15:Demo"
    '
    'MacIDInfGrp
    '
    Me.MacIDInfGrp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.MacIDInfGrp.Location = New System.Drawing.Point(24, 87)
    Me.MacIDInfGrp.Name = "MacIDInfGrp"
    Me.MacIDInfGrp.Size = New System.Drawing.Size(595, 60)
    Me.MacIDInfGrp.TabIndex = 161
    Me.MacIDInfGrp.TabStop = False
    Me.MacIDInfGrp.Text = "MAC ID Information"
    Me.ToolTip1.SetToolTip(Me.MacIDInfGrp, "現在、接続されている情報です。")
    '
    'LstAlram
    '
    Me.LstAlram.GridLines = True
    Me.LstAlram.Location = New System.Drawing.Point(16, 18)
    Me.LstAlram.Name = "LstAlram"
    Me.LstAlram.Size = New System.Drawing.Size(564, 219)
    Me.LstAlram.TabIndex = 0
    Me.ToolTip1.SetToolTip(Me.LstAlram, "アラーム１～１６まで、最新のアラーム履歴順に表示します。")
    Me.LstAlram.UseCompatibleStateImageBehavior = False
    Me.LstAlram.View = System.Windows.Forms.View.Details
    '
    'btnImport
    '
    Me.btnImport.Location = New System.Drawing.Point(15, 120)
    Me.btnImport.Name = "btnImport"
    Me.btnImport.Size = New System.Drawing.Size(151, 44)
    Me.btnImport.TabIndex = 3
    Me.btnImport.Text = "ドライバ--->>読込み"
    Me.ToolTip1.SetToolTip(Me.btnImport, "ＳＶ－ＮＥＴドライバからパラメータ情報を読み込みます")
    Me.btnImport.UseVisualStyleBackColor = False
    '
    'btnExport
    '
    Me.btnExport.Enabled = False
    Me.btnExport.Location = New System.Drawing.Point(15, 180)
    Me.btnExport.Name = "btnExport"
    Me.btnExport.Size = New System.Drawing.Size(151, 44)
    Me.btnExport.TabIndex = 4
    Me.btnExport.Text = "ドライバ<<---書込み"
    Me.ToolTip1.SetToolTip(Me.btnExport, "ＳＶ－ＮＥＴドライバへパラメータを書き込みます。")
    Me.btnExport.UseVisualStyleBackColor = False
    '
    'btnExclWrite
    '
    Me.btnExclWrite.Enabled = False
    Me.btnExclWrite.Location = New System.Drawing.Point(15, 63)
    Me.btnExclWrite.Name = "btnExclWrite"
    Me.btnExclWrite.Size = New System.Drawing.Size(151, 44)
    Me.btnExclWrite.TabIndex = 2
    Me.btnExclWrite.Text = "ファイル保存"
    Me.ToolTip1.SetToolTip(Me.btnExclWrite, "パラメータ情報をＣＳＶファイルに保存します")
    Me.btnExclWrite.UseVisualStyleBackColor = False
    '
    'btnExclRead
    '
    Me.btnExclRead.Location = New System.Drawing.Point(15, 8)
    Me.btnExclRead.Name = "btnExclRead"
    Me.btnExclRead.Size = New System.Drawing.Size(151, 44)
    Me.btnExclRead.TabIndex = 1
    Me.btnExclRead.Text = "ファイル読込み"
    Me.ToolTip1.SetToolTip(Me.btnExclRead, "パラメータ情報をＣＳＶファイルから読み込みます")
    Me.btnExclRead.UseVisualStyleBackColor = False
    '
    '_Command9_1
    '
    Me._Command9_1.BackColor = System.Drawing.SystemColors.Control
    Me._Command9_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._Command9_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._Command9_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command9.SetIndex(Me._Command9_1, CType(1, Short))
    Me._Command9_1.Location = New System.Drawing.Point(442, 12)
    Me._Command9_1.Name = "_Command9_1"
    Me._Command9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Command9_1.Size = New System.Drawing.Size(87, 24)
    Me._Command9_1.TabIndex = 66
    Me._Command9_1.Text = "Read 10 Parameters"
    Me._Command9_1.UseVisualStyleBackColor = False
    '
    'SSTab1
    '
    Me.SSTab1.Appearance = System.Windows.Forms.TabAppearance.Buttons
    Me.SSTab1.Controls.Add(Me._Tab_Basic)
    Me.SSTab1.Controls.Add(Me._Tab_Program)
    Me.SSTab1.Controls.Add(Me._Tab_Parameters)
    Me.SSTab1.Controls.Add(Me._Tab_Inspection)
    Me.SSTab1.Controls.Add(Me._Tab_PatameterBatch)
    Me.SSTab1.Controls.Add(Me._Tab_Alarm)
    Me.SSTab1.Controls.Add(Me._Tab_Environment)
    Me.SSTab1.Controls.Add(Me._Tab_Help)
    Me.SSTab1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.SSTab1.HotTrack = True
    Me.SSTab1.ItemSize = New System.Drawing.Size(42, 18)
    Me.SSTab1.Location = New System.Drawing.Point(8, 308)
    Me.SSTab1.Name = "SSTab1"
    Me.SSTab1.SelectedIndex = 2
    Me.SSTab1.Size = New System.Drawing.Size(644, 336)
    Me.SSTab1.TabIndex = 3
    '
    '_Tab_Basic
    '
    Me._Tab_Basic.Controls.Add(Me.Label22)
    Me._Tab_Basic.Controls.Add(Me._Label2_0)
    Me._Tab_Basic.Controls.Add(Me._Label2_1)
    Me._Tab_Basic.Controls.Add(Me._Label2_2)
    Me._Tab_Basic.Controls.Add(Me.Frame2)
    Me._Tab_Basic.Controls.Add(Me._Text1_0)
    Me._Tab_Basic.Controls.Add(Me._Command16_0)
    Me._Tab_Basic.Controls.Add(Me.Command17)
    Me._Tab_Basic.Controls.Add(Me._Command16_1)
    Me._Tab_Basic.Controls.Add(Me._Command16_2)
    Me._Tab_Basic.Controls.Add(Me._Text1_1)
    Me._Tab_Basic.Controls.Add(Me._Text1_2)
    Me._Tab_Basic.Controls.Add(Me.Frame3)
    Me._Tab_Basic.Location = New System.Drawing.Point(4, 22)
    Me._Tab_Basic.Name = "_Tab_Basic"
    Me._Tab_Basic.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Tab_Basic.Size = New System.Drawing.Size(636, 310)
    Me._Tab_Basic.TabIndex = 0
    Me._Tab_Basic.Text = "Basic Operation"
    Me._Tab_Basic.UseVisualStyleBackColor = True
    '
    'Label22
    '
    Me.Label22.AutoSize = True
    Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label22.Location = New System.Drawing.Point(14, 289)
    Me.Label22.Name = "Label22"
    Me.Label22.Size = New System.Drawing.Size(522, 12)
    Me.Label22.TabIndex = 182
    Me.Label22.Text = "Control Mode:  0: servo off, 1:Position, 2:Velocity, 3:Torque, 4:Homing, 5:Autotu" & _
        "ning, 13:Wizard 15:Demo"
    '
    '_Label2_0
    '
    Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
    Me._Label2_0.Location = New System.Drawing.Point(14, 52)
    Me._Label2_0.Name = "_Label2_0"
    Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_0.Size = New System.Drawing.Size(90, 17)
    Me._Label2_0.TabIndex = 171
    Me._Label2_0.Text = "Control Mode"
    '
    '_Label2_1
    '
    Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
    Me._Label2_1.Location = New System.Drawing.Point(14, 76)
    Me._Label2_1.Name = "_Label2_1"
    Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_1.Size = New System.Drawing.Size(97, 17)
    Me._Label2_1.TabIndex = 174
    Me._Label2_1.Text = "Smoothing Enable"
    '
    '_Label2_2
    '
    Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
    Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
    Me._Label2_2.Location = New System.Drawing.Point(14, 100)
    Me._Label2_2.Name = "_Label2_2"
    Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_2.Size = New System.Drawing.Size(97, 17)
    Me._Label2_2.TabIndex = 175
    Me._Label2_2.Text = "Brake Release"
    '
    'Frame2
    '
    Me.Frame2.BackColor = System.Drawing.SystemColors.Control
    Me.Frame2.Controls.Add(Me._Command3_6)
    Me.Frame2.Controls.Add(Me._Command3_5)
    Me.Frame2.Controls.Add(Me._Command3_4)
    Me.Frame2.Controls.Add(Me._Command3_3)
    Me.Frame2.Controls.Add(Me._Command3_2)
    Me.Frame2.Controls.Add(Me._Command3_1)
    Me.Frame2.Controls.Add(Me.Command13)
    Me.Frame2.Controls.Add(Me._Command3_0)
    Me.Frame2.Controls.Add(Me._Text3_6)
    Me.Frame2.Controls.Add(Me._Text3_5)
    Me.Frame2.Controls.Add(Me._Text3_4)
    Me.Frame2.Controls.Add(Me._Text3_3)
    Me.Frame2.Controls.Add(Me._Text3_2)
    Me.Frame2.Controls.Add(Me._Text3_1)
    Me.Frame2.Controls.Add(Me._Text3_0)
    Me.Frame2.Controls.Add(Me._Label10_6)
    Me.Frame2.Controls.Add(Me._Label10_5)
    Me.Frame2.Controls.Add(Me._Label10_4)
    Me.Frame2.Controls.Add(Me._Label10_3)
    Me.Frame2.Controls.Add(Me._Label10_2)
    Me.Frame2.Controls.Add(Me._Label10_1)
    Me.Frame2.Controls.Add(Me._Label10_0)
    Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Frame2.Location = New System.Drawing.Point(295, 13)
    Me.Frame2.Name = "Frame2"
    Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Frame2.Size = New System.Drawing.Size(320, 264)
    Me.Frame2.TabIndex = 72
    Me.Frame2.TabStop = False
    Me.Frame2.Text = "Control Command"
    '
    '_Command3_6
    '
    Me._Command3_6.BackColor = System.Drawing.SystemColors.Control
    Me._Command3_6.Cursor = System.Windows.Forms.Cursors.Default
    Me._Command3_6.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command3.SetIndex(Me._Command3_6, CType(6, Short))
    Me._Command3_6.Location = New System.Drawing.Point(239, 184)
    Me._Command3_6.Name = "_Command3_6"
    Me._Command3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Command3_6.Size = New System.Drawing.Size(73, 20)
    Me._Command3_6.TabIndex = 193
    Me._Command3_6.Text = "SET"
    Me._Command3_6.UseVisualStyleBackColor = False
    '
    '_Command3_5
    '
    Me._Command3_5.BackColor = System.Drawing.SystemColors.Control
    Me._Command3_5.Cursor = System.Windows.Forms.Cursors.Default
    Me._Command3_5.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command3.SetIndex(Me._Command3_5, CType(5, Short))
    Me._Command3_5.Location = New System.Drawing.Point(239, 160)
    Me._Command3_5.Name = "_Command3_5"
    Me._Command3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Command3_5.Size = New System.Drawing.Size(73, 20)
    Me._Command3_5.TabIndex = 192
    Me._Command3_5.Text = "SET"
    Me._Command3_5.UseVisualStyleBackColor = False
    '
    '_Command3_4
    '
    Me._Command3_4.BackColor = System.Drawing.SystemColors.Control
    Me._Command3_4.Cursor = System.Windows.Forms.Cursors.Default
    Me._Command3_4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command3.SetIndex(Me._Command3_4, CType(4, Short))
    Me._Command3_4.Location = New System.Drawing.Point(239, 136)
    Me._Command3_4.Name = "_Command3_4"
    Me._Command3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Command3_4.Size = New System.Drawing.Size(73, 20)
    Me._Command3_4.TabIndex = 191
    Me._Command3_4.Text = "SET"
    Me._Command3_4.UseVisualStyleBackColor = False
    '
    '_Command3_3
    '
    Me._Command3_3.BackColor = System.Drawing.SystemColors.Control
    Me._Command3_3.Cursor = System.Windows.Forms.Cursors.Default
    Me._Command3_3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command3.SetIndex(Me._Command3_3, CType(3, Short))
    Me._Command3_3.Location = New System.Drawing.Point(239, 112)
    Me._Command3_3.Name = "_Command3_3"
    Me._Command3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Command3_3.Size = New System.Drawing.Size(73, 20)
    Me._Command3_3.TabIndex = 190
    Me._Command3_3.Text = "SET"
    Me._Command3_3.UseVisualStyleBackColor = False
    '
    '_Command3_2
    '
    Me._Command3_2.BackColor = System.Drawing.SystemColors.Control
    Me._Command3_2.Cursor = System.Windows.Forms.Cursors.Default
    Me._Command3_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command3.SetIndex(Me._Command3_2, CType(2, Short))
    Me._Command3_2.Location = New System.Drawing.Point(239, 88)
    Me._Command3_2.Name = "_Command3_2"
    Me._Command3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Command3_2.Size = New System.Drawing.Size(73, 20)
    Me._Command3_2.TabIndex = 189
    Me._Command3_2.Text = "SET"
    Me._Command3_2.UseVisualStyleBackColor = False
    '
    '_Command3_1
    '
    Me._Command3_1.BackColor = System.Drawing.SystemColors.Control
    Me._Command3_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._Command3_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command3.SetIndex(Me._Command3_1, CType(1, Short))
    Me._Command3_1.Location = New System.Drawing.Point(239, 64)
    Me._Command3_1.Name = "_Command3_1"
    Me._Command3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Command3_1.Size = New System.Drawing.Size(73, 20)
    Me._Command3_1.TabIndex = 188
    Me._Command3_1.Text = "SET"
    Me._Command3_1.UseVisualStyleBackColor = False
    '
    'Command13
    '
    Me.Command13.BackColor = System.Drawing.SystemColors.Control
    Me.Command13.Cursor = System.Windows.Forms.Cursors.Default
    Me.Command13.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command13.Location = New System.Drawing.Point(160, 12)
    Me.Command13.Name = "Command13"
    Me.Command13.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Command13.Size = New System.Drawing.Size(73, 23)
    Me.Command13.TabIndex = 170
    Me.Command13.Text = "READ"
    Me.Command13.UseVisualStyleBackColor = False
    '
    '_Command3_0
    '
    Me._Command3_0.BackColor = System.Drawing.SystemColors.Control
    Me._Command3_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Command3_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command3.SetIndex(Me._Command3_0, CType(0, Short))
    Me._Command3_0.Location = New System.Drawing.Point(239, 40)
    Me._Command3_0.Name = "_Command3_0"
    Me._Command3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Command3_0.Size = New System.Drawing.Size(73, 20)
    Me._Command3_0.TabIndex = 169
    Me._Command3_0.Text = "SET"
    Me._Command3_0.UseVisualStyleBackColor = False
    '
    '_Text3_6
    '
    Me._Text3_6.AcceptsReturn = True
    Me._Text3_6.BackColor = System.Drawing.SystemColors.Window
    Me._Text3_6.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._Text3_6.ForeColor = System.Drawing.SystemColors.WindowText
    Me._Text3_6.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.Text3.SetIndex(Me._Text3_6, CType(6, Short))
    Me._Text3_6.Location = New System.Drawing.Point(160, 184)
    Me._Text3_6.MaxLength = 0
    Me._Text3_6.Name = "_Text3_6"
    Me._Text3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Text3_6.Size = New System.Drawing.Size(73, 19)
    Me._Text3_6.TabIndex = 86
    Me._Text3_6.Text = "0"
    Me._Text3_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Text3_5
    '
    Me._Text3_5.AcceptsReturn = True
    Me._Text3_5.BackColor = System.Drawing.SystemColors.Window
    Me._Text3_5.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._Text3_5.ForeColor = System.Drawing.SystemColors.WindowText
    Me._Text3_5.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.Text3.SetIndex(Me._Text3_5, CType(5, Short))
    Me._Text3_5.Location = New System.Drawing.Point(160, 160)
    Me._Text3_5.MaxLength = 0
    Me._Text3_5.Name = "_Text3_5"
    Me._Text3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Text3_5.Size = New System.Drawing.Size(73, 19)
    Me._Text3_5.TabIndex = 85
    Me._Text3_5.Text = "0"
    Me._Text3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Text3_4
    '
    Me._Text3_4.AcceptsReturn = True
    Me._Text3_4.BackColor = System.Drawing.SystemColors.Window
    Me._Text3_4.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._Text3_4.ForeColor = System.Drawing.SystemColors.WindowText
    Me._Text3_4.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.Text3.SetIndex(Me._Text3_4, CType(4, Short))
    Me._Text3_4.Location = New System.Drawing.Point(160, 136)
    Me._Text3_4.MaxLength = 0
    Me._Text3_4.Name = "_Text3_4"
    Me._Text3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Text3_4.Size = New System.Drawing.Size(73, 19)
    Me._Text3_4.TabIndex = 84
    Me._Text3_4.Text = "0"
    Me._Text3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Text3_3
    '
    Me._Text3_3.AcceptsReturn = True
    Me._Text3_3.BackColor = System.Drawing.SystemColors.Window
    Me._Text3_3.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._Text3_3.ForeColor = System.Drawing.SystemColors.WindowText
    Me._Text3_3.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.Text3.SetIndex(Me._Text3_3, CType(3, Short))
    Me._Text3_3.Location = New System.Drawing.Point(160, 112)
    Me._Text3_3.MaxLength = 0
    Me._Text3_3.Name = "_Text3_3"
    Me._Text3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Text3_3.Size = New System.Drawing.Size(73, 19)
    Me._Text3_3.TabIndex = 83
    Me._Text3_3.Text = "0"
    Me._Text3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Text3_2
    '
    Me._Text3_2.AcceptsReturn = True
    Me._Text3_2.BackColor = System.Drawing.SystemColors.Window
    Me._Text3_2.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._Text3_2.ForeColor = System.Drawing.SystemColors.WindowText
    Me._Text3_2.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.Text3.SetIndex(Me._Text3_2, CType(2, Short))
    Me._Text3_2.Location = New System.Drawing.Point(160, 88)
    Me._Text3_2.MaxLength = 0
    Me._Text3_2.Name = "_Text3_2"
    Me._Text3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Text3_2.Size = New System.Drawing.Size(73, 19)
    Me._Text3_2.TabIndex = 82
    Me._Text3_2.Text = "0"
    Me._Text3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Text3_1
    '
    Me._Text3_1.AcceptsReturn = True
    Me._Text3_1.BackColor = System.Drawing.SystemColors.Window
    Me._Text3_1.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._Text3_1.ForeColor = System.Drawing.SystemColors.WindowText
    Me._Text3_1.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.Text3.SetIndex(Me._Text3_1, CType(1, Short))
    Me._Text3_1.Location = New System.Drawing.Point(160, 64)
    Me._Text3_1.MaxLength = 0
    Me._Text3_1.Name = "_Text3_1"
    Me._Text3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Text3_1.Size = New System.Drawing.Size(73, 19)
    Me._Text3_1.TabIndex = 81
    Me._Text3_1.Text = "0"
    Me._Text3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Text3_0
    '
    Me._Text3_0.AcceptsReturn = True
    Me._Text3_0.BackColor = System.Drawing.SystemColors.Window
    Me._Text3_0.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._Text3_0.ForeColor = System.Drawing.SystemColors.WindowText
    Me._Text3_0.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.Text3.SetIndex(Me._Text3_0, CType(0, Short))
    Me._Text3_0.Location = New System.Drawing.Point(160, 40)
    Me._Text3_0.MaxLength = 0
    Me._Text3_0.Name = "_Text3_0"
    Me._Text3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Text3_0.Size = New System.Drawing.Size(73, 19)
    Me._Text3_0.TabIndex = 73
    Me._Text3_0.Text = "0"
    Me._Text3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Label10_6
    '
    Me._Label10_6.BackColor = System.Drawing.SystemColors.Control
    Me._Label10_6.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label10_6.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label10.SetIndex(Me._Label10_6, CType(6, Short))
    Me._Label10_6.Location = New System.Drawing.Point(9, 188)
    Me._Label10_6.Name = "_Label10_6"
    Me._Label10_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label10_6.Size = New System.Drawing.Size(145, 17)
    Me._Label10_6.TabIndex = 80
    Me._Label10_6.Text = "Command Current (0.01A)"
    Me._Label10_6.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    '_Label10_5
    '
    Me._Label10_5.BackColor = System.Drawing.SystemColors.Control
    Me._Label10_5.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label10_5.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label10.SetIndex(Me._Label10_5, CType(5, Short))
    Me._Label10_5.Location = New System.Drawing.Point(9, 164)
    Me._Label10_5.Name = "_Label10_5"
    Me._Label10_5.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label10_5.Size = New System.Drawing.Size(145, 17)
    Me._Label10_5.TabIndex = 79
    Me._Label10_5.Text = "Command Velocity (rpm)"
    Me._Label10_5.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    '_Label10_4
    '
    Me._Label10_4.BackColor = System.Drawing.SystemColors.Control
    Me._Label10_4.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label10_4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label10.SetIndex(Me._Label10_4, CType(4, Short))
    Me._Label10_4.Location = New System.Drawing.Point(6, 140)
    Me._Label10_4.Name = "_Label10_4"
    Me._Label10_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label10_4.Size = New System.Drawing.Size(148, 17)
    Me._Label10_4.TabIndex = 78
    Me._Label10_4.Text = "Command Position (Pulses)"
    Me._Label10_4.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    '_Label10_3
    '
    Me._Label10_3.BackColor = System.Drawing.SystemColors.Control
    Me._Label10_3.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label10_3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label10.SetIndex(Me._Label10_3, CType(3, Short))
    Me._Label10_3.Location = New System.Drawing.Point(9, 116)
    Me._Label10_3.Name = "_Label10_3"
    Me._Label10_3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label10_3.Size = New System.Drawing.Size(145, 17)
    Me._Label10_3.TabIndex = 77
    Me._Label10_3.Text = "Deceleration (10rpm/sec)"
    Me._Label10_3.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    '_Label10_2
    '
    Me._Label10_2.BackColor = System.Drawing.SystemColors.Control
    Me._Label10_2.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label10_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label10.SetIndex(Me._Label10_2, CType(2, Short))
    Me._Label10_2.Location = New System.Drawing.Point(9, 92)
    Me._Label10_2.Name = "_Label10_2"
    Me._Label10_2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label10_2.Size = New System.Drawing.Size(145, 17)
    Me._Label10_2.TabIndex = 76
    Me._Label10_2.Text = "Acceleration (10rpm/sec)"
    Me._Label10_2.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    '_Label10_1
    '
    Me._Label10_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label10_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label10_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label10.SetIndex(Me._Label10_1, CType(1, Short))
    Me._Label10_1.Location = New System.Drawing.Point(9, 68)
    Me._Label10_1.Name = "_Label10_1"
    Me._Label10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label10_1.Size = New System.Drawing.Size(145, 17)
    Me._Label10_1.TabIndex = 75
    Me._Label10_1.Text = "Target Velocity (rpm)"
    Me._Label10_1.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.InitializeComponentPart2()
    Me.InitializeComponentPart3()
    Me.InitializeComponentPart4()
    Me.InitializeComponentPart5()
    Me.InitializeComponentPart6()
	End Sub
#End Region
End Class
