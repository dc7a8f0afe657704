' Test helper: runs the real screen on one UI thread under Xvfb, types into it with xdotool and
' answers its modal dialogs (message boxes, password, lookup, calendar) in the order queued.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Screen

    Public Form As mFrmH1015DK
    Public ReadOnly Messages As New List(Of String)

    Private mctlInvoke As Control
    Private ReadOnly mevtReady As New Threading.ManualResetEventSlim
    Private ReadOnly mqueAnswer As New System.Collections.Concurrent.ConcurrentQueue(Of Reply)
    Private ReadOnly mlstAnswered As New HashSet(Of Form)
    Private ReadOnly mdicSeen As New Dictionary(Of Form, Date)
    Private ReadOnly mlstErrors As New List(Of Exception)
    Private mthrUI As Threading.Thread
    Private mstrSettings As String
    Private mintAnswering As Integer

    Public ReadOnly Property SettingsFile As String
        Get
            Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "INI", "初期設定.xml")
        End Get
    End Property

    ' Runs a test body, then closes the screen and puts the shipped settings back.
    Public Sub Run(body As Action)
        If mthrUI Is Nothing Then
            mthrUI = New Threading.Thread(AddressOf subUILoop) With {.IsBackground = True}
            mthrUI.SetApartmentState(Threading.ApartmentState.STA)
            mthrUI.Start()
            mevtReady.Wait()
        End If
        Ui(Sub()
               Messages.Clear()
               mlstErrors.Clear()
               Dim rplOld As Reply = Nothing
               Do While mqueAnswer.TryDequeue(rplOld)
               Loop
           End Sub)
        Try
            body()
            Ui(Sub() If mlstErrors.Count > 0 Then Throw New AggregateException(mlstErrors))
        Finally
            Ui(Sub()
                   If Form Is Nothing OrElse Form.IsDisposed Then Exit Sub
                   gobjCommDB.mcnnMate?.Close()
                   Form.Dispose()
               End Sub)
            WaitIdle()
            If mstrSettings IsNot Nothing Then IO.File.WriteAllText(SettingsFile, mstrSettings)
        End Try
    End Sub

    ' The test host runs from the SDK's folder; the program reads its INI folder beside its own
    ' exe, so the host is told it started as H1015DK.exe in the test output folder.
    <Runtime.InteropServices.DllImport("__Internal")>
    Private Function mono_runtime_set_main_args(argc As Integer, argv As String()) As Integer
    End Function

    ' The UI thread runs a message loop as the program does; the tests' work is posted to it and
    ' a timer answers the dialogs.
    Private Sub subUILoop()
        mono_runtime_set_main_args(1, {IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "H1015DK.exe")})
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
        AddHandler Application.ThreadException, Sub(s, e) mlstErrors.Add(e.Exception)
        mctlInvoke = New Control
        mctlInvoke.CreateControl()
        Dim tmrAnswer As New Timer With {.Interval = 50}
        AddHandler tmrAnswer.Tick, Sub() subAnswer()
        tmrAnswer.Start()
        mevtReady.Set()
        Application.Run()
    End Sub

    ' Runs work on the UI thread and waits for it.
    Public Function Ui(Of T)(work As Func(Of T)) As T
        Dim objResult As T
        Dim exError As Exception = Nothing
        Dim evtDone As New Threading.ManualResetEventSlim
        mctlInvoke.BeginInvoke(Sub()
                             Try
                                 objResult = work()
                             Catch ex As Exception
                                 exError = ex
                             Finally
                                 evtDone.Set()
                             End Try
                         End Sub)

        If Not evtDone.Wait(60000) Then Throw New TimeoutException("the screen did not answer")
        If exError IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(exError).Throw()
        Return objResult
    End Function

    Public Sub Ui(work As Action)
        Ui(Function()
               work()
               Return True
           End Function)
    End Sub

    ' Starts the screen as the program does, on a fresh set of the program's shared objects.
    Public Sub Open(Optional strStaff As String = "00001")
        If mstrSettings Is Nothing Then mstrSettings = IO.File.ReadAllText(SettingsFile)
        IO.File.WriteAllText(SettingsFile, mstrSettings.Replace("<Xml担当者>00001<", "<Xml担当者>" & strStaff & "<"))
        Ui(Sub()
               gobjCommDB = New clsCommDB.mclsCommDB
               gobjSYSTM = New clsSYSTM.mclsSYSTM
               gobjTENPO = New clsTENPO.mclsTENPO
               gobjTanto = New clsTANTO.mclsTANTO
               gobjYOSAN = New clsYOSAN.mclsYOSAN
               gobjSNAME = New clsSNAME.mclsSNAME
               gobjPassWord = New cls共通.mFrmPassWord
               gFrmMs_Get = New frmMASTER_GET.mfrmMASTER_GET
               gobj日付管理 = New cls共通.mCls日付管理
               gdtbMain = New DataTable
               NnsTextBox.NnsTextBox.NnsErrValueSh = False
               Form = New mFrmH1015DK
               Form.Show()
           End Sub)
        WaitIdle()
    End Sub

    ' Waits until the screen has handled what it was given: no dialog open, no answer pending.
    Public Sub WaitIdle()
        Dim swWait = Diagnostics.Stopwatch.StartNew()
        Do
            Threading.Thread.Sleep(300)
            If swWait.Elapsed > TimeSpan.FromSeconds(30) Then Throw New TimeoutException("a dialog stayed open")
        Loop Until Threading.Volatile.Read(mintAnswering) = 0 AndAlso Ui(Function() Not Application.OpenForms.Cast(Of Form).Any(Function(f) f.Visible AndAlso f.Modal))
    End Sub

    ' Types keys as a user does, through xdotool into the window in front: plain text is typed,
    ' {NAME} presses a key and + holds Shift for the next one. Then waits for the screen.
    Public Sub Press(strKeys As String)
        subSendKeys(strKeys)
        WaitIdle()
    End Sub

    Private Sub subSendKeys(strKeys As String)
        ' Without a window manager nobody hands the X focus back when a dialog closes.
        Dim lngWindow = Ui(Function() If(Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible AndAlso f.Modal), Form).Handle.ToInt64())
        subXdotool("windowfocus --sync " & lngWindow)
        For Each mKey As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(strKeys, "(\+?)\{(\w+)\}|[^{+]+")
            Dim strArgs = "type --delay 30 -- """ & mKey.Value & """"
            If mKey.Groups(2).Success Then
                Dim strName = mKey.Groups(2).Value
                Select Case strName
                    Case "ENTER" : strName = "Return"
                    Case "HOME" : strName = "Home"
                    Case "DOWN" : strName = "Down"
                    Case "DEL" : strName = "Delete"
                    Case "ESC" : strName = "Escape"
                End Select
                strArgs = "key " & If(mKey.Groups(1).Value = "+", "shift+", "") & strName
            End If
            subXdotool(strArgs)
            Threading.Thread.Sleep(150)
        Next
    End Sub

    ' A mouse click in the middle of ctl; the pointer then leaves, since resting on the key panel
    ' tells the screen a key is about to be clicked.
    Public Sub Click(ctl As Control)
        Dim ptCenter = Ui(Function() ctl.PointToScreen(New Point(ctl.Width \ 2, ctl.Height \ 2)))
        subXdotool("mousemove --sync " & ptCenter.X & " " & ptCenter.Y & " click 1 mousemove 0 0")
        WaitIdle()
    End Sub

    Private Sub subXdotool(strArgs As String)
        Using prcKeys = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("xdotool", strArgs) With {.UseShellExecute = False})
            prcKeys.WaitForExit()
        End Using
    End Sub

    Private Class Reply
        Public Matches As Func(Of Form, Boolean)
        Public Act As Action(Of Form)
        Public Keys As String
    End Class

    ' The next dialog of type T that opens is handed to act (on the UI thread), then gets keys.
    Public Sub Answer(Of T As Form)(Optional act As Action(Of T) = Nothing, Optional strKeys As String = Nothing)
        mqueAnswer.Enqueue(New Reply With {.Matches = Function(f) TypeOf f Is T, .Act = Sub(f) If act IsNot Nothing Then act(CType(f, T)), .Keys = strKeys})
    End Sub

    Public Sub AnswerKeys(Of T As Form)(strKeys As String)
        Answer(Of T)(strKeys:=strKeys)
    End Sub

    ' The next message box is answered with Enter, its first button (OK or Yes).
    Public Sub AnswerMsg()
        mqueAnswer.Enqueue(New Reply With {.Matches = Function(f) f.GetType().Name = "MessageBoxForm", .Keys = "{ENTER}"})
    End Sub

    ' Dialogs are answered in the order queued; one nobody answers for two seconds is closed
    ' (a message box with Enter).
    Private Sub subAnswer()
        mlstAnswered.RemoveWhere(Function(f) Not f.Visible)
        If Threading.Volatile.Read(mintAnswering) > 0 Then Exit Sub
        ' Only the dialog in front is answered.
        For Each frmOpen In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible AndAlso f.Modal).Reverse().Take(1).ToArray()
            If mlstAnswered.Contains(frmOpen) Then Continue For
            If Not mdicSeen.ContainsKey(frmOpen) Then mdicSeen(frmOpen) = Date.Now
            Dim rplNext As Reply = Nothing
            If Not (mqueAnswer.TryPeek(rplNext) AndAlso rplNext.Matches(frmOpen) AndAlso mqueAnswer.TryDequeue(rplNext)) Then rplNext = Nothing
            If rplNext Is Nothing AndAlso Date.Now - mdicSeen(frmOpen) < TimeSpan.FromSeconds(2) Then Continue For
            mlstAnswered.Add(frmOpen)
            mdicSeen.Remove(frmOpen)
            Dim fldText = frmOpen.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Messages.Add(If(fldText Is Nothing, frmOpen.GetType().Name, CStr(fldText.GetValue(frmOpen))))
            If rplNext Is Nothing Then
                rplNext = If(fldText IsNot Nothing, New Reply With {.Keys = "{ENTER}"}, New Reply With {.Act = Sub(f) f.Close()})
            End If
            If rplNext.Act IsNot Nothing Then rplNext.Act(frmOpen)
            If rplNext.Keys IsNot Nothing Then
                Threading.Interlocked.Increment(mintAnswering)
                Dim strKeys = rplNext.Keys
                Threading.Tasks.Task.Run(Sub()
                                             Try
                                                 Threading.Thread.Sleep(200)
                                                 subSendKeys(strKeys)
                                             Finally
                                                 Threading.Interlocked.Decrement(mintAnswering)
                                             End Try
                                         End Sub)
            End If
            Exit For
        Next
    End Sub

    Public Function Ctl(Of T As Control)(strName As String) As T
        Return CType(Form.Controls.Find(strName, True)(0), T)
    End Function

    Public Function PanelMessage() As String
        Return Form.CntFP.Controls.OfType(Of Label)().First().Text
    End Function

    Public Function Focused() As String
        Return Form.ActiveControl.Name
    End Function

    ' What the header panel draws.
    Public Function HeaderText() As String
        Return String.Join("|", Form.CntHP.Controls.Cast(Of Control).Select(Function(c) c.Text))
    End Function

    ' The month and staff a user types to reach the day figures.
    Public Sub EnterMonthStaff(strMonth As String, strStaff As String)
        Press(strMonth & "{ENTER}")
        Press(strStaff & "{ENTER}")
    End Sub

    Public Function Sql(strSQL As String) As Object
        Dim strConn = Text.RegularExpressions.Regex.Match(mstrSettingsText(), "<Xmlオラクル>(.*)</Xmlオラクル>").Groups(1).Value
        Using cnn As New Npgsql.NpgsqlConnection(strConn)
            cnn.Open()
            Using cmd As New Npgsql.NpgsqlCommand(strSQL, cnn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Function mstrSettingsText() As String
        Return If(mstrSettings, IO.File.ReadAllText(SettingsFile))
    End Function

    ' Staff member intCD's figures for the days from intFrom to intTo, as the tests seed them.
    Public Sub SeedFigures(intCD As Integer, intFrom As Integer, intTo As Integer, intAPP As Integer, intZAIKO As Integer)
        Sql("DELETE FROM YOSAN WHERE KUBN = 7 AND CD = " & intCD)
        Sql("INSERT INTO YOSAN (KAISYA, TENPO, KUBN, CD, YMD, URIAGE, SIIRE, ARARI, ZAIKO)" &
            " SELECT 1, 0, 7, " & intCD & ", to_char(d, 'YYYYMMDD')::int, " & intAPP & ", 1, 0, CASE WHEN d = to_date('" & intFrom & "', 'YYYYMMDD') THEN " & intZAIKO & " ELSE 0 END" &
            " FROM generate_series(to_date('" & intFrom & "', 'YYYYMMDD'), to_date('" & intTo & "', 'YYYYMMDD'), interval '1 day') d")
    End Sub

End Module
