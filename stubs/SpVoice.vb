''' <summary>
''' Stand-in for the Windows speech voice (SAPI.SpVoice): Speak hands the text to espeak-ng and
''' waits until it has been spoken.
''' </summary>
<Runtime.InteropServices.ProgId("SAPI.SpVoice")>
Public Class SpVoice
    Public Sub Speak(Text As String)
        Process.Start("espeak-ng", """" & Text & """").WaitForExit()
    End Sub
End Class
