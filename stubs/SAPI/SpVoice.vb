''' <summary>
''' Stand-in for the Windows speech engine's voice (the SAPI.SpVoice COM object), which this
''' machine does not have. CreateObject("SAPI.spvoice") finds this class by its ProgId; Speak writes
''' what would be spoken on standard output instead of saying it.
''' </summary>
<ComVisible(True), ProgId("SAPI.spvoice")>
Public Class SpVoice
    Public Function Speak(ByVal Text As String) As Integer
        Console.WriteLine("SAPI.spvoice: " & Text)
        Return 0
    End Function
End Class
