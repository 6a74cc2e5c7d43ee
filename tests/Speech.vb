Imports System.IO

''' <summary>
''' Keeps what the speech stand-in says on standard output, each line with the text a screen's
''' countdown showed when it was said.
''' </summary>
Friend Class Speech
    Inherits StringWriter
    Implements IDisposable

    Public ReadOnly Said As New List(Of String)
    Private ReadOnly Clock As Func(Of String)
    Private ReadOnly Before As TextWriter = Console.Out

    Public Sub New(clock As Func(Of String))
        Me.Clock = clock
        Console.SetOut(Me)
    End Sub

    Public Overrides Sub WriteLine(value As String)
        If value.StartsWith("spoken: ") Then Said.Add(Clock() & " " & value.Substring(8))
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        Console.SetOut(Before)
        MyBase.Dispose(disposing)
    End Sub
End Class
