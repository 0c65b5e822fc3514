' Stand-in for the Jet OLE DB provider, which Mono does not implement (its System.Data.OleDb only
' throws) and for which no Jet engine exists here. Compiled into the program, these types take the
' place of System.Data's. Each wraps its Mono.Data.Sqlite counterpart, and holds only the members
' that the program calls. The Data Source names an SQLite file, read with '\' as the path
' separator; when it is missing, it is created by running the schema script beside it, of the same
' name with the extension .sql. The Jet SQL that the program writes is translated on the way.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Inner As Mono.Data.Sqlite.SqliteConnection
        Private ReadOnly dataFile As String

        Public Sub New(ByVal connectionString As String)
            dataFile = Text.RegularExpressions.Regex.Match(connectionString, "Data Source=([^;]*)", Text.RegularExpressions.RegexOptions.IgnoreCase).Groups(1).Value.Trim().Replace("\"c, IO.Path.DirectorySeparatorChar)
            Inner = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & dataFile)
        End Sub

        Public Sub Open()
            Dim schema As String = Nothing
            If Not IO.File.Exists(dataFile) Then
                schema = IO.File.ReadAllText(IO.Path.ChangeExtension(dataFile, ".sql"))
            End If
            Inner.Open()
            If schema IsNot Nothing Then
                Using create As New Mono.Data.Sqlite.SqliteCommand(schema, Inner)
                    create.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Inner As Mono.Data.Sqlite.SqliteCommand
        Public ReadOnly Parameters As OleDbParameterCollection

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            Inner = New Mono.Data.Sqlite.SqliteCommand(JetToSqlite(sql), connection.Inner)
            Parameters = New OleDbParameterCollection(Inner.Parameters)
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery()
        End Function

        Public Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Return New OleDbDataReader(Inner.ExecuteReader(behavior))
        End Function

        Public Sub Dispose()
            Inner.Dispose()
        End Sub

        ''' <summary>
        ''' A #date# literal, read month-first as Jet reads it whatever the culture, becomes
        ''' 'yyyy-MM-dd HH:mm:ss' text, and "DELETE * FROM" becomes "DELETE FROM". Text inside '...'
        ''' string literals stays as it is.
        ''' </summary>
        Private Shared Function JetToSqlite(ByVal sql As String) As String
            Return Text.RegularExpressions.Regex.Replace(sql, "'(?:[^']|'')*'|#[^#']*#|DELETE \* FROM", AddressOf Translate, Text.RegularExpressions.RegexOptions.IgnoreCase)
        End Function

        Private Shared Function Translate(ByVal found As Text.RegularExpressions.Match) As String
            If found.Value.StartsWith("'") Then
                Return found.Value
            ElseIf found.Value.StartsWith("#") Then
                Dim value As Date = Date.Parse(found.Value.Trim("#"c), Globalization.CultureInfo.InvariantCulture)
                Return "'" & value.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "'"
            End If
            Return "DELETE FROM"
        End Function
    End Class

    ''' <summary>
    ''' OLE DB binds "?" parameters by their position, so their names are not handed on.
    ''' </summary>
    Public Class OleDbParameterCollection
        Private ReadOnly inner As Mono.Data.Sqlite.SqliteParameterCollection

        Friend Sub New(ByVal parameters As Mono.Data.Sqlite.SqliteParameterCollection)
            inner = parameters
        End Sub

        Public Sub AddWithValue(ByVal name As String, ByVal value As Object)
            inner.Add(New Mono.Data.Sqlite.SqliteParameter() With {.Value = value})
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Inner As Mono.Data.Sqlite.SqliteDataAdapter
        Public ReadOnly SelectCommand As OleDbCommand

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            SelectCommand = New OleDbCommand(sql, connection)
            Inner = New Mono.Data.Sqlite.SqliteDataAdapter(SelectCommand.Inner)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return Inner.Fill(dataSet)
        End Function

        Public Function Update(ByVal table As DataTable) As Integer
            Return Inner.Update(table)
        End Function
    End Class

    ''' <summary>
    ''' Derives the adapter's INSERT, UPDATE and DELETE commands from its SELECT.
    ''' </summary>
    Public Class OleDbCommandBuilder
        Private ReadOnly inner As Mono.Data.Sqlite.SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            inner = New Mono.Data.Sqlite.SqliteCommandBuilder(adapter.Inner)
        End Sub
    End Class

    ''' <summary>
    ''' With CommandBehavior.CloseConnection, closing the reader also closes its connection.
    ''' </summary>
    Public Class OleDbDataReader
        Private ReadOnly inner As Mono.Data.Sqlite.SqliteDataReader

        Friend Sub New(ByVal reader As Mono.Data.Sqlite.SqliteDataReader)
            inner = reader
        End Sub

        Public Function Read() As Boolean
            Return inner.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return inner(name)
            End Get
        End Property

        Public Sub Close()
            inner.Close()
        End Sub
    End Class
End Namespace
