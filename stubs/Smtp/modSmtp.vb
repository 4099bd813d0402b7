' Stand-in for the mail server smtp.gmail.com that btnEnviarConfigXemail_Click (frmPrincipal.FicherosCorreoServidorGPRS.vb)
' sends through: SmtpClient with EnableSsl on the port of nudPuertoSMTP, so STARTTLS, then AUTH with
' the code's own account, then MAIL FROM / RCPT TO / DATA.
' It speaks the server side of that exchange: 220 greeting; EHLO (STARTTLS before TLS, AUTH LOGIN
' PLAIN after it) and HELO; STARTTLS with the certificate of the .pfx given (setup-smtp.sh makes it,
' for smtp.gmail.com, and makes its CA trusted by Mono); AUTH LOGIN and AUTH PLAIN, accepting any
' credentials, or answering 535 to every login with --refuse; MAIL, RCPT, DATA (dot-unstuffed, up
' to CRLF.CRLF), RSET, NOOP, QUIT. Each message received is written, as the client sent it, to
' CARPETA as a .eml file.
' It listens on 127.0.0.1 only.
' Start: mono Smtp.exe PUERTO CARPETA FICHERO.pfx [--refuse]
Module modSmtp

    Private carpetaCorreo As String
    Private certificado As X509Certificate2
    Private rechazarLogin As Boolean
    Private numeroMensaje As Integer = 0
    ' ISO-8859-1 maps every byte to one character, so the message is saved byte for byte.
    Private ReadOnly codificacion As Encoding = Encoding.GetEncoding(28591)

    Sub Main(ByVal args() As String)
        If args.Length < 3 Then
            Console.WriteLine("Uso: mono Smtp.exe PUERTO CARPETA FICHERO.pfx [--refuse]")
            Environment.Exit(1)
        End If
        carpetaCorreo = Path.GetFullPath(args(1))
        Directory.CreateDirectory(carpetaCorreo)
        certificado = New X509Certificate2(args(2), "")
        rechazarLogin = Array.IndexOf(args, "--refuse") >= 0
        Dim escucha As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        escucha.Start()
        Console.WriteLine("Smtp: escuchando en 127.0.0.1:" & args(0) & ", mensajes en " & carpetaCorreo & If(rechazarLogin, ", rechazando el login", ""))
        Do
            Dim cliente As TcpClient = escucha.AcceptTcpClient()
            ThreadPool.QueueUserWorkItem(AddressOf AtenderCliente, cliente)
        Loop
    End Sub

    Private Sub AtenderCliente(ByVal estado As Object)
        Dim cliente As TcpClient = CType(estado, TcpClient)
        Dim flujo As Stream = cliente.GetStream()
        Dim lector As New StreamReader(flujo, codificacion)
        Dim escritor As New StreamWriter(flujo, codificacion) With {.NewLine = vbCrLf, .AutoFlush = True}
        Dim conTls As Boolean = False
        Dim remitente As String = ""
        Dim destinatarios As New List(Of String)
        Try
            escritor.WriteLine("220 smtp.gmail.com ESMTP")
            Do
                Dim linea As String = lector.ReadLine()
                If linea Is Nothing Then Exit Do
                Dim partes() As String = linea.Split(" "c)
                Select Case partes(0).ToUpper()
                    Case "EHLO"
                        escritor.WriteLine("250-smtp.gmail.com")
                        escritor.WriteLine(If(conTls, "250 AUTH LOGIN PLAIN", "250 STARTTLS"))
                    Case "HELO"
                        escritor.WriteLine("250 smtp.gmail.com")
                    Case "STARTTLS"
                        escritor.WriteLine("220 2.0.0 Ready to start TLS")
                        Dim flujoTls As New SslStream(flujo)
                        flujoTls.AuthenticateAsServer(certificado)
                        flujo = flujoTls
                        lector = New StreamReader(flujo, codificacion)
                        escritor = New StreamWriter(flujo, codificacion) With {.NewLine = vbCrLf, .AutoFlush = True}
                        conTls = True
                        remitente = ""
                        destinatarios.Clear()
                    Case "AUTH"
                        Dim usuario As String = ""
                        If partes(1).ToUpper() = "LOGIN" Then
                            ' Initial response (user) on the command line, or asked for with 334.
                            If partes.Length > 2 Then
                                usuario = partes(2)
                            Else
                                escritor.WriteLine("334 " & Convert.ToBase64String(Encoding.ASCII.GetBytes("Username:")))
                                usuario = lector.ReadLine()
                            End If
                            escritor.WriteLine("334 " & Convert.ToBase64String(Encoding.ASCII.GetBytes("Password:")))
                            lector.ReadLine()
                            usuario = Encoding.UTF8.GetString(Convert.FromBase64String(usuario))
                        ElseIf partes(1).ToUpper() = "PLAIN" Then
                            ' "\0user\0password", on the command line or after an empty 334.
                            Dim datos As String
                            If partes.Length > 2 Then
                                datos = partes(2)
                            Else
                                escritor.WriteLine("334 ")
                                datos = lector.ReadLine()
                            End If
                            usuario = Encoding.UTF8.GetString(Convert.FromBase64String(datos)).Split(ChrW(0))(1)
                        Else
                            escritor.WriteLine("504 5.5.4 Unrecognized authentication type")
                            Continue Do
                        End If
                        Console.WriteLine("Smtp: AUTH " & partes(1).ToUpper() & " de " & usuario & If(rechazarLogin, ": rechazado", ": aceptado"))
                        If rechazarLogin Then
                            escritor.WriteLine("535 5.7.8 Username and Password not accepted")
                        Else
                            escritor.WriteLine("235 2.7.0 Accepted")
                        End If
                    Case "MAIL"
                        remitente = linea.Substring(linea.IndexOf(":") + 1).Trim()
                        destinatarios.Clear()
                        escritor.WriteLine("250 2.1.0 OK")
                    Case "RCPT"
                        destinatarios.Add(linea.Substring(linea.IndexOf(":") + 1).Trim())
                        escritor.WriteLine("250 2.1.5 OK")
                    Case "DATA"
                        escritor.WriteLine("354 Go ahead")
                        Dim mensaje As New StringBuilder()
                        linea = lector.ReadLine()
                        Do While linea IsNot Nothing AndAlso linea <> "."
                            If linea.StartsWith(".") Then linea = linea.Substring(1)
                            mensaje.Append(linea & vbCrLf)
                            linea = lector.ReadLine()
                        Loop
                        Dim fichero As String = Path.Combine(carpetaCorreo, "mensaje-" & Now.ToString("yyyyMMdd-HHmmss") & "-" & Interlocked.Increment(numeroMensaje) & ".eml")
                        File.WriteAllText(fichero, mensaje.ToString(), codificacion)
                        Console.WriteLine("Smtp: mensaje de " & remitente & " para " & String.Join(", ", destinatarios) & " guardado en " & fichero)
                        escritor.WriteLine("250 2.0.0 OK")
                    Case "RSET"
                        remitente = ""
                        destinatarios.Clear()
                        escritor.WriteLine("250 2.0.0 OK")
                    Case "NOOP"
                        escritor.WriteLine("250 2.0.0 OK")
                    Case "QUIT"
                        escritor.WriteLine("221 2.0.0 closing connection")
                        Exit Do
                    Case Else
                        escritor.WriteLine("502 5.5.1 Unrecognized command")
                End Select
            Loop
        Catch ex As Exception
            Console.WriteLine("Smtp: " & ex.Message)
        Finally
            cliente.Close()
        End Try
    End Sub

End Module
