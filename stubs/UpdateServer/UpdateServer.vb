' Stand-in for the update server that Form8 downloads the published version from (the real one
' can't be had here). It listens on the 127.0.0.1 address given first on its command line, for
' example http://127.0.0.1:8765/, and answers every request with a zip built anew, holding
' BC_NEO-main/online_version with the version given second.
Public Module UpdateServer
    Public Sub Main(args As String())
        Dim listener As New HttpListener()
        listener.Prefixes.Add(args(0))
        listener.Start()
        Console.WriteLine("UpdateServer (stand-in) on " & args(0) & " serving version " & args(1))
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim body As Byte() = Archive(args(1))
            context.Response.ContentType = "application/zip"
            context.Response.ContentLength64 = body.Length
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        Loop
    End Sub

    Public Function Archive(version As String) As Byte()
        Using memory As New MemoryStream()
            Using zip As New ZipArchive(memory, ZipArchiveMode.Create, True)
                Using writer As New StreamWriter(zip.CreateEntry("BC_NEO-main/online_version").Open(), New UTF8Encoding(False))
                    writer.Write(version)
                End Using
            End Using
            Return memory.ToArray()
        End Using
    End Function
End Module
