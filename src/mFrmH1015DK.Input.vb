' Runs a monthly entry form. On first show it fills the header panel CntHP and the function-key
' panel CntFP, sets the processing mode, and requires a registered staff code before focus reaches
' the month box. Function keys come in through CntFP's cntFkey_Down event, where they switch mode,
' clear the screen, run H1016DK.exe, open lookups or call the save routine. Field layout comes
' from an XML definition, written with defaults when it is absent, and split into mudt項目Data slots
' whose Tag, Home and Memo1 values steer help text, Home-key lookups and positions. Entering a
' month rebuilds up to 31 day rows and a matching gdtbMain table keyed by yyyyMMdd, while the
' shared flags mblnChk_Cancel and mblnERR_On govern the staff check.
Imports System.ComponentModel
Imports System.IO

Imports System.Xml.Serialization

Partial Public Class mFrmH1015DK
    Inherits System.Windows.Forms.Form

#Region "table情報"
    '
    '
    '
    '
    '
    '

#Region "エディット情報"

#End Region

#End Region

#Region "エディットコントロール"

    ''' <summary>
    ''' Both panels are initialised before their arrays are filled, and the staff check comes last,
    ''' after the screen is initialised. Header slot 0 takes item 1's Memo1, which is the title
    ''' record of the screen definition.
    ''' </summary>
    Private Sub Frm_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Call CntHP.mcntHP_Init()
        Call CntFP.mcntFP_Init()
        '
        With CntHP
            .mcntHP_NAME(0) = Trim(mudt項目Data(1).mstrMemo1)
            .mcntHP_NAME(1) = gstrPGMID
            .mcntHP_NAME(2) = gstrVER
            .mcntHP_NAME(3) = "店舗番号:"
            .mcntHP_NAME(4) = CStr(gintIni店舗)
            .mcntHP_NAME(5) = "端末番号:"
            .mcntHP_NAME(6) = CStr(gintIni端末)
            .mcntHP_NAME(7) = "担当者:"
            .mcntHP_NAME(8) = CStr(glngIni担当者)
            Call .mcntHP_Disp()
        End With
        '
        With CntFP
            ' Flag slot 0 is set True apart from the named keys. F中止, F検索 and F実行 start disabled
            ' and the other keys start enabled.
            .mcntFPintF_FUNC(0) = True
            .mcntFPintF_FUNC(F終了) = True
            .mcntFPstrL_NAME(F終了) = "F1"
            .mcntFPstrB_NAME(F終了) = "終了"
            .mcntFPcolBColor(F終了) = System.Drawing.Color.LightCoral
            .mcntFPcolFColor(F終了) = System.Drawing.Color.Black
            '
            .mcntFPintF_FUNC(F中止) = False
            .mcntFPstrL_NAME(F中止) = "F3"
            .mcntFPstrB_NAME(F中止) = "中止"
            .mcntFPcolBColor(F中止) = System.Drawing.Color.LightPink
            .mcntFPcolFColor(F中止) = System.Drawing.Color.Red
            '
            .mcntFPintF_FUNC(Fフリー) = True
            .mcntFPstrL_NAME(Fフリー) = "F5"
            .mcntFPstrB_NAME(Fフリー) = "フリー"
            .mcntFPcolBColor(Fフリー) = gcolBフリー
            .mcntFPcolFColor(Fフリー) = gcolFフリー
            '
            .mcntFPintF_FUNC(F新規) = True
            .mcntFPstrL_NAME(F新規) = "F6"
            .mcntFPstrB_NAME(F新規) = "新規"
            .mcntFPcolBColor(F新規) = gcolB新規
            .mcntFPcolFColor(F新規) = gcolF新規
            '
            .mcntFPintF_FUNC(F変更) = True
            .mcntFPstrL_NAME(F変更) = "F7"
            .mcntFPstrB_NAME(F変更) = "変更"
            .mcntFPcolBColor(F変更) = gcolB変更
            .mcntFPcolFColor(F変更) = gcolF変更
            '
            .mcntFPintF_FUNC(F削除) = True
            .mcntFPstrL_NAME(F削除) = "F8"
            .mcntFPstrB_NAME(F削除) = "削除"
            .mcntFPcolBColor(F削除) = gcolB削除
            .mcntFPcolFColor(F削除) = gcolF削除
            '
            .mcntFPintF_FUNC(F出力) = True
            .mcntFPstrL_NAME(F出力) = "F9"
            .mcntFPstrB_NAME(F出力) = "出力"
            .mcntFPcolBColor(F出力) = gcolB印字
            .mcntFPcolFColor(F出力) = gcolF印字
            '
            .mcntFPintF_FUNC(F検索) = False
            .mcntFPstrL_NAME(F検索) = "F11"
            .mcntFPstrB_NAME(F検索) = "検索"
            .mcntFPcolBColor(F検索) = System.Drawing.Color.LightGray
            .mcntFPcolFColor(F検索) = System.Drawing.Color.Black
            '
            .mcntFPintF_FUNC(F実行) = False
            .mcntFPstrL_NAME(F実行) = "F12"
            .mcntFPstrB_NAME(F実行) = "実行"
            .mcntFPcolBColor(F実行) = System.Drawing.Color.WhiteSmoke
            .mcntFPcolFColor(F実行) = System.Drawing.Color.DarkGreen
            '
            .mcntFPintF_FUNC(F担当) = True
            .mcntFPstrL_NAME(F担当) = "F1 "
            .mcntFPstrB_NAME(F担当) = "担当者"
            .mcntFPcolBColor(F担当) = System.Drawing.Color.LightGray
            .mcntFPcolFColor(F担当) = System.Drawing.Color.Black
            '
            .mcntFPintF_FUNC(F設定) = True
            .mcntFPstrL_NAME(F設定) = "F5 "
            .mcntFPstrB_NAME(F設定) = "設定"
            .mcntFPcolBColor(F設定) = System.Drawing.Color.LightGray
            .mcntFPcolFColor(F設定) = System.Drawing.Color.Black
        End With
        ' Fkey holds these flags so that subFkey_Function can assign them back after a staff
        ' lookup. Display mode 1 is the one shown while Shift is up.
        Fkey = CntFP.mcntFPintF_FUNC
        CntFP.cntsubFP_Disp(1)
        '
        mint処理区分 = フリー
        '
        Call sub処理区分画面設定()
        '
        Call sub画面初期化()
        '
        mblnChk_Cancel = False
        ' The first check uses the code already held in glngIni担当者, and a failed check opens the
        ' staff lookup from inside subTANTO_Get. The loop repeats until the header holds a code
        ' above zero, so focus does not reach the month box before a staff member is set.
        Call subTANTO_Get(False)
        CntHP.mcntHP_NAME(8) = CStr(glngIni担当者)
        Do Until CLng(CntHP.mcntHP_NAME(8)) > 0
            Call subTANTO_Get(False)
        Loop
        CntHP.mcntHP_Disp()
        txtYYYYMM.Enabled = True
        txtYYYYMM.Focus()
        txtYYYYMM.SelectAll()
    End Sub

    ''' <summary>
    ''' Assigns back the flags saved as Fkey in Frm_Shown and redraws the panel in mode 1. It is
    ''' called when a staff lookup closes.
    ''' </summary>
    Private Sub subFkey_Function()
        CntFP.mcntFPintF_FUNC = Fkey
        CntFP.cntsubFP_Disp(1)
    End Sub

    ''' <summary>
    ''' Shared handler. The control's Tag is the item number assigned from mintTag in sub画面項目セット処理,
    ''' so the month box (Tag 2 in the default definition) shows item 2's Memo1 in lblMemo1.
    ''' </summary>
    Private Sub subTextBox_GotFocus(sender As Object, e As System.EventArgs)
        Dim intTag As Integer
        intTag = CInt(CType(sender, NnsTextBox.NnsTextBox).Tag)
        lblMemo1.Text = mudt項目Data(intTag).mstrMemo1
    End Sub

    ''' <summary>
    ''' mconCONTROL is the control that sub処理区分画面設定 gives focus back to after a mode change.
    ''' </summary>
    Private Sub subTextBox_Leave(sender As Object, e As System.EventArgs)
        mconCONTROL = Me.ActiveControl
    End Sub

    ''' <summary>
    ''' F1 to F24 are numbered 1 to 24 by their offset from Keys.F1, so F5 gives 5, and the number
    ''' is handed to CntFP.cntFkey_Down_Chk. Pressing Shift switches the panel to display mode 2.
    ''' </summary>
    Private Sub Frm_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim intTag As Integer
        If e.KeyCode = Keys.ShiftKey Then
            CntFP.cntsubFP_Disp(2)
        ElseIf e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F24 Then
            CntFP.cntFkey_Down_Chk(e.KeyCode - Keys.F1 + 1)
            Exit Sub
        ElseIf e.KeyCode = Keys.Home Then
            ' A control whose Tag is unset converts to 0 and so uses item 0, the staff lookup. A
            ' Home code of 0 or below leaves focus where it is.
            intTag = CInt(ActiveControl.Tag)
            If mudt項目Data(intTag).mintHome > 0 Then
                Call subHome_Key_Down(intTag)
            Else
                ActiveControl.Focus()
                Exit Sub
            End If
        ElseIf e.KeyCode = Keys.PageUp Then
            ' PageUp jumps to the staff box, or to the control after it when the box is disabled.
            ' PageDown steps back one control.
            If txtTanto.Enabled = True Then
                txtTanto.Focus()
            Else
                Me.SelectNextControl(txtTanto, True, True, True, True)
            End If
            Exit Sub
        ElseIf e.KeyCode = Keys.PageDown Then
            Me.SelectNextControl(ActiveControl, False, True, True, True)
            Exit Sub
        ElseIf e.KeyCode = Keys.ShiftKey Then
            mintShiftKeyFlag = 1
        End If
    End Sub
    ''' <summary>
    ''' Releasing Shift returns the panel to display mode 1.
    ''' </summary>
    Private Sub Frm_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.ShiftKey Then
            CntFP.cntsubFP_Disp(1)
            mintShiftKeyFlag = 1
        End If
    End Sub

    ''' <summary>
    ''' e is the key number from CntFP. The mode keys only set mint処理区分 and repaint through
    ''' sub処理区分画面設定.
    ''' </summary>
    Private Sub CntFP_cntFkey_Down(e As Integer) Handles CntFP.cntFkey_Down
        Select Case e
            Case F終了
                Call subResetErr()
                Me.Close()
            Case F中止
                Call subResetErr()
                mblnChk_Cancel = True
                Call sub画面初期化()
                txtYYYYMM.Focus()
                txtYYYYMM.SelectAll()
            Case Fフリー
                mint処理区分 = フリー
                Call sub処理区分画面設定()
            Case F新規
                mint処理区分 = 新規
                Call sub処理区分画面設定()
            Case F変更
                mint処理区分 = 変更
                Call sub処理区分画面設定()
            Case F削除
                mint処理区分 = 削除
                Call sub処理区分画面設定()
            Case F出力
                ' Shell with Wait set to True blocks this form until H1016DK.exe exits. The screen
                ' is then cleared and focus returns to the month box.
                Shell("H1016DK.exe", AppWinStyle.NormalFocus, True)
                Call sub画面初期化()
                txtYYYYMM.Focus()
                txtYYYYMM.SelectAll()
            Case F検索
                ' Opens the lookup for item 2, the month field, whose Home code in the default
                ' definition is 900, so the calendar opens.
                Call subHome_Key_Down(2)
            Case F実行

                ' While the shared NnsTextBox error flag is set, focus moves on from the panel and
                ' sub実行処理 does not run.
                If NnsTextBox.NnsTextBox.NnsErrValueSh Then
                    SelectNextControl(CntFP, True, True, True, True)
                Else
                    Call sub実行処理()
                End If

            Case F担当
                ' Setting mblnChk_Cancel first makes subTANTO_Get skip its check until the lookup
                ' clears the flag. subHome_Key_Down(0) uses item 0, whose Home code of 14 is set
                ' by subXml_to_項目Data.
                mblnChk_Cancel = True
                Call subHome_Key_Down(0)
            Case F設定
                ' The settings dialog is modal, and the panel is redrawn in mode 1 once it closes.
                Dim frmCLD As New FrmH1015DK_設定
                Call frmCLD.ShowDialog()
                frmCLD.Dispose()
                frmCLD = Nothing
                CntFP.cntsubFP_Disp(1)
            Case Else
        End Select
        e = 0
    End Sub

    ''' <summary>
    ''' Clears the staff error flag, which subTANTO_Get sets again on each check.
    ''' </summary>
    Private Sub subResetErr()
        If mblnERR_On = True Then
            mblnERR_On = False
        End If
    End Sub
    ''' <summary>
    ''' Each mode pairs a form background colour, a label colour and a label text taken from global
    ''' settings. A value that matches no case leaves the screen unchanged, and focus then goes back
    ''' to mconCONTROL.
    ''' </summary>
    Private Sub sub処理区分画面設定()
        Select Case mint処理区分
            Case フリー
                BackColor = gcolBフリー
                lbl処理区分.ForeColor = gcolFフリー
                lbl処理区分.Text = gstrフリー処理
            Case 新規
                BackColor = gcolB新規
                lbl処理区分.ForeColor = gcolF新規
                lbl処理区分.Text = gstr新規処理
            Case 変更
                BackColor = gcolB変更
                lbl処理区分.ForeColor = gcolF変更
                lbl処理区分.Text = gstr変更処理
            Case 削除
                BackColor = gcolB削除
                lbl処理区分.ForeColor = gcolF削除
                lbl処理区分.Text = gstr削除処理
            Case 出力
                BackColor = gcolB印字
                lbl処理区分.ForeColor = gcolF印字
                lbl処理区分.Text = gstr印字処理
        End Select

        mconCONTROL.Focus()
    End Sub
#End Region

#Region "Listview"

    ''' <summary>
    ''' The Home code of item intTag decides the action: 900 opens the calendar, and any other value
    ''' opens gFrmMs_Get with that number as the master to search. For master 14 the chosen code
    ''' goes either to the header staff (tag 0, rechecked with a password) or to the staff box along
    ''' with the staff name.
    ''' </summary>
    Private Sub subHome_Key_Down(ByVal intTag As Integer)
        Dim intI As Integer
        Dim intYYYYMM As Integer

        intI = mudt項目Data(intTag).mintHome
        ' A Home code of 900 opens the calendar instead of a master lookup. The month text yyyy/MM
        ' loses its slash and becomes yyyyMM, and times 100 plus 1 gives yyyyMM01, the first day
        ' as yyyyMMdd. Text that is no month (empty, letters, 2026/13) opens it at today.
        If intI = 900 Then
            If Integer.TryParse(Replace(txtYYYYMM.Text, "/", ""), intYYYYMM) AndAlso IsDate(Format(intYYYYMM * 100 + 1, "0000/00/00")) Then
                Call subCalender_Syori(intTag, intYYYYMM * 100 + 1)
            Else
                Call subCalender_Syori(intTag, Format(Now, "yyyyMMdd"))
            End If

        Else

            ' Both range conditions are cleared before each use, and the master number and company
            ' are the only inputs set here.
            With gFrmMs_Get
                .mblnInCond1_Flag = False
                .mstrInCond1_Name = ""
                .mlngInCond1_From = 0
                .mlngInCond1_To = 0

                .mblnInCond2_Flag = False
                .mstrInCond2_Name = ""
                .mlngInCond2_From = 0
                .mlngInCond2_To = 0

                .mintInMaster = intI
                .mintInKaisya = gintIni会社
            End With
            '
            With gFrmMs_Get
                ' mblnChk_Cancel stays True while the modal dialog is open, so subTANTO_Get skips
                ' its check during that time.
                mblnChk_Cancel = True
                If gFrmMs_Get.mblnInCond1_Flag = True Then
                    gFrmMs_Get.Height = 500
                    If gFrmMs_Get.mblnInCond2_Flag = True Then
                        gFrmMs_Get.Height = 525
                    End If
                End If
                .ShowDialog()
                mblnChk_Cancel = False

                ' mblnOutFlag marks that a record was chosen, and only results from master 14 are
                ' applied.
                If .mblnOutFlag Then
                    Select Case gFrmMs_Get.mintInMaster
                        Case 14
                            If intTag = 0 Then
                                CntHP.mcntHP_NAME(8) = .mlngOutCD.ToString
                                ' subTANTO_Get(True) rechecks the chosen code and asks for a
                                ' password when the staff record has one. Focus then moves on and
                                ' the function keys are restored.
                                Call subTANTO_Get(True)
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                                Call subFkey_Function()
                            Else
                                txtTanto.Text = Format(.mlngOutCD, "0")
                                lblTantoNM.Text = .mstrOutNM
                                TxtAPP01.Focus()
                                TxtAPP01.SelectAll()
                            End If
                    End Select
                Else
                    ' Closing the staff lookup without choosing a record still restores the
                    ' function keys.
                    If intI = 14 Then
                        Call subFkey_Function()
                    End If
                End If
            End With
        End If
    End Sub
#End Region 'Listview

#Region "担当者データ処理"
    ''' <summary>
    ''' mblnERR_On is set on entry and cleared only by subTANTO_OK, so it stays True after any
    ''' failure. blnCheck False accepts a registered code without a password, while True compares
    ''' gobjTanto.mintPassWord, unless it is 0, with the value gobjPassWord holds after its dialog.
    ''' When mblnChk_Cancel is True only the header is redrawn, and the flag is cleared at the end
    ''' either way.
    ''' </summary>
    Private Sub subTANTO_Get(ByVal blnCheck As Boolean)
        Dim blnRtn As Boolean
        Dim lngTanto As Long

        mblnERR_On = True
        If mblnChk_Cancel = False Then
            lngTanto = CLng(CntHP.mcntHP_NAME(8))
            '
            With gobjTanto
                .mintKAISYA = gintIni会社
                .mlngCD = lngTanto
                blnRtn = .fncTANTO_Check()
            End With
            If blnRtn Then
                If blnCheck = False Then
                    Call subTANTO_OK(lngTanto)
                Else
                    If gobjTanto.mintPassWord = 0 Then
                        Call subTANTO_OK(lngTanto)
                    Else
                        gobjPassWord.ShowDialog()
                        If gobjTanto.mintPassWord = gobjPassWord.mintPassWord Then
                            Call subTANTO_OK(lngTanto)
                        Else
                            Call MsgBox("パスワードが違います。担当者入力できません")
                            mblnERR_On = True
                            ' A wrong password, like an unknown code, reopens the staff lookup. A
                            ' choice made there calls back here with blnCheck True, so the cycle
                            ' repeats until a valid code is chosen or the lookup is closed.
                            Call subHome_Key_Down(0)
                        End If
                    End If
                End If
            Else
                CntHP.mcntHP_NAME(9) = "担当者未登録"
                mblnERR_On = True
                Call subHome_Key_Down(0)
            End If
        End If
        CntHP.mcntHP_Disp()

        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Stores the accepted code and name in the header and the code and level in globals. When the
    ''' staff box is disabled, focus moves to the control after it.
    ''' </summary>
    Private Sub subTANTO_OK(ByVal lngTanto As Long)
        CntHP.mcntHP_NAME(8) = CStr(lngTanto)
        CntHP.mcntHP_NAME(9) = gobjTanto.mstrTANTO_Name
        glngIni担当者 = lngTanto
        gintIni担当Level = gobjTanto.mintLevel
        mblnERR_On = False

        If txtTanto.Enabled = True Then
        Else
            Me.SelectNextControl(txtTanto, True, True, True, True)
        End If
    End Sub

