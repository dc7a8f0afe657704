' Stand-in for the suite's store-master library, which is not here; the screen only hands it the
' connection.
Namespace clsTENPO

    Public Class mclsTENPO
        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class

End Namespace
