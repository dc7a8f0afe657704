' Mode keys, cancel, output, change staff, settings screen, mouse and keys.
Public Class KeyTests

    <Fact>
    Public Sub ModeKeys_ChangeColourAndLabel()
        Run(Sub()
                Open()
                ' Each entry holds a key, the mode label it shows and the form's back colour; F5
                ' comes last, so the screen ends in free mode.
                For Each objMode In {({"{F6}", gstr新規処理, gcolB新規}), ({"{F7}", gstr変更処理, gcolB変更}), ({"{F8}", gstr削除処理, gcolB削除}), ({"{F5}", gstrフリー処理, gcolBフリー})}
                    Press(CStr(objMode(0)))
                    Assert.Equal(CStr(objMode(1)), Ctl(Of Label)("lbl処理区分").Text)
                    Assert.Equal(CType(objMode(2), Color), Form.BackColor)
                Next
                ' A mode key puts the caret back in the box the user is in.
                EnterMonthStaff("2026/11", "1")
                ' F3 first returns the screen to the month box, so F7 is pressed with the caret
                ' there.
                Press("{F3}")
                Press("{F7}")
                Assert.Equal("txtYYYYMM", Focused())
            End Sub)
    End Sub

    <Fact>
    Public Sub Cancel_ResetsScreenAndGoesToMonth()
        Sql("DELETE FROM YOSAN WHERE CD = 1")
        Run(Sub()
                Open()
                EnterMonthStaff("2026/11", "1")
                Press("{F3}")
                Assert.Equal("txtYYYYMM", Focused())
                Assert.True(Ctl(Of TextBox)("txtTanto").Enabled)
                ' Cancel leaves "0" in the staff box and puts today's period back in the month
                ' box.
                Assert.Equal("0", Ctl(Of TextBox)("txtTanto").Text)
                Assert.Equal("", Ctl(Of Label)("lblTantoNM").Text)
                Assert.Equal(StartTests.TodayMonth(), Ctl(Of TextBox)("txtYYYYMM").Text)
                ' A staff code typed and not entered is dropped without a message.
                Press("{ENTER}5{F3}")
                Assert.DoesNotContain("入力は 1-99999 です。", Messages)
                Assert.Equal("txtYYYYMM", Focused())
            End Sub)
    End Sub

    <Fact>
    Public Sub Output_RunsReportProgramThenResets()
        Run(Sub()
                Open()
                ' The month is set directly, without Enter, so output starts from an unchecked
                ' month box.
                Ui(Sub() Ctl(Of TextBox)("txtYYYYMM").Text = "2026/11")
                Press("{F9}")
                ' After output the month box holds today's period again.
                Assert.Equal(StartTests.TodayMonth(), Ctl(Of TextBox)("txtYYYYMM").Text)
                Assert.Equal("txtYYYYMM", Focused())
            End Sub)
    End Sub

    <Fact>
    Public Sub ChangeStaff_WrongPasswordRefused_RightOneChangesStaff()
        Run(Sub()
                Open()
                ' The lookup, password and message answers are used in queue order. In the first
                ' round, row two is picked and the wrong password 1111 is refused; in the second
                ' round, row two is picked again with 1234.
                AnswerKeys(Of frmMASTER_GET.mfrmMASTER_GET)("{DOWN}{ENTER}")
                AnswerKeys(Of cls共通.mFrmPassWord)("1111{ENTER}")
                AnswerMsg()
                AnswerKeys(Of frmMASTER_GET.mfrmMASTER_GET)("{DOWN}{ENTER}")
                AnswerKeys(Of cls共通.mFrmPassWord)("1234{ENTER}")
                Press("+{F1}")
                Assert.Contains("パスワードが違います。担当者入力できません", Messages)
                Assert.Contains("担当者:|2|鈴木 花子", HeaderText())
                ' The shared start-up staff and level both follow the new choice, here 2 and 2.
                Assert.Equal(2, glngIni担当者)
                Assert.Equal(2, gintIni担当Level)
            End Sub)
    End Sub

    <Fact>
    Public Sub SettingsScreen_WrongPasswordCloses_RightOneStaysUntilF1()
        Run(Sub()
                Open()
                AnswerKeys(Of cls共通.mFrmPassWord)("1111{ENTER}")
                AnswerMsg()
                Press("+{F5}")
                Assert.Contains("パスワードが違います。処理を終了します。", Messages)
                ' After the wrong password, no settings window is left visible.
                Assert.False(Ui(Function() Application.OpenForms.OfType(Of FrmH1015DK_設定).Any(Function(f) f.Visible)))
                Dim blnOpen As Boolean
                AnswerKeys(Of cls共通.mFrmPassWord)("9999{ENTER}")
                ' The act records that the settings window showed, and F1 then closes it.
                Answer(Of FrmH1015DK_設定)(Sub(f) blnOpen = f.Visible, "{F1}")
                Press("+{F5}")
                Assert.True(blnOpen)
                Assert.False(Ui(Function() Application.OpenForms.OfType(Of FrmH1015DK_設定).Any(Function(f) f.Visible)))
                ' Over both tries, only the first password was wrong.
                Assert.Single(Messages, Function(m) m.StartsWith("パスワードが違います"))
            End Sub)
    End Sub

    <Fact>
    Public Sub FkeyButtonClick_DoesWhatTheKeyDoes_AndKeepsFocus()
        Run(Sub()
                Open()
                ' The key-panel button whose Tag is 6 stands for F6.
                Click(Ui(Function() Form.CntFP.Controls.OfType(Of Button)().First(Function(b) CInt(b.Tag) = 6)))
                Assert.Equal(gstr新規処理, Ctl(Of Label)("lbl処理区分").Text)
                Assert.Equal("txtYYYYMM", Focused())
                ' A click into the filled month box selects its text, so typing replaces it.
                Press("{ENTER}")
                Click(Ctl(Of TextBox)("txtYYYYMM"))
                ' Seven is the length of a "yyyy/MM" month, so the whole text is selected.
                Assert.Equal(7, Ui(Function() Ctl(Of TextBox)("txtYYYYMM").SelectionLength))
            End Sub)
    End Sub

End Class
