' Stand-in for the speech engine (COM class SAPI.SpVoice), part of the Windows host.
' CreateObject("SAPI.SpVoice") makes it through its ProgId; Speak hands the text to espeak-ng.
Imports System.Runtime.InteropServices

<ProgId("SAPI.SpVoice")>
Public Class SpVoice

    ''' <summary>
    ''' Speaks the text and returns when it has been spoken, as SAPI's Speak does without flags.
    ''' </summary>
    Public Sub Speak(ByVal Text As String)
        Dim info As New Diagnostics.ProcessStartInfo("espeak-ng", "--stdin") With {.UseShellExecute = False, .RedirectStandardInput = True}
        Using espeak As Diagnostics.Process = Diagnostics.Process.Start(info)
            espeak.StandardInput.Write(Text)
            espeak.StandardInput.Close()
            espeak.WaitForExit()
            If espeak.ExitCode <> 0 Then Throw New InvalidOperationException("espeak-ng failed with exit code " & espeak.ExitCode)
        End Using
    End Sub

End Class
