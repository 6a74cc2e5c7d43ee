Imports System.Data.SqlClient

''' <summary>Reads the SQL Server stand-in's catalog, as the program's own connections reach it.</summary>
Friend Module OnlineScores

    Public Function Scalar(sql As String) As Object
        Using con As New SqlConnection("Data Source=sqlserver.example; Initial Catalog=MathsTestResults; User ID=test; Password='test'; ")
            con.Open()
            Return New SqlCommand(sql, con).ExecuteScalar()
        End Using
    End Function

    ''' <summary>The labels of one leaderboard column: the top one, then the nine below it numbered on from first.</summary>
    Public Function Column(top As String, rest As String, Optional first As Integer = 1) As IEnumerable(Of String)
        Return {top}.Concat(Enumerable.Range(first, 9).Select(Function(i) rest & i))
    End Function

    ''' <summary>A board's ten rows as "name score".</summary>
    Public Function Rows(leaderboard As Form, names As IEnumerable(Of String), scores As IEnumerable(Of String)) As IEnumerable(Of String)
        Return names.Zip(scores, Function(name, score) Screens.Part(leaderboard, name).Text & " " & Screens.Part(leaderboard, score).Text)
    End Function

    ''' <summary>The numbers shown by the named labels of a form.</summary>
    Public Function Numbers(screen As Form, names As IEnumerable(Of String)) As Integer()
        Return names.Select(Function(name) CInt(screen.Controls.Find(name, True).Single().Text)).ToArray()
    End Function
End Module