#End Region

    ''' <summary>
    ''' mblnChk_Cancel follows e directly, so subTANTO_Get skips its check while e is True.
    ''' </summary>
    Private Sub CntFP_cntFkey_Mouse(e As Boolean, intI As Integer) Handles CntFP.cntFkey_Mouse
        If e = False Then
            mblnChk_Cancel = False
        Else
            mblnChk_Cancel = True
        End If
    End Sub
#Region "Xml読み込み処理"

    ''' <summary>
    ''' On system type 1 the definition is looked for in the system folder first and then in the
    ''' application folder, and other types use only the application folder. A missing file is
    ''' created from defaults and then used, and an unreadable one ends the program. A file that is
    ''' read or created then positions the controls.
    ''' </summary>
    Private Sub subXml_画面定義_Read()
        Dim sr As System.IO.StreamReader
        With gobjCommDB
            If .gintSYS_TYPE = 1 Then
                mstrXml画面定義_File = .mstrSYSTEM_DIR & mstr画面定義_File
                If System.IO.File.Exists(mstrXml画面定義_File) = False Then
                    mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File
                End If
            Else
                mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File
            End If
        End With
        If System.IO.File.Exists(mstrXml画面定義_File) Then
            ' The file is read as Shift_JIS, the same encoding subXML_NoFile writes.
            sr = New System.IO.StreamReader(mstrXml画面定義_File, Shift_JIS)
            Try
                mXml画面定義 = CType(serializer.Deserialize(sr), XmlData)
                sr.Close()
                Call subXml_to_項目Data()
            Catch ex As Exception
                Call MsgBox("Xmlファイルは読めません")
                sr.Close()
                ' The screen cannot be laid out without its definition, so the program ends.
                End
            End Try
        Else
            Call subXML_NoFile()
            Call subXml_to_項目Data()
        End If
        Call sub画面項目セット処理()
    End Sub

    ''' <summary>
    ''' Each default string is one comma-separated record in the column order of Xml名称, which
    ''' sub各項目定義変換処理 maps to name, level, tag, line, pos1 to pos4, tab index, tab stop, Home code,
    ''' set value, Memo1 and Memo2. The month record therefore has tag 2, top 102, label at 112, box
    ''' at 264 and Home 900, and the staff record has tag 3, top 130 and Home 14. The file is
    ''' written to mstrXml画面定義_File so that later starts read it.
    ''' </summary>
    Private Sub subXML_NoFile()
        With mXml画面定義
            .Xml名称 = " Name          ,leve,Tag,line,pos1,pos2,pos3,pos4,inde,tabs,Home,   Set,Memo1,                                                                  ,Meno2,"
            .Xmlタイトル = "           ,0000,000,0000,000 ,0000,0000,0000,0000,0000,0000,000000,アプローチ登録                                                          ,     ,"
            .Xml年月 = "     対象年月*:,0000,002,0102,0112,0264,0000,0000,0001,0001,0900,000000,対象年月を設定してください                                              ,     ,"
            .Xml担当者 = "     担当者*:,0000,003,0130,0112,0264,0360,0000,0002,0001,0014,000000,担当者設定してください                                                  ,     ,"
        End With
        Dim objSW As New System.IO.StreamWriter(mstrXml画面定義_File, False, Shift_JIS)
        serializer.Serialize(objSW, mXml画面定義)
        objSW.Close()
    End Sub


    ''' <summary>
    ''' Slots 1 to 3 come from the title, month and staff records. Slot 0 gets no record, only the
    ''' Home code 14 that the header staff lookup uses.
    ''' </summary>
    Private Sub subXml_to_項目Data()
        Dim strData() As String = Nothing

        mudt項目Data(0).mintHome = 14
        strData = Split(mXml画面定義.Xmlタイトル, ",")
        Call sub各項目定義変換処理(strData, 1)
        strData = Split(mXml画面定義.Xml年月, ",")
        Call sub各項目定義変換処理(strData, 2)
        strData = Split(mXml画面定義.Xml担当者, ",")
        Call sub各項目定義変換処理(strData, 3)
    End Sub

    ''' <summary>
    ''' The record needs at least 14 fields, and fields 1 to 10 must convert to integers, or an
    ''' exception is raised. The name and memos are trimmed and field 11 is kept as is. In the
    ''' default month record, field 10 '0900' gives Home 900 and field 13, all spaces, gives an
    ''' empty Memo2.
    ''' </summary>
    Private Sub sub各項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)
        With mudt項目Data(intI)
            .mstrName = Trim(strData(0))
            .mintLevel = CInt(strData(1))
            .mintTag = CInt(strData(2))
            .mintLine = CInt(strData(3))
            .mintPos1 = CInt(strData(4))
            .mintPos2 = CInt(strData(5))
            .mintPos3 = CInt(strData(6))
            .mintPos4 = CInt(strData(7))
            .mintIndex = CInt(strData(8))
            .mintTabStop = CInt(strData(9))
            .mintHome = CInt(strData(10))
            .mstrNewSet = strData(11)
            .mstrMemo1 = Trim(strData(12))
            .mstrMemo2 = Trim(strData(13))
        End With
    End Sub

