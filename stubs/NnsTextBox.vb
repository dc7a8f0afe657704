' Stand-in for the suite's NnsTextBox control library, which is not here: an entry box that checks
' what is typed against the settings the screens give it in their designers.
Namespace NnsTextBox

    Public Class NnsTextBox
        Inherits TextBox

        Public Enum CHAR_MODE
            [DEFAULT]
            NUMERIC_ONLY
            hw_Null
            全角
            全角英数字
        End Enum

        Public Enum USE_MODE
            NORMAL
            Number
            整数
            半角数字
            MODE_HANKAKU_NUM
            YYYYMM
        End Enum

        ' Set while any box holds a refused value; the screens read it before they run an entry.
        Public Shared NnsErrValueSh As Boolean

        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String = ""
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsFormat As String = ""
        Public Property NnsMaxByte As Integer
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMode As USE_MODE
        Public Property NnsMsg As String = ""
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String = ""
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean

        Private Shared ReadOnly Shift_JIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

        ' As on Windows, text the program puts in the box is not the user's: it clears Modified
        ' (Mono keeps it set).
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Modified = False
            End Set
        End Property

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If NnsSelAll Then SelectAll()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Enter AndAlso NnsNextFocus Then
                e.SuppressKeyPress = True
                FindForm().SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If Char.IsControl(e.KeyChar) Then Exit Sub
            If NnsCharMode = CHAR_MODE.NUMERIC_ONLY AndAlso Not Char.IsDigit(e.KeyChar) Then
                e.Handled = True
            ElseIf NnsMaxByte > 0 AndAlso Shift_JIS.GetByteCount(Text.Remove(SelectionStart, SelectionLength) & e.KeyChar) > NnsMaxByte Then
                e.Handled = True
            End If
        End Sub

        Protected Overrides Sub OnValidating(e As System.ComponentModel.CancelEventArgs)
            ' Only what the user typed is checked (a closing form validates every child, and the
            ' screens put placeholders such as 0 in boxes themselves).
            If NnsExitCheck AndAlso Modified Then
                ' The default stands for the user's text: a refused box stays refused.
                If Text = "" Then Text = NnsDefault : Modified = True
                If Not fncValueCheck() Then
                    NnsErrValue = True
                    NnsErrValueSh = True
                    MsgBox(NnsMsg)
                    e.Cancel = True
                    SelectAll()
                    Exit Sub
                End If
                Modified = False
                NnsErrValue = False
                NnsErrValueSh = False
                If NnsFormat <> "" AndAlso Text <> "" Then Text = Format(CDec(Text), NnsFormat)
            End If
            MyBase.OnValidating(e)
        End Sub

        Private Function fncValueCheck() As Boolean
            Dim decValue As Decimal
            Select Case NnsMode
                Case USE_MODE.NORMAL
                    Return True
                Case USE_MODE.YYYYMM
                    Dim m = System.Text.RegularExpressions.Regex.Match(Text, "^\d{4}/?(\d{2})$")
                    Return m.Success AndAlso CInt(m.Groups(1).Value) >= 1 AndAlso CInt(m.Groups(1).Value) <= 12
            End Select
            If Text = "" Then Return True
            If Not Decimal.TryParse(Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, decValue) Then Return False
            If decValue < 0 AndAlso Not Nnsﾏｲﾅｽ Then Return False
            If decValue <> Math.Round(decValue, NnsDecimal) Then Return False
            Return decValue >= NnsMinValue AndAlso decValue <= NnsMaxValue
        End Function

    End Class

End Namespace
