Imports System.Windows.Forms

'// フォームとグローバル変数を共有するため、テストは 1 つずつ実行する
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

'// テスト用: モーダルウィンドウを待たせたままにしないよう、開いたウィンドウを Timer で見つけて操作する
Friend Module ModalWindows

    ''' <summary>
    ''' The sample parameter file is expected to be copied next to the test assembly.
    ''' </summary>
    Friend ReadOnly SampleFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SampleParameter.csv")

    '// 条件に合うウィンドウが表示されたら一度だけ action を行う (返す Timer を Dispose すると取りやめ)
    Friend Function WhenShown(ByVal match As Func(Of Form, Boolean), ByVal action As Action(Of Form)) As Timer
        ' A Windows Forms Timer ticks on the UI thread through the message loop, so it keeps
        ' ticking while ShowDialog or a MessageBox runs its own modal loop. It polls every 50 ms.
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 ' Visible excludes forms that have been created but not yet
                                 ' shown, and the first match is the one acted on.
                                 Dim frm As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso match(f))
                                 If frm IsNot Nothing Then
                                     ' The timer is disposed before the action runs, so a modal
                                     ' window opened by the action cannot trigger a second run.
                                     tmr.Dispose()
                                     action(frm)
                                 End If
                             End Sub
        tmr.Start()
        Return tmr
    End Function

    '// 次に表示されたメッセージボックスの文を messages に加えて閉じる (Mono の MessageBox)
    Friend Function CloseMessageBox(ByVal messages As List(Of String)) As Timer
        ' This relies on Mono's internal message box class and its private field for the text.
        ' Where those names differ, nothing matches and the box stays open.
        Return WhenShown(Function(f) f.GetType().Name = "MessageBoxForm",
                         Sub(f)
                             messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                             f.Close()
                         End Sub)
    End Function

    '// 形式情報入力の各リストで項目を選ぶ
    Friend Sub SelectModel(ByVal dlg As MasterOfSVnet2.FormNameDlg, ByVal strProduct As String, ByVal strDriveN As String, ByVal strMotorName As String)
        dlg.cmbDriveName.SelectedItem = strProduct
        dlg.cmbDriveNType.SelectedItem = strDriveN
        dlg.cmbMotorName.SelectedItem = strMotorName
    End Sub

End Module
