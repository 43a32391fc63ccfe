' Stand-in for the Jet OLE DB provider, which exists only on Windows (Mono's own System.Data.OleDb
' throws "OleDb is not implemented"). The program's .mdb files are SQLite files: these classes
' open the connection string's Data Source through Mono.Data.Sqlite, and "?" parameters bind in
' the order they were added. Compiled into b22.exe as source, where its names win over System.Data's.
Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Implements IDisposable
        Public Property ConnectionString As String
        Friend Sqlite As Global.Mono.Data.Sqlite.SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Sub Open()
            ' As with the real provider, a connection that was left open cannot be opened again.
            If Sqlite IsNot Nothing AndAlso Sqlite.State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim chuoi As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim tep As String = chuoi("Data Source").ToString().Replace("\", "/")
            Sqlite = New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & tep & ";FailIfMissing=True")
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        ''' <summary>
        ''' This stub keeps only the value, in the order added, and returns nothing. The real
        ''' AddWithValue returns the new OleDbParameter.
        ''' </summary>
        Public Sub AddWithValue(parameterName As String, value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Friend Function Sqlite() As Global.Mono.Data.Sqlite.SqliteCommand
            Dim lenh As New Global.Mono.Data.Sqlite.SqliteCommand(CommandText, Connection.Sqlite)
            For Each giatri In Parameters.Values
                lenh.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter() With {.Value = giatri})
            Next
            Return lenh
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using lenh = Sqlite()
                Return lenh.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using lenh = Sqlite()
                Return lenh.ExecuteScalar()
            End Using
        End Function

        ''' <summary>
        ''' In this stub Dispose does nothing, whereas the real OleDbCommand releases its resources.
        ''' Here each SqliteCommand is disposed by the Using block right after it runs.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable
        Private ReadOnly lenh As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            lenh = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Using nap As New Global.Mono.Data.Sqlite.SqliteDataAdapter(lenh.Sqlite())
                Return nap.Fill(dataSet, srcTable)
            End Using
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            Using nap As New Global.Mono.Data.Sqlite.SqliteDataAdapter(lenh.Sqlite())
                Return nap.Fill(dataTable)
            End Using
        End Function

        ''' <summary>
        ''' This Dispose is also empty, while the real adapter's Dispose releases its resources.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
