' Stand-in for System.Data.OleDb with the Access engine (Provider=Microsoft.ACE.OLEDB.12.0) behind
' it, which Mono lacks: only the members that administrador and ventas call. The work is handed on
' to SQLite (Mono.Data.Sqlite), in the file the Data Source names. As the Access engine does, it
' binds "?" and "@name" placeholders by position, takes "DELETE * FROM", and drops the trailing
' spaces of text values. A missing database is created from the .sql file of the same name beside it.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As Mono.Data.Sqlite.SqliteConnection

        Public Sub New(connectionString As String)
            Dim datos As New Common.DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Dim archivo As String = CStr(datos("Data Source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
            Sqlite = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & archivo)
            If Not IO.File.Exists(archivo) Then
                Sqlite.Open()
                Dim crear As New Mono.Data.Sqlite.SqliteCommand(IO.File.ReadAllText(IO.Path.ChangeExtension(archivo, ".sql")), Sqlite)
                crear.ExecuteNonQuery()
                Sqlite.Close()
            End If
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Valores As New List(Of Object)

        ' Only the order counts, as with OLE DB; the name is not used.
        Public Sub AddWithValue(parameterName As String, value As Object)
            Valores.Add(value)
        End Sub

        Public Sub Clear()
            Valores.Clear()
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandType As CommandType
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(commandText As String, connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        ' The same statement for SQLite: the placeholders outside quotes become @p1, @p2... in
        ' order, each bound to the parameter in that position.
        Friend Function ParaSqlite() As Mono.Data.Sqlite.SqliteCommand
            Dim n As Integer = 0
            Dim sql As String = Text.RegularExpressions.Regex.Replace(CommandText, "'[^']*'|\?|@\w+",
                Function(m)
                    If m.Value.StartsWith("'") Then Return m.Value
                    n += 1
                    Return "@p" & n
                End Function)
            sql = Text.RegularExpressions.Regex.Replace(sql, "DELETE\s+\*\s+FROM", "DELETE FROM", Text.RegularExpressions.RegexOptions.IgnoreCase)
            Dim comando As New Mono.Data.Sqlite.SqliteCommand(sql, Connection.Sqlite)
            For i As Integer = 0 To Parameters.Valores.Count - 1
                Dim valor As Object = Parameters.Valores(i)
                If TypeOf valor Is String Then valor = CStr(valor).TrimEnd(" "c)
                comando.Parameters.AddWithValue("@p" & (i + 1), valor)
            Next
            Return comando
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return ParaSqlite().ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            Return ParaSqlite().ExecuteScalar()
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ParaSqlite().ExecuteReader())
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly lector As Mono.Data.Sqlite.SqliteDataReader

        Friend Sub New(lector As Mono.Data.Sqlite.SqliteDataReader)
            Me.lector = lector
        End Sub

        Public Function Read() As Boolean
            Return lector.Read()
        End Function

        Default Public ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return lector(ordinal)
            End Get
        End Property

        Public Sub Close()
            lector.Close()
        End Sub
    End Class

    ' Fill opens a closed connection and closes it again, and leaves an open one open.
    Public Class OleDbDataAdapter
        Public ReadOnly Property SelectCommand As OleDbCommand

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(dataSet As DataSet) As Integer
            Return New Mono.Data.Sqlite.SqliteDataAdapter(SelectCommand.ParaSqlite()).Fill(dataSet)
        End Function

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Return New Mono.Data.Sqlite.SqliteDataAdapter(SelectCommand.ParaSqlite()).Fill(dataSet, srcTable)
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            Return New Mono.Data.Sqlite.SqliteDataAdapter(SelectCommand.ParaSqlite()).Fill(dataTable)
        End Function
    End Class

End Namespace
