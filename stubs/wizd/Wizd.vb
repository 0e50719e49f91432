' STAND-IN FOR THE WIZD MEDIA SERVER, which is not to be had here. It serves the files of
' skin/tvid under its working folder over HTTP on 127.0.0.1, on the port in WIZD_PORT (8000 when
' unset). "/" gives head.html, each <!--WIZD_INSERT_SERVER_ADDRESS--> is replaced by the address it
' serves on, and a missing file gives 404. It runs until it is ended. The real wizd.exe goes in its
' place on a real setup.

Module Wizd

    Sub Main()
        Dim Port As String = Environment.GetEnvironmentVariable("WIZD_PORT")
        If String.IsNullOrEmpty(Port) Then Port = "8000"
        Dim Address As String = "127.0.0.1:" & Port
        ' The pages are written in iso-8859-1, which maps every byte to one character and back.
        Dim Latin1 As Encoding = Encoding.GetEncoding(28591)

        Dim Listener As New HttpListener()
        Listener.Prefixes.Add("http://" & Address & "/")
        Listener.Start()
        Console.WriteLine("wizd stand-in serving skin/tvid on http://" & Address & "/")

        Do
            Dim Context As HttpListenerContext = Listener.GetContext()
            Dim Name As String = Uri.UnescapeDataString(Context.Request.Url.AbsolutePath).TrimStart("/"c)
            If Name = "" Then Name = "head.html"
            Dim FilePath As String = Path.Combine("skin", "tvid", Name)

            Dim Body As Byte()
            If File.Exists(FilePath) Then
                Body = Latin1.GetBytes(Latin1.GetString(File.ReadAllBytes(FilePath)).Replace("<!--WIZD_INSERT_SERVER_ADDRESS-->", Address))
                Context.Response.ContentType = "text/html; charset=iso-8859-1"
            Else
                Context.Response.StatusCode = 404
                Body = Latin1.GetBytes("404 Not Found")
            End If
            Context.Response.ContentLength64 = Body.Length
            Context.Response.OutputStream.Write(Body, 0, Body.Length)
            Context.Response.Close()
        Loop
    End Sub

End Module
