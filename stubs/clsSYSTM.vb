' Stand-in for the suite's system-table library, which is not here: the company's 期首 and 締日.
Namespace clsSYSTM

    Public Class mclsSYSTM

        Public Structure udtSYSTM
            Public mintKAISYA As Integer
            Public mintHAJIME As Integer
            Public mintSIME As Integer
        End Structure

        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mudtSYSTM(0) As udtSYSTM

        Public Sub subシステム_Clear_All()
            ReDim mudtSYSTM(0)
        End Sub

        ' Reads the system row of company mudtSYSTM(0).mintKAISYA.
        Public Function fncシステム_get() As Boolean
            Using cmd As New NpgsqlCommand("SELECT HAJIME, SIME FROM SYSTM WHERE KAISYA = @KAISYA", mcnnMate)
                cmd.Parameters.AddWithValue("KAISYA", mudtSYSTM(0).mintKAISYA)
                Using rdr = cmd.ExecuteReader()
                    If Not rdr.Read() Then Return False
                    mudtSYSTM(0).mintHAJIME = CInt(rdr("HAJIME"))
                    mudtSYSTM(0).mintSIME = CInt(rdr("SIME"))
                End Using
            End Using
            Return True
        End Function

    End Class

End Namespace
