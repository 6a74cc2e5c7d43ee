' Stand-in for the Access database engine (PROVIDER=Microsoft.ACE.OLEDB.12.0), which is Windows
' only; Mono's System.Data.OleDb throws in its constructor. This module, compiled into the program,
' takes the place of the OleDb classes the forms call and hands the work to SQLite through Mono's
' Mono.Data.Sqlite. The connection string's Data Source names an SQLite file; when that file does
' not exist yet it is made from the .sql script of the same name beside it.
Imports Mono.Data.Sqlite

Public Module OleDb

    Public Class OleDbConnection
        Private _connectionString As String = ""
        Private _sqlite As SqliteConnection

        Public Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = value
                _sqlite = Nothing
            End Set
        End Property

        ''' <summary>The SQLite connection behind this one, made on first use.</summary>
        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                If _sqlite Is Nothing Then
                    Dim path As String = DataSource()
                    Dim script As String = IO.Path.ChangeExtension(path, ".sql")
                    Dim isNew As Boolean = Not IO.File.Exists(path)
                    _sqlite = New SqliteConnection("Data Source=" & path)
                    If isNew AndAlso IO.File.Exists(script) Then
                        _sqlite.Open()
                        Using create As New SqliteCommand(IO.File.ReadAllText(script), _sqlite)
                            create.ExecuteNonQuery()
                        End Using
                        _sqlite.Close()
                    End If
                End If
                Return _sqlite
            End Get
        End Property

        Private Function DataSource() As String
            For Each part As String In _connectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    Return pair(1).Trim()
                End If
            Next
            Throw New InvalidOperationException("The connection string names no Data Source.")
        End Function

        Public Sub Open()
            If Sqlite.State <> ConnectionState.Open Then Sqlite.Open()
        End Sub

        Public Sub Close()
            If _sqlite IsNot Nothing Then _sqlite.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Adapter As SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal connection As OleDbConnection)
            Adapter = New SqliteDataAdapter(selectCommandText, connection.Sqlite)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Adapter.Fill(dataSet, srcTable)
        End Function

        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Adapter.Update(dataSet, srcTable)
        End Function
    End Class

    Public Class OleDbCommandBuilder
        Private ReadOnly _builder As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            _builder = New SqliteCommandBuilder(adapter.Adapter)
        End Sub
    End Class
End Module