#End Region

#Region "設定処理"
    ''' <summary>
    ''' Slot 2 places the month label at Pos1 and the month box at Pos2 on the row at mintLine, and
    ''' slot 3 does the same for staff, with the staff name label at Pos3. TabStop is False only
    ''' when the field is 0.
    ''' </summary>
    Private Sub sub画面項目セット処理()
        With lblYYYYMM
            .Text = Trim(mudt項目Data(2).mstrName)
            .Top = mudt項目Data(2).mintLine
            .Left = mudt項目Data(2).mintPos1
        End With
        With txtYYYYMM
            .Top = mudt項目Data(2).mintLine
            .Left = mudt項目Data(2).mintPos2
            .TabIndex = mudt項目Data(2).mintIndex
            .Tag = mudt項目Data(2).mintTag
            .TabStop = CBool(mudt項目Data(2).mintTabStop)
        End With
        With lblTanto
            .Text = Trim(mudt項目Data(3).mstrName)
            .Top = mudt項目Data(3).mintLine
            .Left = mudt項目Data(3).mintPos1
        End With
        With txtTanto
            .Top = mudt項目Data(3).mintLine
            .Left = mudt項目Data(3).mintPos2
            .TabIndex = mudt項目Data(3).mintIndex
            .Tag = mudt項目Data(3).mintTag
            .TabStop = CBool(mudt項目Data(3).mintTabStop)
        End With
        With lblTantoNM
            .Top = mudt項目Data(3).mintLine
            .Left = mudt項目Data(3).mintPos3
        End With
    End Sub
#End Region

#Region "各データ処理"
    ''' <summary>
    ''' DATE is the primary key, so each day can appear only once, and adding a second row with the
    ''' same date raises a constraint error. The other columns default to 0, which is what rows
    ''' added by subgdtbMain_Set hold apart from DATE.
    ''' </summary>
    Private Sub subgdtbMain_Table_set()
        Dim Columns(0) As DataColumn

        Call gdtbMain.Clear()
        Columns(0) = gdtbMain.Columns.Add("DATE", GetType(System.Int32))
        gdtbMain.Columns("DATE").DefaultValue = 0
        gdtbMain.PrimaryKey = Columns

        gdtbMain.Columns.Add("APPRO", GetType(System.Int32))
        gdtbMain.Columns("APPRO").DefaultValue = 0
        gdtbMain.Columns.Add("SYUKIN", GetType(System.Int32))
        gdtbMain.Columns("SYUKIN").DefaultValue = 0
        gdtbMain.Columns.Add("KEKKIN", GetType(System.Int32))
        gdtbMain.Columns("KEKKIN").DefaultValue = 0
        gdtbMain.Columns.Add("YOSAN", GetType(System.Int32))
        gdtbMain.Columns("YOSAN").DefaultValue = 0

        gdtbMain.Columns.Add("FLAG", GetType(System.Int32))
        gdtbMain.Columns("FLAG").DefaultValue = 0

    End Sub

    Private Sub subTextBox_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        CType(sender, TextBox).SelectAll()
    End Sub
