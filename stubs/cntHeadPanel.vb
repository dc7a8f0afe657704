' Stand-in for the suite's screen header panel, which is not here: title, program id, version,
' three label/value pairs and the staff name.
Namespace cntHaedPanel

    Public Class cntHeadPanel
        Inherits UserControl

        Public mcntHP_NAME(9) As String
        Private lblName(9) As Label

        Public Sub New()
            Dim i As Integer
            Size = New Size(1012, 96)
            For i = 0 To 9
                lblName(i) = New Label With {.AutoSize = False, .Font = New Font(FontFamily.GenericSansSerif, 11)}
                Controls.Add(lblName(i))
            Next
            lblName(0).Font = New Font(FontFamily.GenericSansSerif, 18, FontStyle.Bold)
            lblName(0).TextAlign = ContentAlignment.MiddleCenter
            lblName(0).SetBounds(250, 20, 512, 40)
            lblName(1).SetBounds(8, 8, 200, 24)
            lblName(2).SetBounds(8, 36, 200, 24)
            For i = 0 To 2
                lblName(3 + i * 2).SetBounds(770, 4 + i * 30, 90, 24)
                lblName(4 + i * 2).SetBounds(860, 4 + i * 30, 70, 24)
            Next
            lblName(9).SetBounds(910, 64, 100, 24)
            lblName(8).Width = 50
            mcntHP_Init()
        End Sub

        Public Sub mcntHP_Init()
            Dim i As Integer
            For i = 0 To 9
                mcntHP_NAME(i) = ""
            Next
        End Sub

        Public Sub mcntHP_Disp()
            Dim i As Integer
            For i = 0 To 9
                lblName(i).Text = mcntHP_NAME(i)
            Next
        End Sub

    End Class

End Namespace
