' Stand-in for the SAPI.SpVoice COM object, which this machine does not have: CreateObject finds
' this class by its ProgId, and Speak writes the phrase to standard output as one line.

<ProgId("SAPI.SpVoice")>
Public Class SpVoice
    Public Sub Speak(ByVal Text As String)
        Console.WriteLine(Text)
    End Sub
End Class
