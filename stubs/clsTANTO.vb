' Stand-in for the suite's staff-master library, which is not here.
Namespace clsTANTO

    Public Class mclsTANTO

        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mintKAISYA As Integer
        Public mlngCD As Long
        Public mstrTANTO_Name As String
        Public mintPassWord As Integer
        Public mintLevel As Integer

        ' Finds staff member mlngCD of company mintKAISYA; False when there is none.
        Public Function fncTANTO_Check() As Boolean
            Using cmd As New NpgsqlCommand("SELECT NAME, PASSWORD, LEVEL FROM TANTO WHERE KAISYA = @KAISYA AND CD = @CD", mcnnMate)
                cmd.Parameters.AddWithValue("KAISYA", mintKAISYA)
                cmd.Parameters.AddWithValue("CD", mlngCD)
                Using rdr = cmd.ExecuteReader()
                    If Not rdr.Read() Then Return False
                    mstrTANTO_Name = rdr("NAME").ToString()
                    mintPassWord = CInt(rdr("PASSWORD"))
                    mintLevel = CInt(rdr("LEVEL"))
                End Using
            End Using
            Return True
        End Function

    End Class

End Namespace
