Imports System.Windows.Forms
Imports MasterOfSVnet2
Imports Xunit

Public Class frmMainTest

    '// プログラムの起動 (My.Application) と同じ手順でメインフォームを作る
    Private Class StartApp
        Inherits MasterOfSVnet2.My.MyApplication
        ''' <summary>
        ''' OnCreateMainForm is protected, so this subclass exposes it. It sets MainForm exactly as
        ''' the application does at startup, without starting the message loop.
        ''' </summary>
        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartCreatesMainWindowWithItsTabs()
        Dim frm As frmMain = CType(New StartApp().CreateMainForm(), frmMain)

        Assert.Equal("Master of SV-NET2", frm.Text)
        Assert.Equal({"Basic Operation", "Program Operation", "Parameters", "Inspection",
                      "パラメータ一括", "アラーム情報", "環境設定", "ヘルプ"},
                     frm.SSTab1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray())
        ' The form is disposed here because the test created it itself.
        frm.Dispose()
    End Sub

    '// frm の Set && Save All Parameters を押し、開いた形式情報入力で dlgAction を行う
    Private Function ClickSetAndSave(ByVal frm As frmMain, ByVal strFile As String, ByVal dlgAction As Action(Of FormNameDlg), ByVal messages As List(Of String)) As String()
        ' The serial stub writes every sent frame to Console.Out, so standard output is redirected
        ' to capture the frames. It is restored in Finally even if the click throws.
        Dim objOut As New IO.StringWriter
        Dim objStdOut As IO.TextWriter = Console.Out
        ' The form is shown because PerformClick does nothing on a button that cannot be selected,
        ' and a button on a hidden form cannot be selected.
        frm.Show()
        frm.txtParaFile.Text = strFile
        Console.SetOut(objOut)
        Try
            Using tmrMsg As Timer = CloseMessageBox(messages),
                  tmrDlg As Timer = WhenShown(Function(f) TypeOf f Is FormNameDlg,
                                              Sub(f)
                                                  dlgAction(CType(f, FormNameDlg))
                                                  '// 開いたままなら閉じる (テストを止めない)
                                                  If f.DialogResult = DialogResult.None Then CType(f, FormNameDlg).Cancel_Button.PerformClick()
                                              End Sub)
                ' The click handler opens the form-name dialog modally, so this call returns only
                ' after the dialog closes. The tmrDlg timer acts on the dialog in between.
                frm._Command9_4.PerformClick()
                '// パラメータ設定の進行表示が終わるまで待つ
                Dim dtmLimit As Date = Now.AddSeconds(30)
                ' The loop ends when the progress dialog enables its OK button (setting finished),
                ' when no progress dialog exists (setting never started, e.g. after Cancel or a
                ' read error), or after 30 seconds. DoEvents keeps that dialog's progress running
                ' meanwhile.
                Do While gobjDlgSetParaMsg IsNot Nothing AndAlso Not gobjDlgSetParaMsg.btnInitOK.Enabled AndAlso Now < dtmLimit
                    Application.DoEvents()
                    Threading.Thread.Sleep(10)
                Loop
            End Using
        Finally
            Console.SetOut(objStdOut)
        End Try
        ' Each non-empty output line is one frame, and both line-end styles are accepted.
        Return objOut.ToString().Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Public Sub SetAndSaveAllParametersSendsChosenModel()
        Dim messages As New List(Of String)
        Dim frm As New frmMain
        Dim strFrames() As String = ClickSetAndSave(frm, SampleFile,
                                                   Sub(dlg)
                                                       SelectModel(dlg, "8411", "0200", "4633")
                                                       dlg.OK_Button.PerformClick()
                                                   End Sub, messages)
        ' The dialog is kept in a local because its OK button sets the global back to Nothing, as
        ' checked below.
        Dim dlgMsg As DlgSetParaMsg = gobjDlgSetParaMsg

        Assert.Empty(messages)
        ' A progress count equal to the bar's maximum shows that every step ran.
        Assert.Equal(dlgMsg.PrBarMSG.Maximum, gshtProgressCnt)
        Assert.Equal("ドライバのパラメータ設定が終了しました。", dlgMsg.lblParaInitMsg.Text)
        Assert.True(dlgMsg.btnInitOK.Enabled)
        Assert.Equal("TA8411N0200E200", dlgMsg.lblDriveType.Text)
        Assert.Equal("TS4633N4020E200", dlgMsg.lblMotorType.Text)
        ' The frames are five control commands, then one frame per attribute ID with the chosen
        ' column's values (400, 150, 6000), then the save command.
        Assert.Equal({"1,HardStop,1", "1,ControlMode,0", "1,ClearAlarm,1", "1,ClearPError,1", "1,InitializeAllParameters,1",
                      "1,20,400", "1,21,150", "1,22,6000", "1,SaveAllParameters,1"}, strFrames)

        dlgMsg.btnInitOK.PerformClick()
        Assert.Null(gobjDlgSetParaMsg)
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub SetAndSaveKeepsChoiceForSameFileAndStartsAtFirstEntriesForAnother()
        Dim messages As New List(Of String)
        Dim frm As New frmMain
        Dim strLongFile As String = IO.Path.GetTempFileName()
        ' In this file column 2 (8412, N0200E300, TS4633N4021E201) and column 3 share the drive
        ' details and differ only in motor. Choosing 4633 must therefore pick column 2, whose
        ' attribute 20 value is 320.
        IO.File.WriteAllLines(strLongFile, {",N0100E200,N0200E300,N0200E300", ",TS4632N4020E200,TS4633N4021E201,TS4634N4021E201",
                                            ",1,1,1", ",8410,8412,8412", "20,310,320,330"})
        Dim intSelected() As Integer = Nothing
        Dim combos As Func(Of FormNameDlg, ComboBox()) =
            Function(dlg) {dlg.cmbDriveName, dlg.cmbDriveNType, dlg.cmbDriveEType, dlg.cmbMotorName, dlg.cmbMotorNType, dlg.cmbMotorEType}

        '// 長いリストのファイルで各リストの 2 番目 (8412, 0200, 300, 4633, 4021, 201) を選ぶ
        Assert.Contains("1,20,320", ClickSetAndSave(frm, strLongFile,
                                                    Sub(dlg)
                                                        For Each cmb As ComboBox In combos(dlg)
                                                            cmb.SelectedIndex = 1
                                                        Next
                                                        dlg.OK_Button.PerformClick()
                                                    End Sub, messages))
        ' Closing the progress dialog resets the global, so the next click starts a fresh setting.
        gobjDlgSetParaMsg.btnInitOK.PerformClick()

        '// 同じファイル: 前の選択のまま開く
        ClickSetAndSave(frm, strLongFile, Sub(dlg)
                                              intSelected = combos(dlg).Select(Function(c) c.SelectedIndex).ToArray()
                                              ' Cancel here means nothing is sent, and only the
                                              ' reopened selections are recorded.
                                              dlg.Cancel_Button.PerformClick()
                                          End Sub, messages)
        Assert.Equal({1, 1, 1, 1, 1, 1}, intSelected)

        '// リストの短い別のファイル: 各リストの先頭で開き、最初の機種を送る
        Dim strFrames() As String = ClickSetAndSave(frm, SampleFile,
                                                   Sub(dlg)
                                                       intSelected = combos(dlg).Select(Function(c) c.SelectedIndex).ToArray()
                                                       dlg.OK_Button.PerformClick()
                                                   End Sub, messages)
        IO.File.Delete(strLongFile)
        ' After switching files every list starts at index 0 instead of keeping the earlier choice
        ' of 1.
        Assert.Equal({0, 0, 0, 0, 0, 0}, intSelected)
        ' Skip(5) passes over the control commands, leaving the first model's values 300, 100 and
        ' 5000.
        Assert.Equal({"1,20,300", "1,21,100", "1,22,5000"}, strFrames.Skip(5).Take(3))
        Assert.Empty(messages)
        gobjDlgSetParaMsg.btnInitOK.PerformClick()
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub SetAndSaveStopsOnUnreadableFileOrCancel()
        Dim messages As New List(Of String)
        Dim blnDlgShown As Boolean
        Dim frm As New frmMain

        '// 読めないファイル (無いファイル、形式と品番の 4 行に満たないファイル): メッセージだけで形式情報入力は開かない
        Dim strShortFile As String = IO.Path.GetTempFileName()
        ' Keeping 3 lines leaves the file short of the 4 model rows the reader needs.
        IO.File.WriteAllLines(strShortFile, IO.File.ReadAllLines(SampleFile).Take(3))
        For Each strFile As String In {IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "none.csv"), strShortFile}
            ' No frames are sent, and the flag stays False because the dialog never opens.
            Assert.Empty(ClickSetAndSave(frm, strFile, Sub(dlg) blnDlgShown = True, messages))
        Next
        IO.File.Delete(strShortFile)
        Assert.False(blnDlgShown)
        ' There is one read error per file, each caught by that call's CloseMessageBox timer.
        Assert.Equal(2, messages.Count)
        Assert.All(messages, Sub(m) Assert.StartsWith("パラメータファイルを読み込めません。", m))

        '// キャンセル: パラメータ設定は始まらない
        Assert.Empty(ClickSetAndSave(frm, SampleFile, Sub(dlg) dlg.Cancel_Button.PerformClick(), messages))
        ' After Cancel no progress dialog was created and no further message was shown.
        Assert.Null(gobjDlgSetParaMsg)
        Assert.Equal(2, messages.Count)
        frm.Dispose()
    End Sub

End Class
