' Stand-in for the suite's function-key panel, which is not here: a message line and twelve key
' buttons, drawn from the arrays the screens fill.
Namespace cntFkeyPanel

    Public Class cntFkeyPanel
        Inherits UserControl

        Public mcntFPintF_FUNC(24) As Boolean
        Public mcntFPstrL_NAME(24) As String
        Public mcntFPstrB_NAME(24) As String
        Public mcntFPcolBColor(24) As Color
        Public mcntFPcolFColor(24) As Color
        Public mcntFPstrMsg As String = ""

        Public Event cntFkey_Down(ByVal e As Integer)
        Public Event cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer)

        ' 0 while keys 1-12 are drawn, 12 while keys 13-24 are drawn.
        Private mintShift As Integer
        Private lblMsg As New Label
        Private btnKey(11) As FkeyButton

        ' A button that takes no focus, so a click leaves the caret in the entry box.
        Private Class FkeyButton
            Inherits Button
            Public Sub New()
                SetStyle(ControlStyles.Selectable, False)
                TabStop = False
            End Sub
        End Class

        Public Sub New()
            Dim i As Integer
            Size = New Size(1012, 100)
            lblMsg.SetBounds(4, 4, 1004, 28)
            lblMsg.Font = New Font(FontFamily.GenericSansSerif, 12)
            Controls.Add(lblMsg)
            For i = 0 To 11
                btnKey(i) = New FkeyButton
                btnKey(i).Tag = i + 1
                btnKey(i).SetBounds(4 + i * 84, 36, 80, 58)
                AddHandler btnKey(i).Click, AddressOf subButton_Click
                AddHandler btnKey(i).MouseEnter, AddressOf subButton_MouseEnter
                AddHandler btnKey(i).MouseLeave, AddressOf subButton_MouseLeave
                Controls.Add(btnKey(i))
            Next
        End Sub

        Public Sub mcntFP_Init()
            ReDim mcntFPintF_FUNC(24)
            ReDim mcntFPstrL_NAME(24)
            ReDim mcntFPstrB_NAME(24)
            ReDim mcntFPcolBColor(24)
            ReDim mcntFPcolFColor(24)
            mcntFPstrMsg = ""
        End Sub

        ' 1: keys 1-12, 2: keys 13-24 (while Shift is held), 5: the message line only.
        Public Sub cntsubFP_Disp(ByVal intMode As Integer)
            Dim i As Integer
            Dim intKey As Integer
            Select Case intMode
                Case 1, 2
                    mintShift = If(intMode = 2, 12, 0)
                    For i = 0 To 11
                        intKey = mintShift + i + 1
                        btnKey(i).Text = mcntFPstrL_NAME(intKey) & vbCrLf & mcntFPstrB_NAME(intKey)
                        btnKey(i).BackColor = If(mcntFPcolBColor(intKey).IsEmpty, SystemColors.Control, mcntFPcolBColor(intKey))
                        btnKey(i).ForeColor = If(mcntFPcolFColor(intKey).IsEmpty, SystemColors.ControlText, mcntFPcolFColor(intKey))
                        btnKey(i).Enabled = mcntFPintF_FUNC(intKey)
                    Next
                Case 5
                    lblMsg.Text = mcntFPstrMsg
            End Select
        End Sub

        ' Takes F1-F24 as 1-24; while keys 13-24 are drawn, 1-12 stand for them.
        Public Sub cntFkey_Down_Chk(ByVal intKey As Integer)
            If intKey <= 12 Then intKey += mintShift
            If mcntFPintF_FUNC(intKey) Then RaiseEvent cntFkey_Down(intKey)
        End Sub

        Private Sub subButton_Click(sender As Object, e As EventArgs)
            RaiseEvent cntFkey_Down(mintShift + CInt(CType(sender, Control).Tag))
        End Sub

        Private Sub subButton_MouseEnter(sender As Object, e As EventArgs)
            RaiseEvent cntFkey_Mouse(True, mintShift + CInt(CType(sender, Control).Tag))
        End Sub

        Private Sub subButton_MouseLeave(sender As Object, e As EventArgs)
            RaiseEvent cntFkey_Mouse(False, mintShift + CInt(CType(sender, Control).Tag))
        End Sub

    End Class

End Namespace
