' Sets up and tears down the whole program session around this form. On load, the form fixes its
' window style and starts the shared common object `gobjCommDB`. It opens the database connection,
' then hands that one connection and the common object to every other global helper. Next it
' copies the start date and time and the XML settings into global variables. Finally it reads the
' system record for the configured company and builds the screen. On close, three settings are
' written back into the XML settings object, the common end routine runs, the connection is closed
' and the global references are released.
Partial Public Class mFrmH1015DK
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each text box is declared WithEvents so that handlers elsewhere in the class can attach to
    ''' its events with Handles clauses; the boxes come in sets of three prefixes sharing one
    ''' numeric suffix.
    ''' </summary>
    Private WithEvents TxtSYU30 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK30 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP30 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU29 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK29 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP29 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU28 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK28 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP28 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU27 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK27 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP27 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU26 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK26 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP26 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU25 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK25 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP25 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU24 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK24 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP24 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU23 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK23 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP23 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU22 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK22 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP22 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU21 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK21 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP21 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU32 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK32 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP32 As NnsTextBox.NnsTextBox

    '-------------------------------------------------------------------------------
    '   [機能]  終了時に解放するものをまとめて行う
    '   [備考]
    '-------------------------------------------------------------------------------
    Private Sub mFrmH1015DK_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Format with "00000" left-pads the staff number to five digits, so 42 is stored as
        ' "00042"; this round-trips the value that the load handler read from the same XML
        ' property.
        gobjCommDB.Xml初期設定.Xml担当者 = Format(glngIni担当者, "00000")
        ' The "0" pattern writes the level as plain digits without padding, so 3 becomes "3".
        gobjCommDB.Xml初期設定.Xml担当Level = Format(gintIni担当Level, "0")
        gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast = gstrIniCSV_WRITE_PATHLast

        ' The end routine is called while `mcnnMate` is still open; the connection is closed only
        ' after it returns.
        gobjCommDB.psb共通終了()
        gobjCommDB.mcnnMate.Close()

        ' Only these global references are cleared; every helper shares the single connection that
        ' was already closed above.
        gobjCommDB = Nothing
        gobjSYSTM = Nothing
        gobjTENPO = Nothing
        gobjTanto = Nothing
        gobjYOSAN = Nothing
        gobjSNAME = Nothing
        gFrmMs_Get = Nothing

    End Sub

    '-------------------------------------------------------------------------------
    '   [機能]  起動時にパラメータを加工
    '   [備考]
    '-------------------------------------------------------------------------------
    Private Sub mFrmH1015DK_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        '-------------------------------------------
        ' バージョン表示
        '-------------------------------------------
        gstrVER = "Ver " & Me.ProductVersion

        ' Removing the control box and leaving the caption as one space blanks the title bar, and
        ' the Fixed3D border with a hidden grip keeps the window from being resized.
        ControlBox = False
        Text = " "
        SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D

        ' The startup folder is stored in the common object before `pfc共通開始` and `pfcDBOpen` are
        ' called.
        gstrAPL_PATH = System.Windows.Forms.Application.StartupPath
        gobjCommDB.mstrPATH = gstrAPL_PATH

        ' On failure the program ends after the message.
        If gobjCommDB.pfc共通開始(Nothing) = False Then
            ' The End statement terminates the process immediately without raising FormClosed, so
            ' the XML write-back and connection close in the close handler do not run on this
            ' path.
            MsgBox("プログラム開始できませんでした。強制終了します。")
            End
        End If

        ' Same as above: on failure the program ends.
        If gobjCommDB.pfcDBOpen() = False Then
            MsgBox("データベースに接続できませんでした。強制終了します。")
            End
        End If

        '接続設定後（オープン後）にコネクション変数代入
        gobjSYSTM.mcnnMate = gobjCommDB.mcnnMate
        gobjTENPO.mcnnMate = gobjCommDB.mcnnMate
        gobjSNAME.mcnnMate = gobjCommDB.mcnnMate
        gobjTanto.mcnnMate = gobjCommDB.mcnnMate
        gobjYOSAN.mcnnMate = gobjCommDB.mcnnMate
        gFrmMs_Get.mcnnMate = gobjCommDB.mcnnMate

        ' Each helper also receives a reference to the common object itself; `gFrmMs_Get` takes it
        ' through a field named `mobjCmn` instead of `mobjcommDB`.
        gobjSYSTM.mobjcommDB = gobjCommDB
        gobjTENPO.mobjcommDB = gobjCommDB
        gobjTanto.mobjcommDB = gobjCommDB
        gobjYOSAN.mobjcommDB = gobjCommDB
        gobjSNAME.mobjcommDB = gobjCommDB
        gFrmMs_Get.mobjCmn = gobjCommDB

        '現在日時を取得し、モジュール内で使用するための変数に保持
        gobjCommDB.pfcGetSysdate()
        ' The date and time are copied right after `pfcGetSysdate` fills them, so both values come
        ' from one call and stay fixed for the rest of the run.
        gintSTART_Date = gobjCommDB.mintSYSDATE
        gintSTART_Time = gobjCommDB.mintSYSDATE_Time

        '++++++++++++++++++++++++++++++
        ' Xmlファイル→グローバル変数
        '++++++++++++++++++++++++++++++
        gintIni会社 = gobjCommDB.Xml初期設定.Xml会社
        gintIni店舗 = gobjCommDB.Xml初期設定.Xml店舗
        gstrIni名称 = gobjCommDB.Xml初期設定.Xml名称
        gintIni端末 = gobjCommDB.Xml初期設定.Xml端末
        gstrIni端末名称 = gobjCommDB.Xml初期設定.Xml端末名称
        ' This staff number, the staff level and the last CSV write path are the three settings
        ' the close handler writes back into the XML object.
        glngIni担当者 = gobjCommDB.Xml初期設定.Xml担当者
        gintInt複数起動 = gobjCommDB.Xml初期設定.Xml複数起動
        gstrIniオラクル = gobjCommDB.Xml初期設定.Xmlオラクル

        gstrIniCSV_READ_PATH = gobjCommDB.Xml初期設定.XmlCSV_READ_PATH
        gstrIniCSV_READ_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_READ_PATHLast
        gintIniCSV_READ_Last = gobjCommDB.Xml初期設定.XmlCSV_READ_Last
        gstrIniCSV_WRITE_PATH = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATH
        gstrIniCSV_WRITE_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast
        gintIniCSV_WRITE_Last = gobjCommDB.Xml初期設定.XmlCSV_WRITE_Last
        gstrIniEXCEL_PATH = gobjCommDB.Xml初期設定.XmlEXCEL_PATH
        gstrIniPDF_PATH = gobjCommDB.Xml初期設定.XmlPDF_PATH
        gstrIniLOG_PATH = gobjCommDB.Xml初期設定.XmlLOG_PATH
        gstrIniLOG = gobjCommDB.Xml初期設定.XmlLOG

        gintIni端末Level = gobjCommDB.Xml初期設定.Xml端末Level
        gintIni担当Level = gobjCommDB.Xml初期設定.Xml担当Level
        gintIniメンテMode = gobjCommDB.Xml初期設定.XmlメンテMode
        gblnIni実行chk = gobjCommDB.Xml初期設定.Xml実行チェック
        gintIniSuperPassWord = gobjCommDB.Xml初期設定.XmlSuperPassWord
        gintIniPrintNo = gobjCommDB.Xml初期設定.XmlPrintNo

        gintIni検索 = gobjCommDB.Xml初期設定.Xml検索 'H1010内2年比較
        gintIni処理店舗 = gobjCommDB.Xml初期設定.Xml処理店舗 'H1015
        gintIni週開始曜日 = gobjCommDB.Xml初期設定.Xml週開始曜日 'H1030 週パターン　先頭に来る曜日　　 '添字　01:土～金　02:日～土　03:月～日
        '-----------------------------------------------------------------------------
        'それぞれのＤＢ処理へ
        '-----------------------------------------------------------------------------
        gobjSYSTM.subシステム_Clear_All()

        '最低限必要なデータを取得する
        gobjSYSTM.mudtSYSTM(0).mintKAISYA = gintIni会社
        ' The company code is placed into element 0 after the clear-all and before `fncシステム_get`
        ' is called; the fiscal-start and closing-day values read next come from that same element
        ' 0.
        gobjSYSTM.fncシステム_get()

        '期首を取得　年度計算処理に使用
        gint期首 = gobjSYSTM.mudtSYSTM(0).mintHAJIME

        '締日を取得　年度計算処理に使用
        gint締日 = gobjSYSTM.mudtSYSTM(0).mintSIME

        'セル位置を設定
        subgdtbMain_Table_set()

        'Xmlファイル画面定義を読み込む
        subXml_画面定義_Read()
        '項目設定MAIN
        sub項目設定_Main()

    End Sub

End Class
