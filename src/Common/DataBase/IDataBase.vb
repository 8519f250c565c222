' Declares a database contract covering connection lifetime, transactions, and running SQL or
' stored procedures given as text, files or resources, returning success flags, readers or
' datasets.
Option Explicit On

Namespace Common.DataBase
    Public Interface IDataBase
        Function Connect() As Boolean
        Function DisConnect() As Boolean
        Function TransStart() As Boolean
        Function Commit() As Boolean
        Function Rollback() As Boolean

        Function ExecuteSql(Sql As String) As Boolean
        Function ExecuteSp(ProcedureName As String, Params As ArrayList) As Boolean
        ''' <summary>
        ''' Unlike the other executors, this returns an Integer and takes its input and output
        ''' parameters as DataTables.
        ''' </summary>
        Function ExecuteStoredProcedure(ProcedureName As String, Params As DataTable, OutParam As DataTable) As Integer
        Function ExecuteSqlForFile(SqlFilePath As String, ChangeString() As String) As Boolean
        ''' <summary>
        ''' ParamArray lets callers list replacement strings inline, whereas the file-based variants
        ''' need an explicit array.
        ''' </summary>
        Function ExecuteSqlForResource(ResourceFileName As String, ResourceItemName As String, ParamArray ChangeString() As String) As Boolean

        ''' <summary>
        ''' An IDataReader is forward-only, so its rows must be read in one pass.
        ''' </summary>
        Function GetDataReader(Sql As String) As IDataReader
        Function GetDataReaderForFile(SqlFilePath As String, ChangeString() As String) As IDataReader
        Function GetDataReaderResource(ResourceFileName As String, ResourceItemName As String, ParamArray ChangeString() As String) As IDataReader
        Function GetDataSet(Sql As String) As DataSet
        Function GetDataSetForFile(SqlFilePath As String, ChangeString() As String) As DataSet
        Function GetDataSetForResource(ResourceFileName As String, ResourceItemName As String, ParamArray ChangeString() As String) As DataSet

        Function IsConnect() As Boolean
    End Interface
End Namespace
