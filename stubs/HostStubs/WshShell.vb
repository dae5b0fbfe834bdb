' Stand-in for the Windows Script Host shell (COM class WScript.Shell), part of the Windows host.
' CreateObject("WScript.Shell") makes it through its ProgId. Only shortcuts are made: Save writes
' the fields as text, in the [InternetShortcut] manner of a .url file, one per line.
Imports System.Runtime.InteropServices

<ProgId("WScript.Shell")>
Public Class WshShell

    Public Function CreateShortcut(ByVal PathLink As String) As WshShortcut
        If Not (PathLink.EndsWith(".lnk", StringComparison.OrdinalIgnoreCase) OrElse PathLink.EndsWith(".url", StringComparison.OrdinalIgnoreCase)) Then
            Throw New ArgumentException("A shortcut's path must end in .lnk or .url: """ & PathLink & """")
        End If
        Return New WshShortcut(PathLink)
    End Function

End Class

Public Class WshShortcut

    Private ReadOnly fullName As String

    Public Property Description As String = ""
    Public Property TargetPath As String = ""
    Public Property WindowStyle As Integer = 1
    Public Property WorkingDirectory As String = ""
    Public Property IconLocation As String = ""

    Friend Sub New(ByVal pathLink As String)
        fullName = pathLink
    End Sub

    Public Sub Save()
        File.WriteAllLines(fullName, {"[InternetShortcut]", "TargetPath=" & TargetPath, "WorkingDirectory=" & WorkingDirectory,
                                      "IconLocation=" & IconLocation, "Description=" & Description, "WindowStyle=" & WindowStyle})
    End Sub

End Class
