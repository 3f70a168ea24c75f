Namespace My

    Partial Friend Class MyApplication

        'メインフォームの作成
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MasterOfSVnet2.frmMain
        End Sub

    End Class

End Namespace
