' Stand-in for the speech engine (SAPI.SpVoice), a Windows COM device that this machine does not
' have. CreateObject("Sapi.Spvoice") makes this class by its ProgId; Speak writes the text it would
' have said to standard output.
<System.Runtime.InteropServices.ProgId("SAPI.SpVoice")>
Public Class SpVoice
    Public Sub Speak(ByVal text As String)
        Console.WriteLine("spoken: " & text)
    End Sub
End Class
