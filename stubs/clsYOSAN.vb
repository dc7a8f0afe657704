' Stand-in for the suite's budget-table library, which is not here: reads and writes the YOSAN
' table; the statements it builds carry parameters, bound from its members when they run.
Namespace clsYOSAN

    Public Class mclsYOSAN

        Public Structure udtYOSAN
            Public mdecURIAGE As Decimal
            Public mdecSIIRE As Decimal
            Public mdecARARI As Decimal
            Public mdecZAIKO As Decimal
        End Structure

        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mtrnOracle As NpgsqlTransaction
        Public mintKAISYA As Integer
        Public mintTENPO As Integer
        Public mintKUBN As Integer
        Public mlngCD As Long
        Public mintYMD As Integer
        Public mintDate_F As Integer
        Public mintDate_T As Integer
        Public mintTNMTNO As Integer
        Public mstrPGMID As String = ""
        Public mudtYOSAN(0) As udtYOSAN

        Private Const KEY_WHERE As String = " WHERE KAISYA = @KAISYA AND TENPO = @TENPO AND KUBN = @KUBN AND CD = @CD"

        ' Clears the row values; the connection and the transaction stay.
        Public Sub sub_Clear_All()
            mintKAISYA = 0
            mintTENPO = 0
            mintKUBN = 0
            mlngCD = 0
            mintYMD = 0
            mintDate_F = 0
            mintDate_T = 0
            mintTNMTNO = 0
            mstrPGMID = ""
            ReDim mudtYOSAN(0)
        End Sub

        ' A row exists for the company, store, intKUBN, staff and mintYMD.
        Public Function fncYOSAN_Check(ByVal intKUBN As Integer) As Boolean
            mintKUBN = intKUBN
            Using cmd = fncCommand("SELECT COUNT(*) FROM YOSAN" & KEY_WHERE & " AND YMD = @YMD")
                Return CLng(cmd.ExecuteScalar()) > 0
            End Using
        End Function

        ' Fills dtb with the rows from mintDate_F to mintDate_T.
        Public Function Fnc予算取得_H1015DK(ByVal dtb As DataTable) As Boolean
            Using cmd = fncCommand("SELECT YMD, URIAGE, SIIRE, ARARI, ZAIKO FROM YOSAN" & KEY_WHERE & " AND YMD BETWEEN @DATE_F AND @DATE_T ORDER BY YMD")
                Using adp As New NpgsqlDataAdapter(cmd)
                    adp.Fill(dtb)
                End Using
            End Using
            Return True
        End Function

        Public Function FncYOSAN_Insert_SQL_H1015DK(ByRef strSQL As String) As Boolean
            strSQL = "INSERT INTO YOSAN (KAISYA, TENPO, KUBN, CD, YMD, URIAGE, SIIRE, ARARI, ZAIKO, TNMTNO, PGMID)" &
                     " VALUES (@KAISYA, @TENPO, @KUBN, @CD, @YMD, @URIAGE, @SIIRE, @ARARI, @ZAIKO, @TNMTNO, @PGMID)"
            Return True
        End Function

        Public Sub Sub予算削除_H1015DK_SQL(ByRef strSQL As String)
            strSQL = "DELETE FROM YOSAN" & KEY_WHERE & " AND YMD BETWEEN @DATE_F AND @DATE_T"
        End Sub

        ' Runs strSQL inside mtrnOracle; False on a database error.
        Public Function FncSQL_write_Exec_No(ByVal strSQL As String) As Boolean
            Try
                Using cmd = fncCommand(strSQL)
                    cmd.ExecuteNonQuery()
                End Using
                Return True
            Catch ex As NpgsqlException
                Return False
            End Try
        End Function

        Private Function fncCommand(ByVal strSQL As String) As NpgsqlCommand
            Dim cmd As New NpgsqlCommand(strSQL, mcnnMate, mtrnOracle)
            With cmd.Parameters
                .AddWithValue("KAISYA", mintKAISYA)
                .AddWithValue("TENPO", mintTENPO)
                .AddWithValue("KUBN", mintKUBN)
                .AddWithValue("CD", mlngCD)
                .AddWithValue("YMD", mintYMD)
                .AddWithValue("DATE_F", mintDate_F)
                .AddWithValue("DATE_T", mintDate_T)
                .AddWithValue("URIAGE", mudtYOSAN(0).mdecURIAGE)
                .AddWithValue("SIIRE", mudtYOSAN(0).mdecSIIRE)
                .AddWithValue("ARARI", mudtYOSAN(0).mdecARARI)
                .AddWithValue("ZAIKO", mudtYOSAN(0).mdecZAIKO)
                .AddWithValue("TNMTNO", mintTNMTNO)
                .AddWithValue("PGMID", mstrPGMID)
            End With
            Return cmd
        End Function

    End Class

End Namespace
