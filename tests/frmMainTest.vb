Imports System.Windows.Forms
Imports Xunit

Public Class frmMainTest

    '// プログラムの起動 (My.Application) と同じ手順でメインフォームを作る
    Private Class StartApp
        Inherits MasterOfSVnet2.My.MyApplication
        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartCreatesMainWindowWithItsTabs()
        Dim frm As MasterOfSVnet2.frmMain = CType(New StartApp().CreateMainForm(), MasterOfSVnet2.frmMain)

        Assert.Equal("Master of SV-NET2", frm.Text)
        Assert.Equal({"Basic Operation", "Program Operation", "Parameters", "Inspection",
                      "パラメータ一括", "アラーム情報", "環境設定", "ヘルプ"},
                     frm.SSTab1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray())
        frm.Dispose()
    End Sub

End Class
