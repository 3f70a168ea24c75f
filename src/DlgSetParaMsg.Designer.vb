<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgSetParaMsg
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DlgSetParaMsg))
        Me.PrBarMSG = New System.Windows.Forms.ProgressBar
        Me.lblParaInitMsg = New System.Windows.Forms.Label
        Me.btnInitOK = New System.Windows.Forms.Button
        Me.TimerProgBar = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblDriveType = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblMotorType = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'PrBarMSG
        '
        Me.PrBarMSG.Location = New System.Drawing.Point(12, 78)
        Me.PrBarMSG.Name = "PrBarMSG"
        Me.PrBarMSG.Size = New System.Drawing.Size(473, 14)
        Me.PrBarMSG.TabIndex = 0
        '
        'lblParaInitMsg
        '
        Me.lblParaInitMsg.AutoSize = True
        Me.lblParaInitMsg.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblParaInitMsg.Location = New System.Drawing.Point(18, 18)
        Me.lblParaInitMsg.Name = "lblParaInitMsg"
        Me.lblParaInitMsg.Size = New System.Drawing.Size(230, 13)
        Me.lblParaInitMsg.TabIndex = 1
        Me.lblParaInitMsg.Text = "ドライバ情報のパラメータ設定を行っています"
        '
        'btnInitOK
        '
        Me.btnInitOK.Enabled = False
        Me.btnInitOK.Location = New System.Drawing.Point(209, 100)
        Me.btnInitOK.Name = "btnInitOK"
        Me.btnInitOK.Size = New System.Drawing.Size(75, 23)
        Me.btnInitOK.TabIndex = 2
        Me.btnInitOK.Text = "OK"
        Me.btnInitOK.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "ドライバ型式："
        '
        'lblDriveType
        '
        Me.lblDriveType.AutoSize = True
        Me.lblDriveType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDriveType.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDriveType.Location = New System.Drawing.Point(96, 46)
        Me.lblDriveType.Name = "lblDriveType"
        Me.lblDriveType.Size = New System.Drawing.Size(101, 12)
        Me.lblDriveType.TabIndex = 5
        Me.lblDriveType.Text = "TA8410N73**E***"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(238, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 12)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "モータ型式　："
        '
        'lblMotorType
        '
        Me.lblMotorType.AutoSize = True
        Me.lblMotorType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMotorType.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMotorType.Location = New System.Drawing.Point(315, 46)
        Me.lblMotorType.Name = "lblMotorType"
        Me.lblMotorType.Size = New System.Drawing.Size(100, 12)
        Me.lblMotorType.TabIndex = 7
        Me.lblMotorType.Text = "TS4632N4020E***"
        '
        'DlgSetParaMsg
        '
        Me.AcceptButton = Me.btnInitOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(497, 129)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblMotorType)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblDriveType)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnInitOK)
        Me.Controls.Add(Me.lblParaInitMsg)
        Me.Controls.Add(Me.PrBarMSG)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgSetParaMsg"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "パラメータ設定"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrBarMSG As System.Windows.Forms.ProgressBar
    Friend WithEvents lblParaInitMsg As System.Windows.Forms.Label
    Friend WithEvents btnInitOK As System.Windows.Forms.Button
    Friend WithEvents TimerProgBar As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblDriveType As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblMotorType As System.Windows.Forms.Label

End Class
