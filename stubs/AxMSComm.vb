' スタブ: MSComm シリアル通信 ActiveX コントロール (AxMSCommLib.AxMSComm) の代用品です。
' COM のない環境でドライブとのシリアル回線の代わりに置く素のコントロールで、デザイナが設定する
' メンバー (OcxState, BeginInit/EndInit と Control のメンバー) とパラメータ設定が呼ぶ PortOpen, Output
' だけを持ちます。Output に送られたフレームは 1 行ずつ標準出力に書き出します。
' フレームの形式: 「MAC ID,アトリビュート ID またはコマンド,値」 (例: 1,20,300  1,ControlMode,0)
Namespace Global.AxMSCommLib

    Public Class AxMSComm
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As System.Windows.Forms.AxHost.State

        '// ポートの開閉
        Public Property PortOpen As Boolean

        '// 送信: ドライブに届いたフレームとして標準出力に 1 行で書く
        Public WriteOnly Property Output As Object
            Set(ByVal Value As Object)
                System.Console.WriteLine(Value)
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
