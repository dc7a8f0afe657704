''' <summary>
''' Holds the program-wide state shared by every form. This includes helper objects created when the
''' module loads, the program name and ID, and the Ini-prefixed settings, which are not assigned
''' here. It also holds the processing dates and periods, the foreground and background colours and
''' caption for each processing mode, and four control arrays for the day rows. The settings form
''' compares a typed password with gintIniSuperPassWord. The day-row form fills the control arrays
''' and reads gintIni週開始曜日 to lay out its calendar. Because everything is module-level, all forms
''' see one copy, and whoever writes last wins.
''' </summary>
Module ModH1015DK_Main
    Public gobjCommDB As New clsCommDB.mclsCommDB
    Public gobjSYSTM As New clsSYSTM.mclsSYSTM
    Public gobjTENPO As New clsTENPO.mclsTENPO
    Public gobjTanto As New clsTANTO.mclsTANTO
    Public gobjYOSAN As New clsYOSAN.mclsYOSAN
    Public gobjSNAME As New clsSNAME.mclsSNAME
    ''' <summary>
    ''' This is one password dialog instance shared by the whole program. Its mintPassWord is read
    ''' after each ShowDialog.
    ''' </summary>
    Public gobjPassWord As New cls共通.mFrmPassWord
    Public gFrmMs_Get As New frmMASTER_GET.mfrmMASTER_GET
    Public gobj日付管理 As New cls共通.mCls日付管理


    Public gstrName As String = "NNS_MATE" '基幹処理
    Public gstrVER As String = ""
    Public gstrPGMID As String = "H1015DK"
    Public gintIni会社 As Integer '基幹処理
    Public gintIni店舗 As Integer '基幹処理
    '会社,共通パスワード,

    Public gstrIni名称 As String '基幹処理
    Public gintIni端末 As Integer '基幹処理
    Public gstrIni端末名称 As String '基幹処理
    Public glngIni担当者 As Long '基幹処理
    '*******************************************************************************************
    '****   コモン変数定義                                                                  ****
    '*******************************************************************************************
    Public gintInt複数起動 As Integer '基幹処理


    '*******************************************************************************************
    '****   コモン定数                                                                ****
    '*******************************************************************************************
    Public gstrIniオラクル As String '基幹処理
    Public gstrIniCSV_READ_PATH As String '基幹処理
    Public gstrIniCSV_READ_PATHLast As String '基幹処理
    Public gintIniCSV_READ_Last As Integer '基幹処理
    Public gstrIniCSV_WRITE_PATH As String '基幹処理
    Public gstrIniCSV_WRITE_PATHLast As String '基幹処理
    Public gintIniCSV_WRITE_Last As Integer '基幹処理
    Public gstrIniEXCEL_PATH As String '基幹処理
    Public gstrIniPDF_PATH As String '基幹処理
    Public gstrIniLOG_PATH As String '基幹処理
    Public gstrIniLOG As String '基幹処理

    Public gintIni端末Level As Integer '基幹処理
    Public gintIni担当Level As Integer '基幹処理
    Public gintIniメンテMode As Integer '基幹処理
    Public gblnIni実行chk As Boolean '基幹処理
    ''' <summary>
    ''' The settings form accepts only an entry equal to this value. It stays 0 until something
    ''' assigns it.
    ''' </summary>
    Public gintIniSuperPassWord As Integer '基幹処理
    Public gintIniPrintNo As Integer '基幹処理
    Public gintIni検索 As Integer '基幹処理
    Public gintIni処理店舗 As Integer '基幹処理

    ''' <summary>
    ''' subCalender_Syori maps 1 to Sunday through 7 to Saturday. Any other value leaves the
    ''' calendar's own first day of the week.
    ''' </summary>
    Public gintIni週開始曜日 As Integer '基幹処理

    Public gstrAPL_PATH As String '基幹処理
    '共通変数定義()
    Public gintSTART_Date As Integer '基本情報
    Public gintSTART_Time As Integer '基本情報
    Public gintYYYYMM As Integer '処理年月
    Public gintYYYYMMDD As Integer
    Public glngTANTO As Long '担当者
    Public gdtmDateS As Date '処理開始日付
    Public gdtmDateE As Date '処理終了日付
    Public gint期首 As Integer
    Public gint締日 As Integer

    '色定数
    '基本色
    Public gcolFフリー As Color = Color.Black
    Public gcolF新規 As Color = Color.Blue
    Public gcolF変更 As Color = Color.FromArgb(255, 130, 0)
    Public gcolF削除 As Color = Color.FromArgb(255, 0, 130)
    Public gcolF印字 As Color = Color.FromArgb(0, 130, 255)
    Public gcolBフリー As Color = Color.FromArgb(235, 235, 235)
    Public gcolB新規 As Color = Color.LightCyan

    Public gcolB変更 As Color = Color.FromArgb(255, 255, 190)
    Public gcolB削除 As Color = Color.FromArgb(255, 190, 255)
    Public gcolB印字 As Color = Color.FromArgb(190, 255, 255)
    '処理モード
    Public gstrフリー処理 As String = ""
    Public gstr新規処理 As String = "[ 新規処理 ]"
    Public gstr変更処理 As String = "[ 変更処理 ]"
    Public gstr削除処理 As String = "[ 削除処理 ]"
    Public gstr印字処理 As String = "[ 出力処理 ]"
    ''' <summary>
    ''' These arrays have indexes 0 to 31, and the index is the day of the month. sub項目設定_Main fills
    ''' only 1 to 31. They are shared, so setting up another form instance overwrites the references
    ''' to the first one's controls.
    ''' </summary>
    Public cntlblYYYYMM(31) As Label
    Public cntTxtAPP(31) As TextBox
    Public cntTxtSYU(31) As TextBox
    Public cntTxtKEK(31) As TextBox
    Public gdtbMain As New DataTable

End Module
