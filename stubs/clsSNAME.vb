' Stand-in for the suite's name-master library, which is not here; the screen only hands it the
' connection.
Namespace clsSNAME

    Public Class mclsSNAME
        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class

End Namespace
