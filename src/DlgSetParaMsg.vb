''' <summary>
''' Shows a progress dialog while driver parameters are being set, polling the shared counter
''' gshtProgressCnt every 100 ms through a timer. Load sizes the bar and resets the counters, each
''' tick mirrors the counter into the bar, and once the counter reaches the bar's Maximum the finish
''' message appears and OK becomes enabled. OK closes the form and clears the global
''' gobjDlgSetParaMsg reference.
''' </summary>
Public Class DlgSetParaMsg

    Private Const bytParaInitProcCnt As Byte = 8
    Private intRefreshCheck As Integer

    ''';--------------------------------------------------------------------------------------
    ''';btnInitOK_Click
    '''<summary>OKボタン押下時の処理</summary>
    '''<param name="sender">イベント発生元</param>
    '''<param name="e">イベントデータ</param>
    '''<remarks></remarks>
    ''';--------------------------------------------------------------------------------------
    Private Sub btnInitOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInitOK.Click

        Me.Close()
        ' Clearing the global reference after closing leaves no handle to the disposed form.
        gobjDlgSetParaMsg = Nothing
    End Sub

    ''';--------------------------------------------------------------------------------------
    '''<summary>フォームロード時の処理</summary>
    '''<param name="sender">イベント発生元</param>
    '''<param name="e">イベントデータ</param>
    '''<remarks></remarks>
    ''';--------------------------------------------------------------------------------------
    Private Sub DlgSetParaMsg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '/// 進行度バー最小・最大の設定と初期化
        PrBarMSG.Minimum = 0
        ' The range covers one step per attribute ID past the first, plus eight fixed steps; for
        ' example, UBound(gArryAttID) = 10 gives Maximum = 9 + 8 = 17.
        PrBarMSG.Maximum = UBound(gArryAttID) - 1 + bytParaInitProcCnt

        '// OKボタンの無効化
        btnInitOK.Enabled = False

        '// 初期化
        gshtProgressCnt = 0
        ' Starting at 0 to match gshtProgressCnt means the bar is not redrawn until the counter
        ' first changes.
        intRefreshCheck = 0
        gshtArrIDCount = 2

        '// プログレスバー　Timer-有効
        TimerProgBar.Enabled = True
        TimerProgBar.Interval = 100


        '/// フォームのチラツキ防止
        DoubleBuffered = True

        '// フォームタイトル
        Me.Text = "パラメータ設定 - " & My.Application.Info.Title

        '//進行度バーの色
        PrBarMSG.ForeColor = System.Drawing.Color.Lime

        '// 処理中メッセージ
        lblParaInitMsg.Text = "ドライバのパラメータ設定を行っています。"

        '20111110　パラメータ設定準備時に使用ドライバ/モータの機種を表示する
        lblDriveType.Text = gstrDriverName
        lblMotorType.Text = gstrSelectMotorType

    End Sub

    ''';----------------------------------------------------------------------------------
    '''<summary>進行度バー更新処理</summary>
    '''<param name="sender">イベント発生元</param>
    '''<param name="e">イベントデータ</param>
    '''<remarks></remarks>
    ''';----------------------------------------------------------------------------------
    Private Sub TimerProgBar_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerProgBar.Tick

        '20110726 変数を追加　そして一つの条件分岐を入れ子にする 
        If gshtProgressCnt < PrBarMSG.Maximum Then
            ' The bar is redrawn only when the counter has moved since the last tick, so unchanged
            ' ticks do no work.
            If intRefreshCheck <> gshtProgressCnt Then
                PrBarMSG.Refresh()
                PrBarMSG.Value = gshtProgressCnt
                PrBarMSG.PerformStep()
                intRefreshCheck = gshtProgressCnt
            End If
        Else
            lblParaInitMsg.Text = "ドライバのパラメータ設定が終了しました。"    '// パラメータ設定終了メッセージ
            lblParaInitMsg.ForeColor = System.Drawing.Color.Red                 '// パラメータ設定終了メッセージ

            PrBarMSG.ForeColor = System.Drawing.Color.Red       '// 進行度バーの色

            ' Stopping the timer makes this finish branch run only once.
            TimerProgBar.Enabled = False                        '// 進行バータイマ無効
            btnInitOK.Enabled = True                            '// OKボタン有効

        End If

    End Sub
End Class
