' A stand-in for Oracle's client for the .NET Framework (Oracle.ManagedDataAccess), which no package
' registry here serves; no Oracle server runs here either. It holds only what OQuery calls and hands each
' statement on to SQLite: "Data Source" names an existing SQLite database file, and User Id and Password
' are not checked.

Namespace Oracle.ManagedDataAccess.Client

    Public Class OracleConnection
        Implements IDisposable

        Friend ReadOnly Connection As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim oracle As New Data.Common.DbConnectionStringBuilder With {.ConnectionString = connectionString}
            ' ReadWrite, not ReadWriteCreate: a database file that isn't there fails to open.
            Connection = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = CStr(oracle("Data Source")), .Mode = SqliteOpenMode.ReadWrite}.ToString())
        End Sub

        Public Sub Open()
            Connection.Open()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Connection.Dispose()
        End Sub
    End Class

    Public Class OracleDataAdapter
        Private ReadOnly selectCommand As SqliteCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OracleConnection)
            selectCommand = New SqliteCommand(selectCommandText, selectConnection.Connection)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Using reader = selectCommand.ExecuteReader()
                dataTable.Load(reader)
            End Using
            Return dataTable.Rows.Count
        End Function
    End Class

End Namespace
