' Declares the process-wide state shared by the program's forms: settings fields, fixed
' identifiers, shared component instances, and display colors and captions for each processing
' mode. The settings fields have no initializers, so each holds its type's default (0, Nothing or
' False) until code assigns it. The four component objects are created with New when the module is
' initialized, and every caller then shares that one instance along with any data it buffers. The
' label-format routines read gintIni会社, gintIni端末 and gstrPGMID from here.
Option Explicit On 


''' <summary>
''' H8402NE Processing module
''' </summary>
Module ModH1205MT_Main
    ''' <summary>
    ''' Written into each label-format record as mintKAISYA by both the change and delete routines,
    ''' so it takes part in every format record they submit.
    ''' </summary>
    Public gintIni会社 As Integer                   ' 会社
    Public gintIni店舗 As Integer                   ' 店舗
    Public gstrIni名称 As String                    ' 店舗名称
    ''' <summary>
    ''' Copied into each record's mintTNMTNO on change, next to gstrPGMID.
    ''' </summary>
    Public gintIni端末 As Integer                   ' 端末
    Public gstrIni端末名称 As String                ' 端末名称
    Public glngIni担当者 As Long                    ' 担当者
    Public gintInt複数起動 As Integer               ' 複数起動
    Public gstrIniオラクル As String                ' オラクル
    Public gstrIniCSV_READ_PATH As String           ' CSV出力先ﾊﾟｽ
    Public gstrIniCSV_READ_PATHLast As String       ' 前回CSV出力先
    Public gintIniCSV_READ_Last As Integer          ' 前回CSV出力保存
    Public gstrIniCSV_WRITE_PATH As String          ' CSV取込先ﾊﾟｽ
    Public gstrIniCSV_WRITE_PATHLast As String      ' 前回CSV取込先
    Public gintIniCSV_WRITE_Last As Integer         ' 前回CSV取込保存
    Public gstrIniEXCEL_PATH As String              ' EXCEL出力先ﾊﾟｽ
    Public gstrIniPDF_PATH As String                ' PDF出力先ﾊﾟｽ
    Public gstrIniLOG_PATH As String                ' LOGﾌｧｲﾙ出力ﾊﾟｽ
    Public gstrIniLOG As String                     ' LOGﾌｧｲﾙ
    Public gintIni端末Level As Integer              ' 端末Level
    Public gintIni担当Level As Integer              ' 担当Level
    Public gintIniメンテMode As Integer             ' メンテMODE
    Public gblnIni実行chk As Boolean                ' 実行MODE
    Public gintIniSuperPassWord As Integer          ' スーパーパスワード
    Public gintIniPrintNo As Integer                ' 印刷確認
    Public gintIni検索 As Integer                   ' 検索区分
    Public gintIni処理店舗 As Integer
    Public gstrName As String = "NNS_MATE"          ' アプリケーション名称
    Public gstrVER As String = ""                   ' VERSION情報
    Public gstrPGMID As String = "H8402NE"          ' PROGRAM ID
    Public gstrAPL_PATH As String                   ' アプリケーションパス
    ''' <summary>
    ''' Because these are module-level As New fields, every form works on the same objects; buffered
    ''' data such as gobjLBCNT.mudtLBFMT stays in place between calls until it is cleared.
    ''' </summary>
    Public gobjCommDB As New clsCommDB.mclsCommDB       ' DB接続 COMPONENT 
    Public gobjLBCNT As New clsLBCNT.mclsLBCNT          ' ラベルコントロール COMPONENT 
    Public gobjTanto As New clsTANTO.mclsTANTO
    Public gobjPassWord As New cls共通.mFrmPassWord           ' 店舗パスワード

    ''----------------------------------
    '' フォームコントロール用色指定
    ''----------------------------------
    '' 文字色
    Public gcolFフリー As Color = Color.Black
    Public gcolF新規 As Color = Color.Blue
    ''' <summary>
    ''' The three-argument FromArgb takes red, green and blue with alpha fixed at 255, so the custom
    ''' colors are fully opaque.
    ''' </summary>
    Public gcolF変更 As Color = Color.FromArgb(255, 130, 0)
    Public gcolF削除 As Color = Color.FromArgb(255, 0, 130)
    Public gcolF印字 As Color = Color.FromArgb(0, 130, 255)
    ' 背景色
    Public gcolBフリー As Color = Color.FromArgb(235, 235, 235)
    Public gcolB新規 As Color = Color.LightCyan
    Public gcolB変更 As Color = Color.FromArgb(255, 255, 190)
    Public gcolB削除 As Color = Color.FromArgb(255, 190, 255)
    Public gcolB印字 As Color = Color.FromArgb(190, 255, 255)

    ' ラベル
    Public gstrフリー処理 As String = ""
    Public gstr新規処理 As String = "[ 新規処理 ]"
    Public gstr変更処理 As String = "[ 変更処理 ]"
    Public gstr削除処理 As String = "[ 削除処理 ]"
    Public gstr印字処理 As String = "[ 出力処理 ]"

    Public gintSTART_Date As Integer        ' ﾌﾟﾛｸﾞﾗﾑ開始時間(日付)
    Public gintSTART_Time As Integer        ' ﾌﾟﾛｸﾞﾗﾑ開始時間(時間)


End Module
