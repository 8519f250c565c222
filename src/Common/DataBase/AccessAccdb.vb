Namespace Common.DataBase

    Public Class AccessAccdb
        Inherits AbstractDataBase
        Public Sub New(ByVal FilePath As String)
            ' Builds an Access database engine OLE DB connection string for the file at FilePath,
            ' with a database password. The connection stays closed until Connect.
            Dim tConnectionString As String = _
                    "Provider=Microsoft.ACE.OLEDB.16.0;Data Source=" & _
                     FilePath & _
                    ";Jet OLEDB:Database Password=" & "<DB_PASSWORD>" & ";"
            myConnection = New System.Data.OleDb.OleDbConnection(tConnectionString)

        End Sub

    End Class
End Namespace
