Imports Mono.Data.Sqlite

''' <summary>The program's local SQLite files, as the OleDb stand-in keeps them beside the program.</summary>
Friend Module Database

    ''' <summary>Removes a database file, so that its next use makes it again from its script.</summary>
    Public Sub Fresh(file As String)
        IO.File.Delete(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, file))
    End Sub

    Public Function Row(file As String, sql As String) As Object()
        Using con As New SqliteConnection("Data Source=" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, file))
            con.Open()
            Using cmd As New SqliteCommand(sql, con), reader = cmd.ExecuteReader()
                reader.Read()
                Dim values(reader.FieldCount - 1) As Object
                reader.GetValues(values)
                Return values
            End Using
        End Using
    End Function
End Module
