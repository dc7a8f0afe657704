' Runs a settings screen that checks a password before it can be used. When the form is first
' shown, the header and function-key panels are reset and labelled, and three key slots are set up
' with captions and colours. The enabled flags are copied into Fkey, the keys are drawn, and then
' the password prompt runs. Pressing F1–F12 is passed to the key panel as a key number from 1 to
' 12. The panel's cntFkey_Down event comes back to CntFP_cntFkey_Down, where only slot F終了 does
' anything: it closes the form.
Imports cntHaedPanel
Public Class FrmH1015DK_設定

    '
    'この呼び出しは Windows フォーム デザイナで必要です。
    '
    Public Sub New()
        MyBase.New()

        'フォームは InitializeComponent() 呼び出しの下に初期化処理を追加する必要があります。
        InitializeComponent()


    End Sub

    ''' <summary>
    ''' Holds indexes 0 to 24. The Shown loop fills only slots 1 to 24, so each slot number matches
    ''' its function-key number.
    ''' </summary>
    Dim Fkey(24) As Boolean

    ''' <summary>
    ''' These slot numbers index the panel's arrays, and each equals its key's number: F1 is 1, F3
    ''' is 3 and F12 is 12.
    ''' </summary>
    Private Const F終了 = 1
    Private Const F中止 = 3
    Private Const F実行 = 12

    Private Sub Frm_設定_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        CntHP.mcntHP_Init()
        CntFP.mcntFP_Init()

        '**********************************
        '**　　メニュー項目　　　　　　　**
        '**********************************
        CntHP.mcntHP_NAME(0) = "アプローチ登録"
        '***********************************
        '**　　ファンクションキー　　　　　**
        '***********************************
        CntHP.mcntHP_Disp()

        '********************************************************************************
        '*　ファンクションキー
        '********************************************************************************
        CntFP.mcntFPintF_FUNC(0) = True
        CntFP.mcntFPintF_FUNC(F終了) = True
        CntFP.mcntFPstrL_NAME(F終了) = "F1"
        CntFP.mcntFPstrB_NAME(F終了) = "終了"
        CntFP.mcntFPcolBColor(F終了) = Color.LightCoral
        CntFP.mcntFPcolFColor(F終了) = Color.Black

        CntFP.mcntFPintF_FUNC(F中止) = True
        CntFP.mcntFPstrL_NAME(F中止) = "F3"
        CntFP.mcntFPstrB_NAME(F中止) = "中止"
        CntFP.mcntFPcolBColor(F中止) = Color.LightPink
        CntFP.mcntFPcolFColor(F中止) = Color.Red

        CntFP.mcntFPintF_FUNC(F実行) = True
        CntFP.mcntFPstrL_NAME(F実行) = "F12"
        CntFP.mcntFPstrB_NAME(F実行) = "実行"
        CntFP.mcntFPcolBColor(F実行) = Color.WhiteSmoke
        CntFP.mcntFPcolFColor(F実行) = Color.DarkGreen

        Dim i As Integer
        ' Takes a snapshot of which of the 24 panel slots are enabled once the three keys above
        ' are configured.
        For i = 1 To 24
            Fkey(i) = CntFP.mcntFPintF_FUNC(i)
        Next i

        CntFP.cntsubFP_Disp(1)

        ' The password check runs last, so the panel and keys are already drawn when the dialog
        ' opens over the form.
        sub処理開始()

    End Sub

    Private Sub Frm_設定_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        ' The check relies on F1 to F12 being consecutive values in the Keys enumeration. For
        ' example, F3 gives Keys.F3 − Keys.F1 + 1 = 3, which is F中止. Keys F13 to F24 are ignored.
        If e.KeyCode >= System.Windows.Forms.Keys.F1 And e.KeyCode <= System.Windows.Forms.Keys.F12 Then
            CntFP.cntFkey_Down_Chk(e.KeyCode - System.Windows.Forms.Keys.F1 + 1)
        End If

    End Sub

    Private Sub Frm_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
    End Sub

    Private Sub CntFP_cntFkey_Down(e As Integer) Handles CntFP.cntFkey_Down

        Select Case e
            Case F終了
                Call Me.Close()
            Case F中止
            Case F実行
        End Select
    End Sub

    Private Sub sub処理開始()

        ' ShowDialog blocks until the shared password form closes. Its mintPassWord is read
        ' afterwards, so the entry survives from one use of that shared instance to the next.
        gobjPassWord.ShowDialog()

        ' Any value other than the shared super password closes the form right after the message.
        If gobjPassWord.mintPassWord <> gintIniSuperPassWord Then
            MsgBox("パスワードが違います。処理を終了します。")
            Call Me.Close()
            Exit Sub
        End If

    End Sub

End Class
