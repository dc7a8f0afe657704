' Stand-in for the suite's calendar dialog, which is not here: one month calendar; a chosen day
' is handed back.
Namespace FrmMCalendar

    Public Class mFrmMCalendar
        Inherits Form

        Public WithEvents mclMCalender1 As New MonthCalendar With {.MaxSelectionCount = 1}
        Public mblnOutFlag As Boolean
        Public mdtmOutDate As Date

        Public Sub New()
            FormBorderStyle = FormBorderStyle.FixedDialog
            mclMCalender1.Location = New Point(8, 8)
            Controls.Add(mclMCalender1)
            ClientSize = New Size(mclMCalender1.Width + 16, mclMCalender1.Height + 16)
        End Sub

        Private Sub subChoose(ByVal dtmDate As Date)
            mblnOutFlag = True
            mdtmOutDate = dtmDate
            Close()
        End Sub

        Private Sub mclMCalender1_DateSelected(sender As Object, e As DateRangeEventArgs) Handles mclMCalender1.DateSelected
            subChoose(e.Start)
        End Sub

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            Select Case keyData
                Case Keys.Enter
                    subChoose(mclMCalender1.SelectionStart)
                    Return True
                Case Keys.Escape
                    mblnOutFlag = False
                    Close()
                    Return True
            End Select
            Return MyBase.ProcessDialogKey(keyData)
        End Function

    End Class

End Namespace
