''' <summary>
''' Lets the user pick a drive and motor combination from the rows of the shared parameter table
''' gArryDataPara, then copies the matching row into gArryDataProc for later calculation. On load,
''' each combo box is filled with the distinct name or type codes cut out of the table's columns,
''' and the indexes saved by an earlier OK are reselected. OK rebuilds the full type codes from the
''' combo texts, finds the matching row and copies it. It then saves the combo indexes to the shared
''' globals and closes with OK.
''' </summary>
Public Class FormNameDlg

    'コンストラクタ
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' Row index i runs from 1, so index 0 is skipped in both dimensions. Items keep the order in
    ''' which they first appear, which is the order the saved indexes refer to.
    ''' </summary>
    Private Sub FormNameDlg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim strTmp As String
        Dim i As Integer
        Dim strDType_E As String
        Dim strDType_N As String
        Dim strMType_S As String
        Dim strMType_N As String
        Dim strMType_E As String

        Me.Text = "形式情報入力" & " - " & My.Application.Info.Title

        'パラメータファイル格納配列のカラム項目の数を取得
        For i = 1 To gArryDataPara.GetLength(1) - 1

            'ドライブ機種
            strTmp = gArryDataPara(4, i).ToString()
            If cmbDriveName.Items.Contains(strTmp) <> True Then
                cmbDriveName.Items.Add(strTmp)
            End If

            ' Keeps the 4 characters after the first "N" and the 3 after the first "E", so
            ' "N1234E567" yields "1234" and "567". If the letter is absent, IndexOf gives -1 and
            ' the cut starts at position 0. If too few characters follow the letter, Substring
            ' throws.
            strTmp = gArryDataPara(1, i).ToString
            'ドライブ機種(ＮタイプとＥタイプを格納)
            strDType_N = strTmp.Substring(strTmp.IndexOf("N") + 1, 4)
            If cmbDriveNType.Items.Contains(strDType_N) <> True Then
                cmbDriveNType.Items.Add(strDType_N)
            End If
            strDType_E = strTmp.Substring(strTmp.IndexOf("E") + 1, 3)
            If cmbDriveEType.Items.Contains(strDType_E) <> True Then
                cmbDriveEType.Items.Add(strDType_E)
            End If


            ' Motor codes are cut the same way: 4 characters after "S", 4 after "N" and 3 after
            ' "E". OK rebuilds them with a "TS" prefix, so only codes in that layout can ever
            ' match.
            strTmp = gArryDataPara(2, i).ToString()
            'モータ形式(ＳタイプとＮタイプを格納)
            strMType_S = strTmp.Substring(strTmp.IndexOf("S") + 1, 4)
            If cmbMotorName.Items.Contains(strMType_S) <> True Then
                cmbMotorName.Items.Add(strMType_S)
            End If
            strMType_N = strTmp.Substring(strTmp.IndexOf("N") + 1, 4)
            If cmbMotorNType.Items.Contains(strMType_N) <> True Then
                cmbMotorNType.Items.Add(strMType_N)
            End If
            strMType_E = strTmp.Substring(strTmp.IndexOf("E") + 1, 3)
            If cmbMotorEType.Items.Contains(strMType_E) <> True Then
                cmbMotorEType.Items.Add(strMType_E)
            End If
        Next

        ' A saved index beyond a box's item count throws here, while -1 leaves the box empty.
        cmbDriveName.SelectedIndex = gintProductName
        cmbDriveNType.SelectedIndex = gintDriveNType
        cmbDriveEType.SelectedIndex = gintDriveEType
        cmbMotorName.SelectedIndex = gintMotorName
        cmbMotorNType.SelectedIndex = gintMotorNType
        cmbMotorEType.SelectedIndex = gintMotorEType

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim intTmp As Integer
        Dim intParaRow As Integer
        Dim strDriveType As String
        Dim strMotorType As String

        Dim i As Integer

        '計算処理に渡す配列の初期化
        For i = 1 To gArryDataProc.GetLength(0) - 1
            gArryDataProc(i) = Nothing
        Next

        ' Rebuilt codes must equal columns 1 and 2 exactly, so picking "1234" and "567" looks for
        ' "N1234E567".
        strDriveType = "N" & cmbDriveNType.Text & "E" & cmbDriveEType.Text

        strMotorType = "TS" & cmbMotorName.Text & "N" & cmbMotorNType.Text & "E" & cmbMotorEType.Text

        ' Only the first row matching all three values is copied, because Exit For stops the
        ' search.
        For intParaRow = 1 To gArryDataPara.GetLength(1) - 1
            If cmbDriveName.Text = gArryDataPara(4, intParaRow).ToString() _
            And strDriveType = gArryDataPara(1, intParaRow).ToString() _
            And strMotorType = gArryDataPara(2, intParaRow).ToString() Then
                For intTmp = 1 To gArryDataPara.GetLength(0) - 1
                    Try
                        ' Columns 1 and 2 hold type codes and column 4 the drive name, so CInt
                        ' may fail there and the text is kept; a failed conversion in any other
                        ' column aborts the whole selection.
                        gArryDataProc(intTmp) = CInt(gArryDataPara(intTmp, intParaRow))
                    Catch ex As Exception
                        If intTmp > 2 And intTmp <> 4 Then
                            MsgBox("パラメータファイルの内容が不正です。" & vbCrLf _
                                    & "パラメータファイルの内容を確認してください。", _
                                    MsgBoxStyle.Exclamation)
                            ' The dialog stays open with no result set, so the user can choose
                            ' again.
                            Exit Sub
                        Else
                            gArryDataProc(intTmp) = gArryDataPara(intTmp, intParaRow).ToString()
                        End If
                    End Try

                Next
                Exit For
            End If
        Next

        ' On a match, column 1 is always filled, since a failed conversion there keeps the text.
        ' Nothing here therefore means no row matched.
        If IsNothing(gArryDataProc(1)) = False Then
            gintProductName = cmbDriveName.SelectedIndex
            gintDriveNType = cmbDriveNType.SelectedIndex
            gintDriveEType = cmbDriveEType.SelectedIndex
            gintMotorName = cmbMotorName.SelectedIndex
            gintMotorNType = cmbMotorNType.SelectedIndex
            gintMotorEType = cmbMotorEType.SelectedIndex
            ' Setting DialogResult closes the modal form, and the caller then reads gArryDataProc.
            DialogResult = Windows.Forms.DialogResult.OK
        Else
            MsgBox("パラメータファイルに情報がありません。" & vbCrLf _
                   & "再度、入力してください", _
                   MsgBoxStyle.Exclamation)
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Closes without changing the saved selection indexes.
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
