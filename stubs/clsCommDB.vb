' Stand-in for the suite's common database library, which is not here: the settings file, the
' connection (PostgreSQL stands in for the Oracle server), the server's date and the message master.
Namespace clsCommDB

    Public Class mclsCommDB

        Public mstrPATH As String
        Public Xml初期設定 As New cls初期設定
        Public gintSYS_TYPE As Integer
        Public mstrSYSTEM_DIR As String
        Public mcnnMate As NpgsqlConnection
        Public mintSYSDATE As Integer
        Public mintSYSDATE_Time As Integer
        Public mstrMsg_1 As String

        Private serializer As New System.Xml.Serialization.XmlSerializer(GetType(cls初期設定))

        Private ReadOnly Property mstrXml_File As String
            Get
                Return System.IO.Path.Combine(mstrPATH, "INI", "初期設定.xml")
            End Get
        End Property

        ' Reads the settings file; False when it is missing or unreadable.
        Public Function pfc共通開始(ByVal objCaller As Object) As Boolean
            Try
                Using sr As New System.IO.StreamReader(mstrXml_File)
                    Xml初期設定 = CType(serializer.Deserialize(sr), cls初期設定)
                End Using
            Catch ex As Exception
                Return False
            End Try
            gintSYS_TYPE = Xml初期設定.XmlSYS_TYPE
            mstrSYSTEM_DIR = Xml初期設定.XmlSYSTEM_DIR
            Return True
        End Function

        ' Writes the settings back.
        Public Sub psb共通終了()
            Using sw As New System.IO.StreamWriter(mstrXml_File, False)
                serializer.Serialize(sw, Xml初期設定)
            End Using
        End Sub

        Public Function pfcDBOpen() As Boolean
            Try
                mcnnMate = New NpgsqlConnection(Xml初期設定.Xmlオラクル)
                mcnnMate.Open()
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Sub pfcGetSysdate()
            Using cmd As New NpgsqlCommand("SELECT to_char(now(), 'YYYYMMDD'), to_char(now(), 'HH24MISS')", mcnnMate)
                Using rdr = cmd.ExecuteReader()
                    rdr.Read()
                    mintSYSDATE = CInt(rdr.GetString(0))
                    mintSYSDATE_Time = CInt(rdr.GetString(1))
                End Using
            End Using
        End Sub

        ' Reads message (intCD1, intCD2) of the message master into mstrMsg_1.
        Public Function FncGET_MSG(ByVal intCD1 As Integer, ByVal intCD2 As Integer) As Boolean
            Using cmd As New NpgsqlCommand("SELECT MSG1 FROM MSG WHERE CD1 = @CD1 AND CD2 = @CD2", mcnnMate)
                cmd.Parameters.AddWithValue("CD1", intCD1)
                cmd.Parameters.AddWithValue("CD2", intCD2)
                Dim objMsg = cmd.ExecuteScalar()
                If objMsg Is Nothing Then Return False
                mstrMsg_1 = objMsg.ToString()
                Return True
            End Using
        End Function

    End Class

    ' The settings file, INI\初期設定.xml beside the program.
    <System.Xml.Serialization.XmlRoot("初期設定")>
    Public Class cls初期設定
        Public Xml会社 As Integer
        Public Xml店舗 As Integer
        Public Xml名称 As String
        Public Xml端末 As Integer
        Public Xml端末名称 As String
        Public Xml担当者 As String
        Public Xml複数起動 As Integer
        Public Xmlオラクル As String
        Public XmlCSV_READ_PATH As String
        Public XmlCSV_READ_PATHLast As String
        Public XmlCSV_READ_Last As Integer
        Public XmlCSV_WRITE_PATH As String
        Public XmlCSV_WRITE_PATHLast As String
        Public XmlCSV_WRITE_Last As Integer
        Public XmlEXCEL_PATH As String
        Public XmlPDF_PATH As String
        Public XmlLOG_PATH As String
        Public XmlLOG As String
        Public Xml端末Level As Integer
        Public Xml担当Level As String
        Public XmlメンテMode As Integer
        Public Xml実行チェック As Boolean
        Public XmlSuperPassWord As Integer
        Public XmlPrintNo As Integer
        Public Xml検索 As Integer
        Public Xml処理店舗 As Integer
        Public Xml週開始曜日 As Integer
        Public XmlSYS_TYPE As Integer
        Public XmlSYSTEM_DIR As String
    End Class

End Namespace