#End Region

    Private Sub txtYYYYMM_GotFocus(sender As Object, e As System.EventArgs) Handles txtYYYYMM.GotFocus
        lblMemo1.Text = mudt項目Data(2).mstrMemo1
    End Sub

    ''' <summary>
    ''' Runs after the month box passes validation: the month is applied and the help text is
    ''' cleared.
    ''' </summary>
    Private Sub txtYYYYMM_Validated(sender As Object, e As System.EventArgs) Handles txtYYYYMM.Validated
        Call txtYYYYMM_set()
        lblMemo1.Text = ""
    End Sub

    ''' <summary>
    ''' The month text becomes the first day: '2024/03' becomes 202403, and times 100 plus 1 gives
    ''' 20240301. gobj日付管理 receives it as both start and end, together with mint週開始, mint期首 and
    ''' mint締日 from globals, and its first and last month dates become gdtmDateS and gdtmDateE.
    ''' </summary>
    Private Sub txtYYYYMM_set()
        Dim dtmDATE As Date
        Dim intDate As Integer
        Dim intI As Integer
        ' The month text must be yyyy/MM or yyyyMM digits. Empty or non-numeric text gets back the
        ' month whose days are shown.
        If Not IsNumeric(Replace(txtYYYYMM.Text, "/", "")) Then
            txtYYYYMM.Text = Format(gobj日付管理.mintStart年月度, "0000/00")
            Exit Sub
        End If
        intDate = CInt(Replace(txtYYYYMM.Text, "/", "")) * 100 + 1
        '
        With gobj日付管理
            .mint週開始 = gintIni週開始曜日
            .mint期首 = gint期首
            .mint締日 = gint締日
            .mintStartDate = intDate
            .mintEndDate = intDate
            .Fnc日付範囲取得()
            .Fnc年月範囲取得()
            gdtmDateS = CDate(Format(.mintStart月日付, "0000/00/00"))
            gdtmDateE = CDate(Format(.mintEnd月日付, "0000/00/00"))
        End With
        '
        For intI = 1 To 31
            cntlblYYYYMM(intI).Visible = False
            cntTxtAPP(intI).Visible = False
            cntTxtSYU(intI).Visible = False
            cntTxtKEK(intI).Visible = False
            '
            cntlblYYYYMM(intI).Text = ""
            cntTxtAPP(intI).Text = ""
            cntTxtSYU(intI).Text = ""
            cntTxtKEK(intI).Text = ""
        Next
        lblHApp04.Visible = False
        lblHSYU04.Visible = False
        lblHKEK04.Visible = False
        gdtbMain.Clear()
        '
        For intI = 1 To 31
            dtmDATE = gdtmDateS.AddDays(intI - 1)
            If dtmDATE > gdtmDateE Then Exit For
            cntlblYYYYMM(intI).Visible = True
            cntTxtAPP(intI).Visible = True
            cntTxtSYU(intI).Visible = True
            cntTxtKEK(intI).Visible = True
            '
            cntlblYYYYMM(intI).Text = Format(dtmDATE, "MM/dd") & "日"
            If intI = 31 Then
                lblHApp04.Visible = True
                lblHSYU04.Visible = True
                lblHKEK04.Visible = True
            End If
            Call subgdtbMain_Set(dtmDATE)
        Next
    End Sub

    ''' <summary>
    ''' The date is stored as the integer yyyyMMdd, so 5 March 2024 gives 20240305.
    ''' </summary>
    Private Sub subgdtbMain_Set(ByVal dtmDate As Date)
        Dim newRow As DataRow
        Dim intDate As Integer

        intDate = CInt(Format(dtmDate, "yyyyMMdd"))
        With gdtbMain
            newRow = .NewRow
            newRow("DATE") = intDate
            .Rows.Add(newRow)
        End With
    End Sub


    ''' <summary>
    ''' Entering the staff box shows its help text, clears the shown name until a code is chosen,
    ''' and enables the month box.
    ''' </summary>
    Private Sub txtTanto_GotFocus(sender As Object, e As System.EventArgs) Handles txtTanto.GotFocus
        lblMemo1.Text = mudt項目Data(3).mstrMemo1
        lblTantoNM.Text = ""
        txtYYYYMM.Enabled = True
    End Sub

End Class
