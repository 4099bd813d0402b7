' Stand-in for the web servers the program reaches over HTTP: the public-address services that
' modDDNS.WhatsmyIP asks (http://myip.dnsomatic.com, http://ifconfig.me/ip, http://icanhazip.com)
' and the download servers of modUpdateApps (http://downloads.example/..., http://tellelio.com/...).
' It works as an HTTP proxy: the program is started with http_proxy=http://127.0.0.1:PUERTO, which
' Mono's WebRequest honours, so each request arrives as "GET http://host/ruta HTTP/1.1".
' - A request to one of the three address services (any path) is answered with the caller's
'   address as text: the remote address of the connection.
' - Any other request is answered with the file CARPETA/ruta (only the path counts, the host is
'   ignored), for example http://downloads.example/status/programs/WELDETOR05/version.txt gives
'   CARPETA/status/programs/WELDETOR05/version.txt, with "200 OK"; a file it lacks gives
'   "404 Not Found".
' One request a connection (Connection: close). It listens on 127.0.0.1 only.
' Start: mono Web.exe PUERTO CARPETA      (for example: mono Web.exe 8080 stubs/Web/www)
Module modWeb

    Private carpetaRaiz As String
    Private ReadOnly serviciosIP() As String = {"myip.dnsomatic.com", "ifconfig.me", "icanhazip.com"}

    Sub Main(ByVal args() As String)
        If args.Length < 2 Then
            Console.WriteLine("Uso: mono Web.exe PUERTO CARPETA")
            Environment.Exit(1)
        End If
        carpetaRaiz = Path.GetFullPath(args(1))
        Dim escucha As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        escucha.Start()
        Console.WriteLine("Web: escuchando en 127.0.0.1:" & args(0) & ", ficheros de " & carpetaRaiz)
        Do
            Dim cliente As TcpClient = escucha.AcceptTcpClient()
            ThreadPool.QueueUserWorkItem(AddressOf AtenderPeticion, cliente)
        Loop
    End Sub

    Private Sub AtenderPeticion(ByVal estado As Object)
        Dim cliente As TcpClient = CType(estado, TcpClient)
        Try
            Using flujo As NetworkStream = cliente.GetStream()
                ' Request line, then the headers up to the blank line (none of them is needed).
                Dim lector As New StreamReader(flujo, Encoding.ASCII)
                Dim peticion As String = lector.ReadLine()
                Dim cabecera As String = lector.ReadLine()
                Do While cabecera IsNot Nothing AndAlso cabecera <> ""
                    cabecera = lector.ReadLine()
                Loop

                Dim direccion As New Uri(peticion.Split(" "c)(1))
                Dim estadoHttp As String = "200 OK"
                Dim cuerpo() As Byte
                If Array.IndexOf(serviciosIP, direccion.Host.ToLower()) >= 0 Then
                    cuerpo = Encoding.ASCII.GetBytes(CType(cliente.Client.RemoteEndPoint, IPEndPoint).Address.ToString())
                Else
                    Dim fichero As String = Path.Combine(carpetaRaiz, Uri.UnescapeDataString(direccion.AbsolutePath).TrimStart("/"c))
                    If File.Exists(fichero) Then
                        cuerpo = File.ReadAllBytes(fichero)
                    Else
                        estadoHttp = "404 Not Found"
                        cuerpo = Encoding.ASCII.GetBytes(estadoHttp)
                    End If
                End If
                Console.WriteLine(peticion & " -> " & estadoHttp)

                Dim cabeceras() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 " & estadoHttp & vbCrLf & _
                    "Content-Length: " & cuerpo.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                flujo.Write(cabeceras, 0, cabeceras.Length)
                flujo.Write(cuerpo, 0, cuerpo.Length)
            End Using
        Catch ex As Exception
            Console.WriteLine("Web: " & ex.Message)
        Finally
            cliente.Close()
        End Try
    End Sub

End Module
