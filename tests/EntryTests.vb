' Month entry and the 月度 periods, calendar, staff entry, staff lookup, day figures.
Public Class EntryTests

    <Fact>
    Public Sub MonthEntry_RefusesBadMonth_ThenShowsThePeriodsDays()
        Run(Sub()
                Open()
                ' A thirteenth month is refused with the year-month message, and focus stays in
                ' the month box.
                Press("2026/13{ENTER}")
                Assert.Contains("入力は　年月　です。", Messages)
                Assert.Equal("txtYYYYMM", Focused())
                ' An emptied box is refused each time it is left. (With no window manager, a click
                ' gives the screen the keys back after the second message.)
                AnswerMsg()
                AnswerMsg()
                Press("{DEL}{ENTER}")
                Click(Ctl(Of TextBox)("txtYYYYMM"))
                Press("{ENTER}")
                ' There are three messages: one for the out-of-range month, which nobody answers
                ' and so is closed with Enter after two seconds, and one for each time the emptied
                ' box is left.
                Assert.Equal(3, Messages.Where(Function(m) m = "入力は　年月　です。").Count())
                Assert.Equal("txtYYYYMM", Focused())
                Click(Ctl(Of TextBox)("txtYYYYMM"))
                ' Digits without the slash are accepted as a year and month, and the caret moves
                ' on to the staff box.
                Press("202611{ENTER}")
                Assert.Equal("txtTanto", Focused())
                ' 締日 20: 2026/11 runs from 10/21 to 11/20, 31 days, so the 4th header shows.
                Assert.Equal("10/21日", Ctl(Of Label)("lblYYYYMM01").Text)
                Assert.Equal("11/20日", Ctl(Of Label)("lblYYYYMM31").Text)
                ' With 31 days in the period, the 31st day's box is shown as well as the header.
                Assert.True(Ctl(Of TextBox)("TxtKEK31").Visible)
                Assert.True(Ctl(Of Label)("lblHApp04").Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub MonthEntry_ClosingDayZero_RunsToMonthEnd()
        ' Setting the closing day to zero makes each period a calendar month, so the period's
        ' length depends on the month.
        Sql("UPDATE SYSTM SET SIME = 0 WHERE KAISYA = 1")
        Try
            Run(Sub()
                    Open()
                    Press("2026/02{ENTER}")
                    ' February 2026 is not a leap month, so the period is 02/01 to 02/28, and the
                    ' day-29 label and the fourth header stay hidden.
                    Assert.Equal("02/01日", Ctl(Of Label)("lblYYYYMM01").Text)
                    Assert.Equal("02/28日", Ctl(Of Label)("lblYYYYMM28").Text)
                    Assert.False(Ctl(Of Label)("lblYYYYMM29").Visible)
                    Assert.False(Ctl(Of Label)("lblHApp04").Visible)
                End Sub)
        Finally
            ' The closing day is put back to 20 even if an assertion fails, because the other
            ' tests expect periods from the 21st to the 20th.
            Sql("UPDATE SYSTM SET SIME = 20 WHERE KAISYA = 1")
        End Try
    End Sub

    <Fact>
    Public Sub MonthCalendar_HomeInMonthBox_PutsChosenMonth()
        Run(Sub()
                Open()
                ' An emptied month opens the calendar at today.
                Dim dtmShown As Date
                ' The answer must be queued before Home is pressed, since the calendar opens
                ' modally and Press waits until it closes; the act reads the shown date before
                ' Escape dismisses it.
                Answer(Of FrmMCalendar.mFrmMCalendar)(Sub(f) dtmShown = f.mclMCalender1.SelectionEnd, "{ESC}")
                Press("{DEL}{HOME}")
                Assert.Equal(Date.Today, dtmShown.Date)
                Assert.Equal("txtYYYYMM", Focused())
                ' The chosen date is 2027/03/10, and Enter takes its month.
                Answer(Of FrmMCalendar.mFrmMCalendar)(Sub(f) f.mclMCalender1.SetDate(New Date(2027, 3, 10)), "{ENTER}")
                Press("{HOME}")
                Assert.Equal("2027/03", Ctl(Of TextBox)("txtYYYYMM").Text)
                Assert.Equal("txtTanto", Focused())
                ' With closing day 20, the 2027/03 period starts on 02/21.
                Assert.Equal("02/21日", Ctl(Of Label)("lblYYYYMM01").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub StaffEntry_EmptyKeepsFocus_UnknownGoesBack_KnownLocksInNewMode()
        ' With staff 1's rows removed, staff 1 opens in new mode.
        Sql("DELETE FROM YOSAN WHERE CD = 1")
        Run(Sub()
                Open()
                Press("2026/11{ENTER}")
                Press("{DEL}{ENTER}")
                Assert.Equal("txtTanto", Focused())
                ' An unknown staff code clears the name and sends the caret back to the month box.
                Press("55{ENTER}")
                Assert.Equal("", Ctl(Of Label)("lblTantoNM").Text)
                Assert.Equal("txtYYYYMM", Focused())
                ' Enter keeps 2026/11, and staff 1 then locks both boxes.
                Press("{ENTER}1{ENTER}")
                Assert.Equal("山田 太郎", Ctl(Of Label)("lblTantoNM").Text)
                Assert.False(Ctl(Of TextBox)("txtYYYYMM").Enabled)
                Assert.False(Ctl(Of TextBox)("txtTanto").Enabled)
                Assert.Equal(gstr新規処理, Ctl(Of Label)("lbl処理区分").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub StaffEntry_ModeThatConflictsWithData_IsRefused()
        ' Staff 1 gets rows for the period and staff 2 has none, so each mode can clash with the
        ' data.
        SeedFigures(1, 20261021, 20261120, 3, 0)
        Sql("DELETE FROM YOSAN WHERE CD = 2")
        Run(Sub()
                Open()
                Press("{F7}")
                ' This is queued for the message that staff 2 raises in change mode, not for
                ' anything from F7.
                AnswerMsg()
                EnterMonthStaff("2026/11", "2")
                Assert.Contains("未登録です。", Messages)
                Assert.Equal("txtYYYYMM", Focused())
                Assert.True(Ctl(Of TextBox)("txtTanto").Enabled)
                Assert.Equal("", Ctl(Of TextBox)("txtTanto").Text)
                Press("{F6}")
                Click(Ctl(Of TextBox)("txtYYYYMM"))
                ' This is queued for the message that staff 1 raises in new mode, because staff 1
                ' already has rows.
                AnswerMsg()
                EnterMonthStaff("2026/11", "1")
                Assert.Contains("登録済みです。", Messages)
                Assert.True(Ctl(Of TextBox)("txtYYYYMM").Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub StaffLookup_HomeInStaffBox_FillsCodeAndName()
        Sql("DELETE FROM YOSAN WHERE CD = 2")
        Run(Sub()
                Open()
                Press("2026/11{ENTER}")
                ' Down then Enter picks the lookup's second row, which the assertions expect to be
                ' staff 2.
                AnswerKeys(Of frmMASTER_GET.mfrmMASTER_GET)("{DOWN}{ENTER}")
                Press("{HOME}")
                Assert.Equal("2", Ctl(Of TextBox)("txtTanto").Text)
                Assert.Equal("鈴木 花子", Ctl(Of Label)("lblTantoNM").Text)
                Assert.Equal("TxtAPP01", Focused())
                ' The chosen staff member is checked as a typed one is: locked, new mode, the month's rows.
                Assert.False(Ctl(Of TextBox)("txtTanto").Enabled)
                Assert.Equal(gstr新規処理, Ctl(Of Label)("lbl処理区分").Text)
                Assert.Equal("10/21日", Ctl(Of Label)("lblYYYYMM01").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DayFigures_OutOfRangeRefused_TotalsFollow()
        Sql("DELETE FROM YOSAN WHERE CD = 1")
        Run(Sub()
                Open()
                EnterMonthStaff("2026/11", "1")
                AnswerMsg()
                ' A negative figure is refused with the 1 to 999 range message.
                Press("-5{ENTER}")
                Assert.Contains("入力は 1-999 です。", Messages)
                Assert.Equal("TxtAPP01", Focused())
                ' Enter steps through the APP, SYU and KEK boxes and then to the next day's APP
                ' box. So 5 and 7 land in APP and the total row reads 5 + 7 = 12, with 2 and 1 in
                ' the other totals.
                Press("5{ENTER}2{ENTER}1{ENTER}7{ENTER}")
                Assert.Equal("12", Ctl(Of TextBox)("TxtAPP32").Text)
                Assert.Equal("2", Ctl(Of TextBox)("TxtSYU32").Text)
                Assert.Equal("1", Ctl(Of TextBox)("TxtKEK32").Text)
            End Sub)
    End Sub

End Class
