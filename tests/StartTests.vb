' Start, startup staff check, exit.
Public Class StartTests

    ' The 月度 that today falls in, with company 1's closing day 20.
    Public Shared Function TodayMonth() As String
        Dim dtmToday = Date.Today
        ' A day after the 20th belongs to the next month's period. For example, 2026/11/25 gives
        ' 2026/12, 2026/11/20 gives 2026/11, and 2026/12/21 rolls over to 2027/01.
        If dtmToday.Day > 20 Then dtmToday = dtmToday.AddMonths(1)
        Return dtmToday.ToString("yyyy/MM")
    End Function

    <Fact>
    Public Sub Start_FillsHeaderAndTodaysMonth()
        Run(Sub()
                Open()
                ' Header texts are joined with "|", so each caption sits next to its value.
                Dim strHeader = HeaderText()
                Assert.Contains("アプローチ登録", strHeader)
                Assert.Contains("H1015DK|Ver ", strHeader)
                Assert.Contains("店舗番号:|1", strHeader)
                Assert.Contains("端末番号:|1", strHeader)
                Assert.Contains("担当者:|1|山田 太郎", strHeader)
                Assert.Equal(TodayMonth(), Ctl(Of TextBox)("txtYYYYMM").Text)
                Assert.Equal("txtYYYYMM", Focused())
                Assert.True(Ctl(Of Label)("lblYYYYMM01").Visible)
                Assert.Empty(Messages)
            End Sub)
    End Sub

    ' The program itself, started with a settings file whose server is not there.
    <Fact>
    Public Sub Start_WithNoDatabase_ShowsMessageAndEnds()
        ' The whole test output folder is copied, because the program reads the INI folder beside
        ' its own exe.
        Dim strDir = IO.Path.Combine(IO.Path.GetTempPath(), "h1015dk-nodb")
        If IO.Directory.Exists(strDir) Then IO.Directory.Delete(strDir, True)
        IO.Directory.CreateDirectory(IO.Path.Combine(strDir, "INI"))
        For Each strFile In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory)
            IO.File.Copy(strFile, IO.Path.Combine(strDir, IO.Path.GetFileName(strFile)))
        Next
        Dim strSettings = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "INI", "初期設定.xml"))
        ' Port 1 makes the connection to the server fail.
        IO.File.WriteAllText(IO.Path.Combine(strDir, "INI", "初期設定.xml"), Text.RegularExpressions.Regex.Replace(strSettings, "Port=\d+", "Port=1"))
        Using prcApp = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("mono", "H1015DK.exe") With {.WorkingDirectory = strDir, .UseShellExecute = False})
            Threading.Thread.Sleep(6000)
            ' After six seconds the program is still running, because it waits on its message box.
            Assert.False(prcApp.HasExited)
            ' The message box is the only window: focus it and press Enter.
            Diagnostics.Process.Start("sh", "-c ""for w in $(xdotool search --onlyvisible --name '.*'); do xdotool windowfocus $w; done; xdotool key Return""").WaitForExit()
            Dim blnEnded = prcApp.WaitForExit(20000)
            ' The program is killed if it has not ended, so no stray process outlives the test.
            If Not blnEnded Then prcApp.Kill()
            Assert.True(blnEnded)
        End Using
    End Sub

    <Fact>
    Public Sub StartupStaffCheck_UnknownStaff_OpensLookupUntilChosen()
        Run(Sub()
                ' This is queued before Open because the lookup opens during startup; Enter takes
                ' the first row, staff 1.
                AnswerKeys(Of frmMASTER_GET.mfrmMASTER_GET)("{ENTER}")
                Open("00099")
                ' The lookup is not a message box, so it is recorded by its type name.
                Assert.Contains("mfrmMASTER_GET", Messages)
                Assert.Contains("担当者:|1|山田 太郎", HeaderText())
                Assert.Equal(1, glngIni担当者)
            End Sub)
    End Sub

    <Fact>
    Public Sub Exit_WritesSettingsBackAndClosesConnection()
        Run(Sub()
                Open("1")
                ' The connection is kept before F1 disposes the form.
                Dim cnnMate = gobjCommDB.mcnnMate
                Press("{F1}")
                Assert.True(Form.IsDisposed)
                Assert.Equal(Data.ConnectionState.Closed, cnnMate.State)
                Dim strSettings = IO.File.ReadAllText(SettingsFile)
                ' The staff was given as "1" but is written back padded to five digits.
                Assert.Contains("<Xml担当者>00001</Xml担当者>", strSettings)
                Assert.Contains("<Xml担当Level>1</Xml担当Level>", strSettings)
            End Sub)
    End Sub

End Class
