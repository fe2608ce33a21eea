' Stand-in for System.Data.OleDb and the Jet provider, which Mono does not implement. It holds only
' the members that the forms call. Fill runs the SelectCommand's SQL for real through
' Mono.Data.Sqlite on the SQLite file that the connection string's Data Source names; the insert,
' update and delete commands and their parameters are kept for the designer code and never run.

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        [Single] = 4
        DBDate = 133
        VarWChar = 202
    End Enum

    Public Class OleDbConnection
        Public Property ConnectionString As String
    End Class

    Public Class OleDbParameter
        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, _
            ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, _
            ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New Collections.Generic.List(Of OleDbParameter)
    End Class

    Public Class OleDbDataAdapter
        Inherits Common.DataAdapter

        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand

        ''' <summary>
        ''' Runs the SelectCommand on the connection's Data Source, its backslashes read as folder
        ''' separators, and fills the DataSet through the table and column mappings.
        ''' </summary>
        Public Overrides Function Fill(ByVal dataSet As DataSet) As Integer
            Dim csbConnection As New Common.DbConnectionStringBuilder
            csbConnection.ConnectionString = SelectCommand.Connection.ConnectionString
            Dim strFile As String = csbConnection("Data Source").ToString.Replace("\"c, IO.Path.DirectorySeparatorChar)

            Using sqlConnection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & strFile & ";FailIfMissing=True")
                sqlConnection.Open()
                Using sqlCommand As New Mono.Data.Sqlite.SqliteCommand(SelectCommand.CommandText, sqlConnection)
                    Using rdrSelect As IDataReader = sqlCommand.ExecuteReader()
                        Return Fill(dataSet, "Table", rdrSelect, 0, 0)
                    End Using
                End Using
            End Using
        End Function
    End Class

End Namespace
