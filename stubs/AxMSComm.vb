' スタブ: MSComm シリアル通信 ActiveX コントロール (AxMSCommLib.AxMSComm) の代用品です。
' COM のない環境でドライブとのシリアル回線の代わりに置く、何もしない素のコントロールで、
' デザイナが設定するメンバー (OcxState, BeginInit/EndInit と Control のメンバー) だけを持ちます。
Namespace Global.AxMSCommLib

    Public Class AxMSComm
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
