' Stand-in for the update server (updates.example) and the speed-test server (speedtest.example),
' which cannot be reached here: serves the files of the folder given as its argument over https on
' port 443, for both names. standin-servers.sh makes the certificate and starts it.
Imports System.IO
Imports System.Net

Module Program

    Sub Main(ByVal args As String())
        Dim root As String = Path.GetFullPath(args(0))
        Dim listener As New HttpListener()
        listener.Prefixes.Add("https://*:443/")
        listener.Start()
        Console.WriteLine("Serving " & root & " on https://*:443/")
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Dim file As String = Path.Combine(root, Uri.UnescapeDataString(context.Request.Url.AbsolutePath.TrimStart("/"c)))
                If IO.File.Exists(file) Then
                    Dim data As Byte() = IO.File.ReadAllBytes(file)
                    context.Response.ContentLength64 = data.Length
                    context.Response.OutputStream.Write(data, 0, data.Length)
                Else
                    context.Response.StatusCode = 404
                End If
                context.Response.Close()
            Catch ex As Exception
                ' A client that went away mid-answer ends only its own request.
                Console.WriteLine(ex.Message)
            End Try
        Loop
    End Sub

End Module
