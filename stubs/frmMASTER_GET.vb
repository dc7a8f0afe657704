' Stand-in for the suite's master lookup dialog, which is not here: lists a master of the company
' from the database and hands back the chosen code and name.
Namespace frmMASTER_GET

    Public Class mfrmMASTER_GET
        Inherits Form

        Public mcnnMate As NpgsqlConnection
        Public mobjCmn As clsCommDB.mclsCommDB

        Public mblnInCond1_Flag As Boolean
        Public mstrInCond1_Name As String
        Public mlngInCond1_From As Long
        Public mlngInCond1_To As Long
        Public mblnInCond2_Flag As Boolean
        Public mstrInCond2_Name As String
        Public mlngInCond2_From As Long
        Public mlngInCond2_To As Long
        Public mintInMaster As Integer
        Public mintInKaisya As Integer

        Public mblnOutFlag As Boolean
        Public mlngOutCD As Long
        Public mstrOutNM As String

        Private WithEvents lvwMaster As New ListView With {.View = View.Details, .FullRowSelect = True, .MultiSelect = False, .HideSelection = False, .Dock = DockStyle.Fill}

        Public Sub New()
            Text = "検索"
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(360, 420)
            lvwMaster.Columns.Add("コード", 80)
            lvwMaster.Columns.Add("名称", 250)
            Controls.Add(lvwMaster)
        End Sub

        ' As on Windows, the control of the calling form that had the focus gets it back before
        ' ShowDialog returns, so moving on from it raises its LostFocus (Mono leaves it unfocused).
        Public Shadows Function ShowDialog() As DialogResult
            Dim ctlCaller As Control = ActiveForm?.ActiveControl
            ShowDialog = MyBase.ShowDialog()
            ctlCaller?.Focus()
        End Function

        ' Each showing lists the master afresh; 14 is the staff master.
        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Not Visible Then Exit Sub
            mblnOutFlag = False
            lvwMaster.Items.Clear()
            If mintInMaster = 14 Then
                Text = "担当者検索"
                Using cmd As New NpgsqlCommand("SELECT CD, NAME FROM TANTO WHERE KAISYA = @KAISYA ORDER BY CD", mcnnMate)
                    cmd.Parameters.AddWithValue("KAISYA", mintInKaisya)
                    Using rdr = cmd.ExecuteReader()
                        While rdr.Read()
                            lvwMaster.Items.Add(New ListViewItem(New String() {rdr("CD").ToString(), rdr("NAME").ToString()}))
                        End While
                    End Using
                End Using
            End If
            If lvwMaster.Items.Count > 0 Then lvwMaster.Items(0).Selected = True : lvwMaster.Items(0).Focused = True
            lvwMaster.Focus()
        End Sub

        Private Sub subChoose()
            If lvwMaster.SelectedItems.Count = 0 Then Exit Sub
            mblnOutFlag = True
            mlngOutCD = CLng(lvwMaster.SelectedItems(0).SubItems(0).Text)
            mstrOutNM = lvwMaster.SelectedItems(0).SubItems(1).Text
            Close()
        End Sub

        Private Sub lvwMaster_DoubleClick(sender As Object, e As EventArgs) Handles lvwMaster.DoubleClick
            subChoose()
        End Sub

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            Select Case keyData
                Case Keys.Enter
                    subChoose()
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
