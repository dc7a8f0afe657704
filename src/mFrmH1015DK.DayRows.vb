' Builds a month grid of 31 day rows on the form. Each row has a date label and three numeric
' boxes, and row 32 holds the total of each column. sub項目設定_Main finds the designer controls by
' name and stores them in the shared module arrays. It then places them in four columns, sets the
' tab order, hides every row and attaches the handlers. Validating any box re-adds its whole
' column into row 32. The calendar path shows a date picker and then writes the chosen year and
' month into txtYYYYMM and moves focus to txtTanto.
Partial Public Class mFrmH1015DK
    Inherits System.Windows.Forms.Form

    Structure 項目
        Public mstrName As String     　'名称
        Public mintLevel As Integer　　'レベル
        Public mintTag As Integer　　　'タグ
        Public mintLine As Integer　　　'行
        Public mintPos1 As Integer　　 '桁１
        Public mintPos2 As Integer　　 '桁２
        Public mintPos3 As Integer　　'桁３
        Public mintPos4 As Integer　　'桁４
        Public mintIndex As Integer　　'配列
        Public mintTabStop As Integer 'タブ
        Public mintHome As Integer  　'ホーム
        Public mstrNewSet As String     '載せ換え
        Public mstrMemo1 As String     　'引継ぎメモロ
        Public mstrMemo2 As String     　'引継ぎメモロ
    End Structure
    Structure XmlData
        Public Xml名称 As String       '名称
        Public Xmlタイトル As String       'タイトル
        Public Xml年月 As String       '年月
        Public Xml担当者 As String       '担当者
    End Structure

    '日付設定 ***************************************
    ''' <summary>
    ''' Binds the 31 day rows to the shared arrays, lays them out in four columns, sets the tab
    ''' order, hides them and hooks the total recalculation. Run it once per form, because a second
    ''' run attaches every Validated handler again.
    ''' </summary>
    Private Sub sub項目設定_Main()
        Dim i As Integer

        For i = 1 To 31
            ' Format(i, "00") builds names such as "TxtAPP07". Me.Controls searches only the
            ' form's direct children. A name that is missing, or that sits inside a container,
            ' yields Nothing, and the first .Left below then throws.
            cntlblYYYYMM(i) = Me.Controls("lblYYYYMM" & Format(i, "00"))
            cntTxtAPP(i) = Me.Controls("TxtAPP" & Format(i, "00"))   '１日の処理アプローチ件数
            cntTxtSYU(i) = Me.Controls("TxtSYU" & Format(i, "00"))   '１日の処理集客
            cntTxtKEK(i) = Me.Controls("TxtKEK" & Format(i, "00"))   '１日の処理決契
        Next

        ' The columns are 230 pixels apart, with label and box lefts of 60, 290, 520 and 750.
        ' Within a column the three boxes sit 80, 130 and 180 pixels right of the label.
        For i = 1 To 10
            cntlblYYYYMM(i).Left = 60
            cntTxtAPP(i).Left = 140
            cntTxtSYU(i).Left = 190
            cntTxtKEK(i).Left = 240
        Next
        lblHApp01.Left = 140
        lblHSYU01.Left = 190
        lblHKEK01.Left = 240

        For i = 11 To 20
            cntlblYYYYMM(i).Left = 290
            cntTxtAPP(i).Left = 370
            cntTxtSYU(i).Left = 420
            cntTxtKEK(i).Left = 470
        Next
        lblHApp02.Left = 370
        lblHSYU02.Left = 420
        lblHKEK02.Left = 470

        '21~30
        For i = 21 To 30
            cntlblYYYYMM(i).Left = 520
            cntTxtAPP(i).Left = 600
            cntTxtSYU(i).Left = 650
            cntTxtKEK(i).Left = 700
        Next
        lblHApp03.Left = 600
        lblHSYU03.Left = 650
        lblHKEK03.Left = 700
        '31
        cntlblYYYYMM(31).Left = 750
        cntTxtAPP(31).Left = 830
        cntTxtSYU(31).Left = 880
        cntTxtKEK(31).Left = 930
        lblHApp04.Left = 830
        lblHSYU04.Left = 880
        lblHKEK04.Left = 930

        lblYYYYMM99.Left = 750
        TxtYOSAN99.Left = 830

        lblHApp01.Top = 190
        lblHSYU01.Top = 190
        lblHKEK01.Top = 190
        lblHApp02.Top = 190
        lblHSYU02.Top = 190
        lblHKEK02.Top = 190
        lblHApp03.Top = 190
        lblHSYU03.Top = 190
        lblHKEK03.Top = 190
        lblHApp04.Top = 190
        lblHSYU04.Top = 190
        lblHKEK04.Top = 190

        ' Rows are 30 pixels apart, with a double gap after the fifth: 220 to 340, then 400 to
        ' 520. For example, day 17 matches "Case 7, 17, 27" and gets a top of 430. Day 31 starts
        ' the fourth column at 220.
        For i = 1 To 31
            Select Case i
                Case 1, 11, 21, 31
                    cntlblYYYYMM(i).Top = 220
                    cntTxtAPP(i).Top = 220
                    cntTxtSYU(i).Top = 220
                    cntTxtKEK(i).Top = 220
                Case 2, 12, 22
                    cntlblYYYYMM(i).Top = 250
                    cntTxtAPP(i).Top = 250
                    cntTxtSYU(i).Top = 250
                    cntTxtKEK(i).Top = 250
                Case 3, 13, 23
                    cntlblYYYYMM(i).Top = 280
                    cntTxtAPP(i).Top = 280
                    cntTxtSYU(i).Top = 280
                    cntTxtKEK(i).Top = 280
                Case 4, 14, 24
                    cntlblYYYYMM(i).Top = 310
                    cntTxtAPP(i).Top = 310
                    cntTxtSYU(i).Top = 310
                    cntTxtKEK(i).Top = 310
                Case 5, 15, 25
                    cntlblYYYYMM(i).Top = 340
                    cntTxtAPP(i).Top = 340
                    cntTxtSYU(i).Top = 340
                    cntTxtKEK(i).Top = 340
                Case 6, 16, 26
                    cntlblYYYYMM(i).Top = 400
                    cntTxtAPP(i).Top = 400
                    cntTxtSYU(i).Top = 400
                    cntTxtKEK(i).Top = 400
                Case 7, 17, 27
                    cntlblYYYYMM(i).Top = 430
                    cntTxtAPP(i).Top = 430
                    cntTxtSYU(i).Top = 430
                    cntTxtKEK(i).Top = 430
                Case 8, 18, 28
                    cntlblYYYYMM(i).Top = 460
                    cntTxtAPP(i).Top = 460
                    cntTxtSYU(i).Top = 460
                    cntTxtKEK(i).Top = 460
                Case 9, 19, 29
                    cntlblYYYYMM(i).Top = 490
                    cntTxtAPP(i).Top = 490
                    cntTxtSYU(i).Top = 490
                    cntTxtKEK(i).Top = 490
                Case 10, 20, 30
                    cntlblYYYYMM(i).Top = 520
                    cntTxtAPP(i).Top = 520
                    cntTxtSYU(i).Top = 520
                    cntTxtKEK(i).Top = 520
            End Select
            lblYYYYMM99.Top = 520
            TxtYOSAN99.Top = 520
        Next

        For i = 1 To 31
            cntTxtAPP(i).TabStop = True
            cntTxtSYU(i).TabStop = True
            cntTxtKEK(i).TabStop = True
            ' Day i gets tab indexes i×10+1 to i×10+3. For example, day 5 uses 51, 52 and 53, so
            ' Tab crosses a day's three boxes before moving to the next day. Day 31 ends at 313,
            ' and TxtYOSAN99 follows at 321.
            cntTxtAPP(i).TabIndex = i * 10 + 1
            cntTxtSYU(i).TabIndex = i * 10 + 2
            cntTxtKEK(i).TabIndex = i * 10 + 3

            cntlblYYYYMM(i).Visible = False
            cntTxtAPP(i).Visible = False
            cntTxtSYU(i).Visible = False
            cntTxtKEK(i).Visible = False
        Next

        TxtYOSAN99.TabIndex = 321
        ' The row-32 totals sit in the fourth column at a top of 460, below day 31, and share its
        ' lefts.
        lblYYYYMM32.Top = 460
        TxtAPP32.Top = 460
        TxtSYU32.Top = 460
        TxtKEK32.Top = 460
        lblYYYYMM32.Left = 750
        TxtAPP32.Left = 830
        TxtSYU32.Left = 880
        TxtKEK32.Left = 930

        For i = 1 To 31
            ' The Comp routines take no parameters. AddressOf matches them to Validated's
            ' EventHandler signature through Visual Basic's relaxed delegate conversion.
            AddHandler cntTxtAPP(i).Validated, AddressOf SubTxtAPP_Comp
            AddHandler cntTxtSYU(i).Validated, AddressOf SubTxtSYU_Comp
            AddHandler cntTxtKEK(i).Validated, AddressOf SubTxtKEK_Comp
            ' Leaving a box makes it the one a mode key returns to; a click selects its text.
            For Each txtBox As Control In {cntTxtAPP(i), cntTxtSYU(i), cntTxtKEK(i)}
                AddHandler txtBox.Leave, AddressOf subTextBox_Leave
                AddHandler txtBox.MouseClick, AddressOf subTextBox_MouseClick
            Next
        Next
        ' The header boxes get the same focus and click behaviour as the day boxes.
        For Each txtBox As Control In {txtYYYYMM, txtTanto, TxtYOSAN99}
            AddHandler txtBox.Leave, AddressOf subTextBox_Leave
            AddHandler txtBox.MouseClick, AddressOf subTextBox_MouseClick
        Next
    End Sub
    ''' <summary>
    ''' The whole column is re-added on every Validated event rather than adjusting by one change,
    ''' so the total always matches all 31 boxes. Val reads the leading number and gives 0 for empty
    ''' text. CInt rounds to even, and an Integer overflow throws. For example, boxes holding "3",
    ''' "" and "4.5" give 3 + 0 + 4 = 7, which is shown as "7".
    ''' </summary>
    Private Sub SubTxtAPP_Comp()
        Dim intWork As Integer
        Dim i As Integer

        intWork = 0
        For i = 1 To 31
            intWork = intWork + CInt(Val(cntTxtAPP(i).Text))
        Next i

        Me.TxtAPP32.Text = Format(intWork, "0")

    End Sub
    ''' <summary>
    ''' Adds the second column of every row the same way into TxtSYU32.
    ''' </summary>
    Private Sub SubTxtSYU_Comp()
        Dim intWork As Integer
        Dim i As Integer

        intWork = 0
        For i = 1 To 31
            intWork = intWork + CInt(Val(cntTxtSYU(i).Text))
        Next i

        Me.TxtSYU32.Text = Format(intWork, "0")

    End Sub
    ''' <summary>
    ''' Adds the third column of every row the same way into TxtKEK32.
    ''' </summary>
    Private Sub SubTxtKEK_Comp()
        Dim intWork As Integer
        Dim i As Integer

        intWork = 0
        For i = 1 To 31
            intWork = intWork + CInt(Val(cntTxtKEK(i).Text))
        Next i

        Me.TxtKEK32.Text = Format(intWork, "0")

    End Sub

    '******************************************************************************
    'PROCEDURE         : subCalender_Syori
    '               
    'PARAMETER         : intTAG    保存位置
    '
    'FUNCTION          :  get dataTime()
    '
    'DATE              : 
    '******************************************序－
    '******************************************************************************
    Private Sub subCalender_Syori(intTAG As Integer, intDate As Integer)
        ' A new calendar form is created for each call and disposed at the end, so nothing carries
        ' over between uses.
        Dim objFrmMCalendar As New FrmMCalendar.mFrmMCalendar
        With objFrmMCalendar
            'カレンダーレイアウト
            Select Case gintIni週開始曜日
                Case 1
                    .mclMCalender1.FirstDayOfWeek = Day.Sunday
                Case 2
                    .mclMCalender1.FirstDayOfWeek = Day.Monday
                Case 3
                    .mclMCalender1.FirstDayOfWeek = Day.Tuesday
                Case 4
                    .mclMCalender1.FirstDayOfWeek = Day.Wednesday
                Case 5
                    .mclMCalender1.FirstDayOfWeek = Day.Thursday
                Case 6
                    .mclMCalender1.FirstDayOfWeek = Day.Friday
                Case 7
                    .mclMCalender1.FirstDayOfWeek = Day.Saturday
            End Select
            .StartPosition = FormStartPosition.CenterScreen
            ' intDate is an 8-digit yyyyMMdd number. The "0000/00/00" format inserts literal
            ' slashes, and the resulting string is converted implicitly to the Date that becomes
            ' the selection end.
            .mclMCalender1.SelectionEnd = Format(intDate, "0000/00/00")
            .Text = "年月日の選択"
            .ShowDialog()
            ' If mblnOutFlag is set, the picked date is passed on. Otherwise focus goes back to
            ' txtYYYYMM with its text selected, ready to retype.
            If objFrmMCalendar.mblnOutFlag = True Then
                mclMCalender_Get(objFrmMCalendar.mdtmOutDate)
            Else
                txtYYYYMM.Focus()
                txtYYYYMM.SelectAll()
            End If
        End With

        objFrmMCalendar.Dispose()
        objFrmMCalendar = Nothing
        Me.Refresh()

    End Sub
    Private Sub mclMCalender_Get(ByVal dtmOutdate As Date)
        Dim intYYYYMM As Integer
        ' The "yyyyMM" string is converted implicitly to a six-digit Integer. "0000/00" then puts
        ' a slash after the fourth digit, and the day is dropped.
        intYYYYMM = Format(dtmOutdate, "yyyyMM")
        txtYYYYMM.Text = Format(intYYYYMM, "0000/00")

        ' After a date is picked, input moves on to the staff field.
        txtTanto.Focus()
        txtTanto.SelectAll()

    End Sub
End Class
