<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormNameDlg
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.cmbDriveNType = New System.Windows.Forms.ComboBox()
        Me.cmbMotorName = New System.Windows.Forms.ComboBox()
        Me.cmbMotorNType = New System.Windows.Forms.ComboBox()
        Me.cmbDriveEType = New System.Windows.Forms.ComboBox()
        Me.cmbMotorEType = New System.Windows.Forms.ComboBox()
        Me.cmbDriveName = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(147, 127)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 21)
        Me.OK_Button.TabIndex = 6
        Me.OK_Button.Text = "OK"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(230, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ドライバ及びモータ形式情報を選択してください。"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(240, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Ｎ"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(326, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Ｅ"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(144, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "ＴＡ"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(25, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 16)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "ドライバ形式"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(25, 87)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 16)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "モータ形式"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(144, 87)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "ＴＳ"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(326, 87)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 16)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Ｅ"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(240, 86)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 16)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Ｎ"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(221, 127)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 21)
        Me.Cancel_Button.TabIndex = 7
        Me.Cancel_Button.Text = "キャンセル"
        '
        'cmbDriveNType
        '
        Me.cmbDriveNType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDriveNType.FormattingEnabled = True
        Me.cmbDriveNType.Location = New System.Drawing.Point(263, 51)
        Me.cmbDriveNType.Name = "cmbDriveNType"
        Me.cmbDriveNType.Size = New System.Drawing.Size(53, 20)
        Me.cmbDriveNType.Sorted = True
        Me.cmbDriveNType.TabIndex = 1
        Me.cmbDriveNType.Tag = ""
        '
        'cmbMotorName
        '
        Me.cmbMotorName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMotorName.FormattingEnabled = True
        Me.cmbMotorName.Location = New System.Drawing.Point(181, 86)
        Me.cmbMotorName.Name = "cmbMotorName"
        Me.cmbMotorName.Size = New System.Drawing.Size(53, 20)
        Me.cmbMotorName.Sorted = True
        Me.cmbMotorName.TabIndex = 3
        '
        'cmbMotorNType
        '
        Me.cmbMotorNType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMotorNType.FormattingEnabled = True
        Me.cmbMotorNType.Location = New System.Drawing.Point(263, 86)
        Me.cmbMotorNType.Name = "cmbMotorNType"
        Me.cmbMotorNType.Size = New System.Drawing.Size(53, 20)
        Me.cmbMotorNType.Sorted = True
        Me.cmbMotorNType.TabIndex = 4
        '
        'cmbDriveEType
        '
        Me.cmbDriveEType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDriveEType.FormattingEnabled = True
        Me.cmbDriveEType.Location = New System.Drawing.Point(351, 51)
        Me.cmbDriveEType.Name = "cmbDriveEType"
        Me.cmbDriveEType.Size = New System.Drawing.Size(53, 20)
        Me.cmbDriveEType.Sorted = True
        Me.cmbDriveEType.TabIndex = 2
        '
        'cmbMotorEType
        '
        Me.cmbMotorEType.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cmbMotorEType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMotorEType.FormattingEnabled = True
        Me.cmbMotorEType.Location = New System.Drawing.Point(351, 86)
        Me.cmbMotorEType.Name = "cmbMotorEType"
        Me.cmbMotorEType.Size = New System.Drawing.Size(53, 20)
        Me.cmbMotorEType.Sorted = True
        Me.cmbMotorEType.TabIndex = 5
        '
        'cmbDriveName
        '
        Me.cmbDriveName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDriveName.FormattingEnabled = True
        Me.cmbDriveName.Location = New System.Drawing.Point(181, 52)
        Me.cmbDriveName.Name = "cmbDriveName"
        Me.cmbDriveName.Size = New System.Drawing.Size(53, 20)
        Me.cmbDriveName.Sorted = True
        Me.cmbDriveName.TabIndex = 0
        '
        'FormNameDlg
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(427, 163)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmbDriveName)
        Me.Controls.Add(Me.cmbMotorEType)
        Me.Controls.Add(Me.cmbDriveEType)
        Me.Controls.Add(Me.cmbMotorNType)
        Me.Controls.Add(Me.cmbMotorName)
        Me.Controls.Add(Me.cmbDriveNType)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormNameDlg"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "形式情報入力"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents cmbDriveNType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMotorName As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMotorNType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDriveEType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMotorEType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDriveName As System.Windows.Forms.ComboBox

End Class
