' Stand-in for the station-lists server behind http://lists.example/data/.
' ListsServer.exe <folder> <port>: answers each GET on that port of this machine with the
' file of <folder> named by the last segment of the request's path, and 404 when there is none.
Module Program

    Sub Main(ByVal args As String())
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://+:" & args(1) & "/")
        listener.Start()
        While True
            Dim context As HttpListenerContext = listener.GetContext()
            Dim file As String = IO.Path.Combine(args(0), IO.Path.GetFileName(context.Request.Url.AbsolutePath))
            If IO.File.Exists(file) Then
                Dim data As Byte() = IO.File.ReadAllBytes(file)
                context.Response.OutputStream.Write(data, 0, data.Length)
            Else
                context.Response.StatusCode = 404
            End If
            context.Response.Close()
        End While
    End Sub

End Module
