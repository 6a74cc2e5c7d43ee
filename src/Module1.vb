' Prints the letters A to Q once each, in random order.
Imports System
Imports System.Collections.Generic

Public Module Module1
    Public Sub Main()

Dim listOne As New List(Of String)()
listOne.Add("A")
listOne.Add("B")
listOne.Add("C")
listOne.Add("D")
listOne.Add("E")
listOne.Add("F")
listOne.Add("G")
listOne.Add("H")
listOne.Add("I")
listOne.Add("J")
listOne.Add("K")
listOne.Add("L")
listOne.Add("M")
listOne.Add("N")
listOne.Add("O")
listOne.Add("P")
listOne.Add("Q")
Dim r As Integer
Randomize()
Do While listOne.Count > 0
    ' Rnd gives a value in [0,1), so with 17 items a draw of 0.5 picks index 8 ("I"), which is
    ' then removed so it cannot repeat.
    r = Math.Floor(Rnd(1) * listOne.Count)
    Console.WriteLine(listOne(r))
    listOne.RemoveAt(r)
Loop
End Sub
End Module
