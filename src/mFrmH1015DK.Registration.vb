' Drives a per-day entry screen for one staff member and one year-month, holding APPRO, SYUKIN and
' KEKKIN for each day plus one YOSAN value. Once a valid staff code is entered, it checks whether
' kind-7 records exist for that staff and start day, then picks the new or change path or rejects
' the entry. Saved rows are merged into the shared table gdtbMain and painted into the per-day
' text box arrays; before saving, values go back the same way. For 新規 and 変更, saving deletes the
' staff's gdtmDateS–gdtmDateE range and reinserts every gdtbMain row in one transaction; for 削除 it
' deletes only. sub実行処理 always finishes by resetting the screen through sub画面初期化.
Imports H1015DK.ModH1015DK_Main

Partial Public Class mFrmH1015DK

    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Validates the staff code when focus leaves the box. On a match it fixes the year-month, day
    ''' and staff keys in globals and hands off to the existence check that chooses the processing
    ''' mode.
    ''' </summary>
    Private Sub txtTanto_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTanto.LostFocus


        mconCONTROL = Me.ActiveControl


        'キャンセル押下、エラー以外の場合処理するない
        If mblnChk_Cancel = True Or txtTanto.NnsErrValue = True Then
            txtTanto.NnsExitCheck = False

        ElseIf txtTanto.Text = vbNullString Then

            ' An empty code keeps focus in the box and raises mblnERR_On.
            txtTanto.Focus()
            mblnERR_On = True

        Else

            With gobjTanto
                .mintKAISYA = gintIni会社
                .mlngCD = txtTanto.Text

                If .fncTANTO_Check = True Then

                    txtTanto.Text = Format(.mlngCD, "0")
                    lblTantoNM.Text = .mstrTANTO_Name
                    lblMemo1.Text = ""

                    ' The year-month key is the box text with its slash removed, e.g. "yyyy/MM"
                    ' becomes a yyyyMM number. The day key comes from gdtmDateS, not from the
                    ' typed text.
                    gintYYYYMM = Replace(txtYYYYMM.Text, "/", "")
                    gintYYYYMMDD = Format(gdtmDateS, "yyyyMMdd")

                    glngTANTO = txtTanto.Text

                    ' Both key boxes are locked so the keys cannot change while rows are edited.
                    ' sub判定_Get and sub判定_Noget reopen them when they reject the entry.
                    txtYYYYMM.Enabled = False
                    txtTanto.Enabled = False

                    Call Subアプローチデーター取得()

                Else     '担当者CDが無い場合

                    ' For an unknown code the name is cleared and focus returns to year-month.
                    ' mblnERR_On is left as it was.
                    lblTantoNM.Text = ""

                    txtYYYYMM.Focus()
                    txtYYYYMM.SelectAll()


                End If

            End With

        End If


        ' The cancel flag is consumed on every pass through this handler, whichever branch ran.
        mblnChk_Cancel = False

    End Sub

    ''' <summary>
    ''' Asks gobjYOSAN whether a kind-7 record exists for the company, store 0, this staff and start
    ''' day gintYYYYMMDD. An existing record routes to sub判定_Get and a missing one to sub判定_Noget.
    ''' </summary>
    Private Sub Subアプローチデーター取得()

        With gobjYOSAN
            .mintKAISYA = gintIni会社
            .mintTENPO = 0
            .mintKUBN = 7
            .mlngCD = glngTANTO
            .mintYMD = gintYYYYMMDD


            'アプローチデーターの存在を調べます
            If .fncYOSAN_Check(7) = True Then

                sub判定_Get()

            Else
                sub判定_Noget()

            End If

        End With

    End Sub
    ''' <summary>
    ''' Handles an existing record. Free, change and delete modes continue, with free promoted to
    ''' change. New mode is refused because the record is already there.
    ''' </summary>
    Private Sub sub判定_Get()

        If mint処理区分 = フリー Or mint処理区分 = 変更 Or mint処理区分 = 削除 Then

            If mint処理区分 = フリー Then mint処理区分 = 変更

            Call sub処理区分画面設定()

            ' On this path only 中止, 変更, 削除 and 実行 stay enabled.
            Fkey(F終了) = False
            Fkey(F中止) = True
            Fkey(Fフリー) = False
            Fkey(F新規) = False
            Fkey(F変更) = True
            Fkey(F削除) = True
            Fkey(F出力) = False
            Fkey(F検索) = False        'F検索
            Fkey(F実行) = True        'F実行
            Fkey(F担当) = False        'F担当
            Fkey(F設定) = False        'F設定

            Call subFkey_Function()

            mblnERR_On = False
            CntFP.mcntFPstrMsg = ""
            CntFP.cntsubFP_Disp(5)

            lblMemo1.Text = ""

            ' Saved values are loaded only on this path. New mode starts from the blank boxes left
            ' by sub画面初期化.
            Call Subデーター取得表示()

            txtYYYYMM.Enabled = False
            txtTanto.Enabled = False

            Exit Sub

        End If


        ' On rejection the message is shown, both inputs are reopened and the staff code is
        ' cleared, so the user must enter both keys again.
        lblMemo1.Text = "対象年月: " & Format(gintYYYYMM, "0000/00") & "　　担当者: " & Format(glngTANTO, "0") & " は登録済みです。"

        Call MsgBox("登録済みです。", MsgBoxStyle.OkOnly, "注意")

        mblnERR_On = True

        txtTanto.Enabled = True
        txtYYYYMM.Enabled = True

        txtTanto.Text = ""
        txtYYYYMM.Focus()

        mblnERR_On = True
        mblnChk_Cancel = False

    End Sub
    ''' <summary>
    ''' Handles a missing record. Free and new modes continue as new. Change and delete are refused
    ''' because there is nothing to change.
    ''' </summary>
    Private Sub sub判定_Noget()


        If mint処理区分 = フリー Or mint処理区分 = 新規 Then

            mint処理区分 = 新規

            Call sub処理区分画面設定()

            ' Unlike the existing-record path, 終了 stays enabled while 変更 and 削除 are disabled.
            Fkey(F終了) = True
            Fkey(F中止) = True
            Fkey(Fフリー) = False
            Fkey(F新規) = False
            Fkey(F変更) = False
            Fkey(F削除) = False
            Fkey(F出力) = False
            Fkey(F検索) = False        'F検索
            Fkey(F実行) = True        'F実行
            Fkey(F担当) = False        'F担当
            Fkey(F設定) = False        'F設定

            mblnERR_On = False
            Call subFkey_Function()

            CntFP.mcntFPstrMsg = ""
            CntFP.cntsubFP_Disp(5)

            txtYYYYMM.Enabled = False
            txtTanto.Enabled = False

            Exit Sub

        End If

        lblMemo1.Text = "対象年月: " & Format(gintYYYYMM, "0000/00") & "　　担当者: " & Format(glngTANTO, "0") & " は未登録済みです。"
        Call MsgBox("未登録です。", MsgBoxStyle.OkOnly, "注意")

        txtTanto.Enabled = True
        txtYYYYMM.Enabled = True

        txtTanto.Text = ""
        txtYYYYMM.Focus()

        mblnERR_On = True
        mblnChk_Cancel = False

    End Sub


    ''' <summary>
    ''' Fetches the staff's rows across gdtmDateS..gdtmDateE and merges them into gdtbMain by YMD.
    ''' It then paints gdtbMain into the day controls.
    ''' </summary>
    Private Sub Subデーター取得表示()

        Dim rowDTB As DataRow
        Dim dtb As DataTable
        Dim Ret As Boolean

        Dim rowMain() As Object
        Dim rowMainX As DataRow

        Dim i As Integer

        '初期化
        ReDim rowMain(0)
        dtb = New DataTable

        With gobjYOSAN

            'クリア
            .sub_Clear_All()

            'プロパティー設定
            .mintKAISYA = gintIni会社
            .mintTENPO = 0
            .mintKUBN = 7
            .mlngCD = glngTANTO
            .mintDate_F = Format(gdtmDateS, "yyyyMMdd")
            .mintDate_T = Format(gdtmDateE, "yyyyMMdd")

            Ret = .Fnc予算取得_H1015DK(dtb)


            If Ret = True Then

                '各月度でＬＯＯＰ
                For i = 0 To dtb.Rows.Count - 1

                    '取得行設定
                    rowDTB = dtb.Rows(i)

                    rowMain(0) = CInt(rowDTB.Item("YMD"))
                    ' Fetched rows whose YMD has no matching gdtbMain row are skipped.
                    rowMainX = gdtbMain.Rows.Find(rowMain)

                    If rowMainX Is Nothing = False Then

                        ' Maps columns on load: URIAGE goes to APPRO, SIIRE to SYUKIN, ARARI to
                        ' KEKKIN and ZAIKO to YOSAN. Merged rows get FLAG set to 1.
                        rowMainX.Item("APPRO") = CInt(rowDTB.Item("URIAGE"))
                        rowMainX.Item("SYUKIN") = CInt(rowDTB.Item("SIIRE"))
                        rowMainX.Item("KEKKIN") = CInt(rowDTB.Item("ARARI"))
                        rowMainX.Item("YOSAN") = CInt(rowDTB.Item("ZAIKO"))
                        rowMainX.Item("FLAG") = 1

                    End If

                Next

            End If

        End With


        For i = 0 To gdtbMain.Rows.Count - 1

            rowMainX = gdtbMain.Rows(i)

            ' Row i of gdtbMain feeds control index i+1 because the control arrays start at 1.
            cntTxtAPP(i + 1).Text = Format(CInt(rowMainX.Item("APPRO")), "0")
            cntTxtSYU(i + 1).Text = Format(CInt(rowMainX.Item("SYUKIN")), "0")
            cntTxtKEK(i + 1).Text = Format(CInt(rowMainX.Item("KEKKIN")), "0")


            ' YOSAN is a single value taken from the first row and shown with separators, e.g.
            ' 1234567 appears as 1,234,567.
            If i = 0 Then
                TxtYOSAN99.Text = Format(CInt(rowMainX.Item("YOSAN")), "#,##0")
            End If


        Next

        ' The _Comp routines run only after every box is filled, so they see the loaded values.
        Call SubTxtAPP_Comp()
        Call SubTxtSYU_Comp()
        Call SubTxtKEK_Comp()



    End Sub


    ''' <summary>
    ''' Returns the screen to its entry state: inputs open, boxes cleared, entry keys enabled, and
    ''' the year-month recomputed from today.
    ''' </summary>
    Private Sub sub画面初期化()

        Dim i As Integer

        txtYYYYMM.Enabled = True
        txtTanto.Enabled = True
        txtTanto.Text = "0"
        lblTantoNM.Text = ""

        ' All 31 day slots are cleared regardless of the month's length.
        For i = 1 To 31

            cntlblYYYYMM(i).Text = ""

            cntTxtAPP(i).Text = ""
            cntTxtSYU(i).Text = ""
            cntTxtKEK(i).Text = ""
        Next

        TxtYOSAN99.Text = ""

        TxtAPP32.Text = ""
        TxtSYU32.Text = ""
        TxtKEK32.Text = ""


        Fkey(F終了) = True
        Fkey(F中止) = True
        Fkey(Fフリー) = True
        Fkey(F新規) = True
        Fkey(F変更) = True
        Fkey(F削除) = True
        Fkey(F出力) = True
        Fkey(F検索) = False       'F検索
        Fkey(F実行) = False       'F実行
        Fkey(F担当) = True        'F担当
        Fkey(F設定) = True        'F設定

        Call subFkey_Function()

        ' The configured mode is adopted only when it is below 削除. Otherwise mint処理区分 keeps its
        ' value. The screen setup then runs again unconditionally.
        If gintIniメンテMode < 削除 Then

            mint処理区分 = gintIniメンテMode
            Call sub処理区分画面設定()

        End If

        Call sub処理区分画面設定()

        With gobj日付管理
            .mint週開始 = gintIni週開始曜日
            .mint期首 = gint期首
            .mint締日 = gint締日
            .mintStartDate = Format(Now, "yyyyMMdd")
            .mintEndDate = Format(Now, "yyyyMMdd")
            ' The date manager computes its ranges with today as both start and end. The start
            ' year-month is shown as 0000/00.
            .Fnc日付範囲取得()
            .Fnc年月範囲取得()

            txtYYYYMM.Text = Format(.mintStart年月度, "0000/00")

        End With



        '年月データーSET
        Call txtYYYYMM_set()
        ' The text is written again after txtYYYYMM_set, so the box ends up showing the start
        ' year-month whatever that routine left in it.
        txtYYYYMM.Text = Format(gobj日付管理.mintStart年月度, "0000/00")


        txtYYYYMM.Focus()
        txtYYYYMM.SelectAll()

        mblnChk_Cancel = False

    End Sub

    Private Sub sub実行処理()

        Dim strMSG As String = ""
        Dim Ret As Boolean
        Dim intPlstCall As DialogResult

        ' With the confirm setting off, control jumps straight to Pro000 and no prompt appears.
        If gblnIni実行chk = False Then GoTo Pro000

        If mint処理区分 = 新規 Then

            ' Messages 11, 12 and 13 belong to new, change and delete. If the lookup fails, strMSG
            ' stays "" and a blank Yes/No prompt still appears.
            If gobjCommDB.FncGET_MSG(11, 11) = True Then
                strMSG = gobjCommDB.mstrMsg_1
            End If

        ElseIf mint処理区分 = 変更 Then

            If gobjCommDB.FncGET_MSG(12, 12) = True Then
                strMSG = gobjCommDB.mstrMsg_1
            End If

        ElseIf mint処理区分 = 削除 Then

            If gobjCommDB.FncGET_MSG(13, 13) = True Then
                strMSG = gobjCommDB.mstrMsg_1
            End If

        End If

        intPlstCall = MessageBox.Show(strMSG, "確認", MessageBoxButtons.YesNo)

        ' Answering No returns without resetting, so the edits stay on screen.
        If intPlstCall = DialogResult.No Then
            Exit Sub
        End If

Pro000:

        If mint処理区分 = 新規 Then
            Ret = Fnc新規処理()
        ElseIf mint処理区分 = 変更 Then
            Ret = Fnc変更処理()
        Else
            ' Any mode other than 新規 or 変更 reaches the delete path.
            Ret = Fnc削除処理()
        End If


        If Ret = True Then

            If mint処理区分 = 新規 Then
                CntFP.mcntFPstrMsg = "対象年月: " & Format(gintYYYYMM, "0000/00") & " " & "担当者: " & Format(glngTANTO, "0") & "を新規登録しました。"
            ElseIf mint処理区分 = 変更 Then
                CntFP.mcntFPstrMsg = "対象年月: " & Format(gintYYYYMM, "0000/00") & " " & "担当者: " & Format(glngTANTO, "0") & " を変更登録しました。"
            ElseIf mint処理区分 = 削除 Then
                CntFP.mcntFPstrMsg = "対象年月: " & Format(gintYYYYMM, "0000/00") & " " & "担当者: " & Format(glngTANTO, "0") & " を削除しました。"
            End If

            CntFP.cntsubFP_Disp(5)

        Else

            Call MsgBox("対象年月: " & Format(gintYYYYMM, "0000/00") & " " & "担当者: " & Format(glngTANTO, "0") & " の登録(削除)に失敗しました。")

        End If

        ' The reset runs after success and failure alike, so the screen never keeps the edited
        ' values.
        Call sub画面初期化()

    End Sub

    ''' <summary>
    ''' Copies the screen into gdtbMain, then inside one transaction deletes the date range and
    ''' inserts every row. The insert runs only if the delete succeeded. Full success commits and
    ''' anything else rolls back.
    ''' </summary>
    Private Function Fnc新規処理() As Boolean

        Fnc新規処理 = True

        ' The copy runs before the transaction opens, so a CInt exception on non-numeric box text
        ' happens before any database work.
        Call subgdtbMain_Data_Set()

        'トランザクション開始
        gobjYOSAN.mtrnOracle = gobjCommDB.mcnnMate.BeginTransaction()

        'tblSDATE テーブル更新(トランザクション)
        If FncYOSAN_Table_Delete() Then
            Fnc新規処理 = FncYOSAN_Table_Write()
        Else
            Fnc新規処理 = False
        End If

        'コミットorロールバック
        If Fnc新規処理 = True Then

            'コミット
            gobjYOSAN.mtrnOracle.Commit()

        Else

            'ロールバック
            gobjYOSAN.mtrnOracle.Rollback()

        End If

    End Function

    ''' <summary>
    ''' Performs the same steps as Fnc新規処理: a change is stored by deleting the range and reinserting
    ''' every row.
    ''' </summary>
    Private Function Fnc変更処理() As Boolean

        Fnc変更処理 = True

        Call subgdtbMain_Data_Set()

        'トランザクション開始
        gobjYOSAN.mtrnOracle = gobjCommDB.mcnnMate.BeginTransaction()

        'tblSDATE テーブル更新(トランザクション)
        If FncYOSAN_Table_Delete() Then
            Fnc変更処理 = FncYOSAN_Table_Write()
        Else
            Fnc変更処理 = False
        End If


        'コミットorロールバック
        If Fnc変更処理 = True Then

            'コミット
            gobjYOSAN.mtrnOracle.Commit()

        Else

            'ロールバック
            gobjYOSAN.mtrnOracle.Rollback()

        End If

    End Function

    ''' <summary>
    ''' Copies nothing from the screen and runs only the range delete, committing on success.
    ''' </summary>
    Private Function Fnc削除処理() As Boolean

        Fnc削除処理 = True

        'トランザクション開始
        gobjYOSAN.mtrnOracle = gobjCommDB.mcnnMate.BeginTransaction()

        'tblSDATE テーブル更新(トランザクション)
        Fnc削除処理 = FncYOSAN_Table_Delete()

        'コミットorロールバック
        If Fnc削除処理 = True Then

            'コミット
            gobjYOSAN.mtrnOracle.Commit()

        Else

            'ロールバック
            gobjYOSAN.mtrnOracle.Rollback()

        End If

    End Function

    ''' <summary>
    ''' Copies box values into gdtbMain rows, reading control i+1 for row i. A blank box gives 0.
    ''' Only row 0 receives YOSAN, from TxtYOSAN99; other rows keep their current YOSAN.
    ''' </summary>
    Private Sub subgdtbMain_Data_Set()

        Dim i As Integer
        Dim rowDMY As DataRow


        For i = 0 To gdtbMain.Rows.Count - 1

            rowDMY = gdtbMain.Rows(i)

            If cntTxtAPP(i + 1).Text = vbNullString Then rowDMY.Item("APPRO") = 0 Else rowDMY.Item("APPRO") = CInt(cntTxtAPP(i + 1).Text)
            If cntTxtSYU(i + 1).Text = vbNullString Then rowDMY.Item("SYUKIN") = 0 Else rowDMY.Item("SYUKIN") = CInt(cntTxtSYU(i + 1).Text)
            If cntTxtKEK(i + 1).Text = vbNullString Then rowDMY.Item("KEKKIN") = 0 Else rowDMY.Item("KEKKIN") = CInt(cntTxtKEK(i + 1).Text)

            If i = 0 Then
                If TxtYOSAN99.Text = vbNullString Then rowDMY.Item("YOSAN") = 0 Else rowDMY.Item("YOSAN") = CInt(TxtYOSAN99.Text)
            End If

        Next

    End Sub

    ''' <summary>
    ''' Inserts one record per gdtbMain row, keyed by that row's DATE, through slot 0 of mudtYOSAN.
    ''' Columns map back the reverse of the load. The loop stops at the first failed insert and
    ''' returns False, so the caller rolls back.
    ''' </summary>
    Private Function FncYOSAN_Table_Write() As Boolean

        Dim strSQL As String = ""
        Dim i As Integer
        Dim rowDTB As DataRow

        FncYOSAN_Table_Write = True

        With gobjYOSAN

            ' State is cleared before the keys are set; FncYOSAN_Table_Delete sets its keys
            ' without clearing.
            .sub_Clear_All()
            .mintKAISYA = gintIni会社
            .mintTENPO = 0
            .mintKUBN = 7
            .mlngCD = glngTANTO
            .mintTNMTNO = gintIni端末
            .mstrPGMID = gstrPGMID

            For i = 0 To gdtbMain.Rows.Count - 1

                rowDTB = gdtbMain.Rows(i)

                .mintYMD = rowDTB.Item("DATE")
                .mudtYOSAN(0).mdecURIAGE = rowDTB.Item("APPRO")
                .mudtYOSAN(0).mdecSIIRE = rowDTB.Item("SYUKIN")
                .mudtYOSAN(0).mdecARARI = rowDTB.Item("KEKKIN")
                .mudtYOSAN(0).mdecZAIKO = rowDTB.Item("YOSAN")

                .FncYOSAN_Insert_SQL_H1015DK(strSQL)

                '書き込みSQL実行 
                If .FncSQL_write_Exec_No(strSQL) = False Then
                    FncYOSAN_Table_Write = False
                    Exit For
                End If

            Next
        End With

    End Function

    ''' <summary>
    ''' Deletes company, store 0, kind 7 rows for this staff across the same gdtmDateS–gdtmDateE
    ''' range that Subデーター取得表示 reads, so a save replaces exactly the span that was loaded.
    ''' </summary>
    Private Function FncYOSAN_Table_Delete() As Boolean

        Dim strSQL As String = ""

        FncYOSAN_Table_Delete = True


        With gobjYOSAN
            .mintKAISYA = gintIni会社
            .mintTENPO = 0
            .mintKUBN = 7
            .mlngCD = glngTANTO
            .mintDate_F = Format(gdtmDateS, "yyyyMMdd")
            .mintDate_T = Format(gdtmDateE, "yyyyMMdd")


            'SQL作成 SUB()
            .Sub予算削除_H1015DK_SQL(strSQL)

            '書き込みSQL実行 FUNCTION
            FncYOSAN_Table_Delete = .FncSQL_write_Exec_No(strSQL)

        End With

    End Function


End Class
