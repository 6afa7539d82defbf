' Stand-in for the program's update site, which cannot be reached from here: a small web server at
' a port of this machine that answers each GET with the file at the request's path under a folder,
' or 404. The program reaches it unchanged through http_proxy=http://127.0.0.1:PORT, so the request
' names the site's own host: the prefix takes any host name.
' Usage: mono UpdateSite.exe PORT FOLDER
Module Program
    Sub Main(ByVal args As String())
        Dim carpeta As String = Path.GetFullPath(args(1))
        Dim servidor As New HttpListener()
        servidor.Prefixes.Add("http://*:" & args(0) & "/")
        servidor.Start()
        Console.WriteLine("Sirviendo " & carpeta & " en el puerto " & args(0))
        Do
            Dim contexto As HttpListenerContext = servidor.GetContext()
            Dim archivo As String = Path.GetFullPath(Path.Combine(carpeta, contexto.Request.Url.AbsolutePath.TrimStart("/"c)))
            If File.Exists(archivo) Then
                Dim datos As Byte() = File.ReadAllBytes(archivo)
                contexto.Response.OutputStream.Write(datos, 0, datos.Length)
            Else
                contexto.Response.StatusCode = 404
            End If
            contexto.Response.Close()
        Loop
    End Sub
End Module
