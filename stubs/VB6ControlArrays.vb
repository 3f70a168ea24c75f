' スタブ: Microsoft.VisualBasic.Compatibility.VB6 のコントロール配列 (ButtonArray, CheckBoxArray,
' LabelArray, TextBoxArray) の代用品です。Mono には VB6 互換ライブラリがないため、デザイナが
' 呼ぶメンバー (コンテナを受け取るコンストラクタ, SetIndex, BeginInit/EndInit) だけを持ちます。
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>コントロール配列の共通部分: SetIndex で各コントロールをそのインデックスに記録する</summary>
    Public MustInherit Class BaseControlArray(Of T As System.Windows.Forms.Control)
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly mControls As New System.Collections.Generic.Dictionary(Of Short, T)

        Protected Sub New(ByVal Container As System.ComponentModel.IContainer)
            Container.Add(Me)
        End Sub

        ''' <summary>
        ''' SetIndex only stores the control in a private dictionary that nothing reads, whereas the
        ''' VB6 compatibility control arrays also hand each control back by its index.
        ''' </summary>
        Public Sub SetIndex(ByVal o As T, ByVal Index As Short)
            mControls(Index) = o
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ButtonArray
        Inherits BaseControlArray(Of System.Windows.Forms.Button)
        Public Sub New(ByVal Container As System.ComponentModel.IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class CheckBoxArray
        Inherits BaseControlArray(Of System.Windows.Forms.CheckBox)
        Public Sub New(ByVal Container As System.ComponentModel.IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of System.Windows.Forms.Label)
        Public Sub New(ByVal Container As System.ComponentModel.IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray(Of System.Windows.Forms.TextBox)
        Public Sub New(ByVal Container As System.ComponentModel.IContainer)
            MyBase.New(Container)
        End Sub
    End Class

End Namespace
