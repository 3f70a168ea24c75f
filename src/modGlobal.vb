''';--------------------------------------------------------------------------------------
''';modGlobal
'''<summary>フォーム間で共有するグローバル変数</summary>
''';--------------------------------------------------------------------------------------
Module modGlobal

    '// パラメータファイル格納配列 (項目, 機種) 両次元とも添字 1 から使う
    Public gArryDataPara(,) As Object
    '// 選択した機種のパラメータ (計算処理に渡す配列) 項目ごと
    Public gArryDataProc() As Object
    '// パラメータファイル 1 列目のアトリビュート (データ) ID 項目ごと
    Public gArryAttID() As String

    '// 形式情報入力で選択した各リストのインデックス
    Public gintProductName As Integer
    Public gintDriveNType As Integer
    Public gintDriveEType As Integer
    Public gintMotorName As Integer
    Public gintMotorNType As Integer
    Public gintMotorEType As Integer

    '// パラメータ設定の進行度と設定中のアトリビュート ID の位置
    Public gshtProgressCnt As Short
    Public gshtArrIDCount As Short

    '// パラメータ設定ダイアログ
    Public gobjDlgSetParaMsg As DlgSetParaMsg
    '// パラメータ設定中のドライバ/モータの機種
    Public gstrDriverName As String
    Public gstrSelectMotorType As String

End Module
