' Save new, change, delete, and a failed write rolled back.
Public Class SaveTests

    ''' <summary>
    ''' Reads one column of staff 1's row on one day, with company 1 and KUBN 7; Sql returns the
    ''' first column of the first row.
    ''' </summary>
    Private Shared Function Figure(strColumn As String, intYMD As Integer) As Object
        Return Sql("SELECT " & strColumn & " FROM YOSAN WHERE KAISYA = 1 AND KUBN = 7 AND CD = 1 AND YMD = " & intYMD)
    End Function

    ''' <summary>
    ''' Counts staff 1's rows in the 2026/11 period, which is 31 when every day is written.
    ''' </summary>
    Private Shared Function PeriodRows() As Long
        Return CLng(Sql("SELECT COUNT(*) FROM YOSAN WHERE KUBN = 7 AND CD = 1 AND YMD BETWEEN 20261021 AND 20261120"))
    End Function

    <Fact>
    Public Sub SaveNew_WritesEveryDayOfThePeriod()
        Sql("DELETE FROM YOSAN WHERE CD = 1")
        Run(Sub()
                Open()
                EnterMonthStaff("2026/11", "1")
                Press("5{ENTER}2{ENTER}1{ENTER}")
                Ui(Sub() Ctl(Of TextBox)("TxtYOSAN99").Focus())
                Press("12345{ENTER}")
                ' The budget is shown with a thousands separator once entered.
                Assert.Equal("12,345", Ctl(Of TextBox)("TxtYOSAN99").Text)
                ' This is queued for the confirmation that F12 raises.
                AnswerMsg()
                Press("{F12}")
                Assert.Contains("新規登録します。よろしいですか？", Messages)
                ' All 31 days are written, even those left untouched, so the last day holds 0.
                Assert.Equal(31L, PeriodRows())
                Assert.Equal(5D, Figure("URIAGE", 20261021))
                Assert.Equal(2D, Figure("SIIRE", 20261021))
                Assert.Equal(1D, Figure("ARARI", 20261021))
                Assert.Equal(12345D, Figure("ZAIKO", 20261021))
                Assert.Equal(0D, Figure("URIAGE", 20261120))
                Assert.Equal("対象年月: 2026/11 担当者: 1を新規登録しました。", PanelMessage())
                Assert.True(Ctl(Of TextBox)("txtYYYYMM").Enabled)
                ' After saving, the screen is reset to month entry.
                Assert.Equal("0", Ctl(Of TextBox)("txtTanto").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Change_LoadsFiguresAndBudget_ThenReplacesThem()
        ' Each day is seeded with 3, and 500 is put on the first day only.
        SeedFigures(1, 20261021, 20261120, 3, 500)
        Run(Sub()
                Open()
                EnterMonthStaff("2026/11", "1")
                Assert.Equal(gstr変更処理, Ctl(Of Label)("lbl処理区分").Text)
                Assert.Equal("3", Ctl(Of TextBox)("TxtAPP01").Text)
                Assert.Equal("500", Ctl(Of TextBox)("TxtYOSAN99").Text)
                ' The total row reads 31 days × 3 = 93.
                Assert.Equal("93", Ctl(Of TextBox)("TxtAPP32").Text)
                Assert.Equal("TxtAPP01", Focused())
                Press("9{ENTER}")
                AnswerMsg()
                Press("{F12}")
                Assert.Contains("変更登録します。よろしいですか？", Messages)
                Assert.Equal(9D, Figure("URIAGE", 20261021))
                Assert.Equal(3D, Figure("URIAGE", 20261022))
                Assert.Equal(500D, Figure("ZAIKO", 20261021))
                ' There are still 31 rows, so a change replaces the period's rows rather than
                ' adding to them.
                Assert.Equal(31L, PeriodRows())
                Assert.EndsWith(" を変更登録しました。", PanelMessage())
            End Sub)
    End Sub

    <Fact>
    Public Sub Delete_RemovesThePeriodsRows()
        SeedFigures(1, 20261021, 20261120, 3, 500)
        Run(Sub()
                Open()
                ' Delete mode is chosen before the month and staff are entered.
                Press("{F8}")
                EnterMonthStaff("2026/11", "1")
                Assert.Equal(gstr削除処理, Ctl(Of Label)("lbl処理区分").Text)
                AnswerMsg()
                Press("{F12}")
                Assert.Contains("削除します。よろしいですか？", Messages)
                Assert.Equal(0L, PeriodRows())
                Assert.EndsWith(" を削除しました。", PanelMessage())
            End Sub)
    End Sub

    <Fact>
    Public Sub FailedWrite_RollsBackTheDelete()
        SeedFigures(1, 20261021, 20261120, 3, 500)
        ' NOT VALID lets the seeded rows with 3 stand, while a new row holding 600 fails the
        ' check.
        Sql("ALTER TABLE YOSAN ADD CONSTRAINT TEST_URIAGE CHECK (URIAGE < 500) NOT VALID")
        Try
            Run(Sub()
                    Open()
                    EnterMonthStaff("2026/11", "1")
                    Press("600{ENTER}")
                    ' Two boxes are expected: the confirmation and the failure message.
                    AnswerMsg()
                    AnswerMsg()
                    Press("{F12}")
                    Assert.Contains("対象年月: 2026/11 担当者: 1 の登録(削除)に失敗しました。", Messages)
                    ' The old value and all 31 rows remain, so the delete made before the write
                    ' was undone with it.
                    Assert.Equal(3D, Figure("URIAGE", 20261021))
                    Assert.Equal(31L, PeriodRows())
                End Sub)
        Finally
            ' The constraint is dropped even on failure, so the later tests can write freely.
            Sql("ALTER TABLE YOSAN DROP CONSTRAINT TEST_URIAGE")
        End Try
    End Sub

End Class
