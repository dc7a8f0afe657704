' Stand-in for the suite's common library, which is not here: the password dialog and the
' 月度 (closing-day month) date periods.
Namespace cls共通

    Public Class mFrmPassWord
        Inherits Form

        Public mintPassWord As Integer
        Private txtPassWord As New TextBox With {.PasswordChar = "*"c, .Width = 160}

        Public Sub New()
            Text = "パスワード"
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(260, 80)
            Controls.Add(New Label With {.Text = "パスワードを入力してください", .AutoSize = True, .Location = New Point(12, 12)})
            txtPassWord.Location = New Point(12, 40)
            Controls.Add(txtPassWord)
        End Sub

        ' Each showing starts empty.
        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible Then
                txtPassWord.Text = ""
                mintPassWord = 0
                txtPassWord.Focus()
            End If
        End Sub

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            Select Case keyData
                Case Keys.Enter
                    mintPassWord = CInt(Val(txtPassWord.Text))
                    Close()
                    Return True
                Case Keys.Escape
                    mintPassWord = 0
                    Close()
                    Return True
            End Select
            Return MyBase.ProcessDialogKey(keyData)
        End Function

    End Class

    Public Class mCls日付管理

        Public mint週開始 As Integer
        Public mint期首 As Integer
        Public mint締日 As Integer
        Public mintStartDate As Integer
        Public mintEndDate As Integer

        Public mintStart年月度 As Integer
        Public mintEnd年月度 As Integer
        Public mintStart月日付 As Integer
        Public mintEnd月日付 As Integer

        ' The 月度 (yyyyMM) that each of mintStartDate and mintEndDate falls in.
        Public Function Fnc日付範囲取得() As Boolean
            mintStart年月度 = Fnc年月度(mintStartDate)
            mintEnd年月度 = Fnc年月度(mintEndDate)
            Return True
        End Function

        ' The first day of the start 月度 and the last day of the end 月度 (yyyyMMdd).
        Public Function Fnc年月範囲取得() As Boolean
            Dim dtmPrev As Date = Fnc月初(mintStart年月度).AddMonths(-1)
            mintStart月日付 = CInt(Fnc締日付(dtmPrev.Year, dtmPrev.Month).AddDays(1).ToString("yyyyMMdd"))
            mintEnd月日付 = CInt(Fnc締日付(mintEnd年月度 \ 100, mintEnd年月度 Mod 100).ToString("yyyyMMdd"))
            Return True
        End Function

        Private Function Fnc年月度(ByVal intDate As Integer) As Integer
            Dim dtmDate As New Date(intDate \ 10000, (intDate \ 100) Mod 100, intDate Mod 100)
            If dtmDate > Fnc締日付(dtmDate.Year, dtmDate.Month) Then dtmDate = dtmDate.AddMonths(1)
            Return dtmDate.Year * 100 + dtmDate.Month
        End Function

        Private Function Fnc月初(ByVal intYYYYMM As Integer) As Date
            Return New Date(intYYYYMM \ 100, intYYYYMM Mod 100, 1)
        End Function

        ' A month closes on 締日, or on its last day where 締日 is 0 or past it.
        Private Function Fnc締日付(ByVal intYear As Integer, ByVal intMonth As Integer) As Date
            Dim intLast As Integer = Date.DaysInMonth(intYear, intMonth)
            If mint締日 = 0 OrElse mint締日 > intLast Then Return New Date(intYear, intMonth, intLast)
            Return New Date(intYear, intMonth, mint締日)
        End Function

    End Class

End Namespace
