Imports System.Windows.Forms
Imports MasterOfSVnet2
Imports Xunit

''' <summary>
''' Each test runs the form-name dialog modally and drives it from timers. The settings it leaves
''' behind in the shared module variables are checked after ShowDialog returns.
''' </summary>
Public Class FormNameDlgTest

    '// OK を押した後もダイアログが開いていたか
    Private mblnStillOpen As Boolean

    '// パラメータファイルを読み込み、形式情報入力を開いて選択し OK を押す
    Private Function RunDialog(ByVal strFile As String, ByVal strProduct As String, ByVal strDriveN As String, ByVal strMotorName As String,
                               ByVal messages As List(Of String)) As FormNameDlg
        ' frmMain is created only to load the file into the module-level arrays that the dialog
        ' reads. The form is disposed at once, but the loaded data stays in the module.
        Using frm As New frmMain
            Assert.True(frm.ReadParaFile(strFile))
        End Using
        Dim dlg As New FormNameDlg
        ' Both timers must be started before ShowDialog because ShowDialog blocks. They tick
        ' inside its modal loop, and tmrMsg closes at most one message box.
        Using tmrMsg As Timer = CloseMessageBox(messages),
              tmrDlg As Timer = WhenShown(Function(f) f Is dlg,
                                          Sub(f)
                                              SelectModel(dlg, strProduct, strDriveN, strMotorName)
                                              dlg.OK_Button.PerformClick()
                                              ' A DialogResult still at None after OK means the
                                              ' dialog refused the choice. Cancel then lets
                                              ' ShowDialog return, and the flag is kept in a field
                                              ' so the test can read it afterwards.
                                              mblnStillOpen = (dlg.DialogResult = DialogResult.None)
                                              If mblnStillOpen Then dlg.Cancel_Button.PerformClick()
                                          End Sub)
            dlg.ShowDialog()
        End Using
        ' The dialog is returned undisposed so the caller can inspect its lists, and the caller
        ' disposes it.
        Return dlg
    End Function

    <Fact>
    Public Sub OkOnListedModelTakesItsValues()
        Dim messages As New List(Of String)
        Dim dlg As FormNameDlg = RunDialog(SampleFile, "8410", "0100", "4633", messages)

        Assert.Equal({"8410", "8411"}, dlg.cmbDriveName.Items.Cast(Of String).ToArray())
        Assert.Equal({"0100", "0200"}, dlg.cmbDriveNType.Items.Cast(Of String).ToArray())
        Assert.Equal({"4632", "4633"}, dlg.cmbMotorName.Items.Cast(Of String).ToArray())
        Assert.Empty(messages)
        Assert.Equal(DialogResult.OK, dlg.DialogResult)
        ' Element 0 is skipped because the arrays are used from index 1. The numeric fields come
        ' back as integers, while the names stay strings.
        Assert.Equal(New Object() {"N0100E200", "TS4633N4020E200", 1, 8410, 350, 120, 5000}, gArryDataProc.Skip(1).ToArray())
        ' 1 is the position of "4633" in the motor list {"4632", "4633"}.
        Assert.Equal(1, gintMotorName)
        dlg.Dispose()

        '// 文字を含むドライブ機種もその名前のまま選べる
        Dim strFile As String = IO.Path.GetTempFileName()
        ' Only the second column's drive name becomes "8410A", so that column is the one selected
        ' below, and its value then shows in element 4.
        IO.File.WriteAllText(strFile, IO.File.ReadAllText(SampleFile).Replace(",8410,8410,", ",8410,8410A,"))
        RunDialog(strFile, "8410A", "0100", "4633", messages).Dispose()
        IO.File.Delete(strFile)
        Assert.Empty(messages)
        Assert.Equal("8410A", gArryDataProc(4))
    End Sub

    ''' <summary>
    ''' The first case leaves the file unchanged and picks drive 8411 with type 0100, a pair no
    ''' column has. The second puts a non-numeric value into the chosen column.
    ''' </summary>
    <Theory>
    <InlineData("20,300,350,400", "8411", "0100", "パラメータファイルに情報がありません。")>
    <InlineData("20,300,abc,400", "8410", "0100", "パラメータファイルの内容が不正です。")>
    Public Sub NoMatchOrBadValueGivesMessageAndStaysOpen(ByVal strLine5 As String, ByVal strProduct As String, ByVal strDriveN As String, ByVal strMessage As String)
        Dim strFile As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(strFile, IO.File.ReadAllText(SampleFile).Replace("20,300,350,400", strLine5))
        Dim messages As New List(Of String)

        RunDialog(strFile, strProduct, strDriveN, "4633", messages).Dispose()
        IO.File.Delete(strFile)

        Assert.True(mblnStillOpen)
        Assert.Single(messages)
        ' Only the start of the message is compared.
        Assert.StartsWith(strMessage, messages(0))
    End Sub

End Class
