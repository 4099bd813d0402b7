''' <summary>
''' Enviar Email: la configuración abierta va como correo a smtp.gmail.com, que en esta máquina es
''' el stand-in stubs/Smtp (setup-smtp.sh lo apunta a 127.0.0.1 y hace confiable su certificado).
''' </summary>
<Collection("Programa")>
Public Class PruebasCorreo

    ' nudPuertoSMTP no pasa de 999.
    Private Const PuertoSmtp As Integer = 926
    ''' <summary>
    ''' Passed to the Smtp process as its third argument, after the port and the mailbox folder.
    ''' Nothing in these tests writes this file, so it has to be in place before any server starts.
    ''' </summary>
    Private Const Certificado As String = "/var/tmp/weldetor-smtp/smtp.gmail.com.pfx"

    ''' <summary>Arranca el stand-in SMTP con un buzón nuevo; devuelve la carpeta del buzón.</summary>
    Private Shared Function ArrancarSmtp(ByRef proceso As Diagnostics.Process, ParamArray opciones() As String) As String
        ' A new GUID-named folder on each call keeps every test's saved mail apart, so the later
        ' search for *.eml files only sees messages from this run. The folder is not created here;
        ' it is handed to the server as its second argument.
        Dim buzon As String = Path.Combine(Path.GetTempPath(), "weldetor-correo-" & Guid.NewGuid().ToString("N"))
        ' Arguments are the port, the mailbox folder and the certificate, then any extra options
        ' such as "--refuse". Programa.Arrancar also registers the process to be killed at process
        ' exit.
        proceso = Programa.Arrancar("Smtp", {CStr(PuertoSmtp), buzon, Certificado}.Concat(opciones).ToArray())
        Programa.EsperarPuerto(PuertoSmtp)
        Return buzon
    End Function

    ''' <summary>Abre la configuración de ejemplo y rellena los datos del correo como el usuario.</summary>
    Private Shared Sub PrepararEnvio(identificador As String)
        ' Loads the sample configuration through the Open dialog first, so the form holds its
        ' parameters before the mail fields are filled. The body check in the send test is built
        ' from this same file.
        PruebasFicheros.AbrirFichero(PruebasFicheros.Configuracion)
        Programa.Ui(Sub()
                        Programa.Ctl(Of Control)("txtIdentificadorBaliza").Text = identificador
                        Programa.Ctl(Of Control)("txtFrom").Text = "Tecnico de guardia"
                        Programa.Ctl(Of Control)("txtEmailFrom").Text = "tecnico@correo.example"
                        Programa.Ctl(Of Control)("txtDestinatarioEmail").Text = "central@correo.example"
                        ' Must equal the port the Smtp process listens on, which is why PuertoSmtp
                        ' stays under the 999 ceiling of this control.
                        Programa.Ctl(Of NumericUpDown)("nudPuertoSMTP").Value = PuertoSmtp
                    End Sub)
    End Sub

    ''' <summary>
    ''' Read on the UI thread. Every case checks that the caption is back to "Enviar Email" after
    ''' success, a validation refusal or a server error.
    ''' </summary>
    Private Shared Function TextoBoton() As String
        Return Programa.Ui(Function() Programa.Ctl(Of Control)("btnEnviarConfigXemail").Text)
    End Function

    <Fact>
    Public Sub EnviarEmailMandaLaConfiguracionAbierta()
        Programa.Limpiar()
        Dim smtp As Diagnostics.Process = Nothing
        Dim buzon As String = ArrancarSmtp(smtp)
        Try
            PrepararEnvio("BZ-VLC-042")
            Programa.Pulsar("btnEnviarConfigXemail")
            ' Sending completes asynchronously, so the test polls for up to 60 s until the dialog
            ' timer has recorded a message box.
            Assert.True(Programa.Esperar(Function() Programa.MensajesVistos().Length > 0, 60))
            Assert.Equal({"Mensaje enviado corréctamente"}, Programa.MensajesVistos())
            Assert.Equal("Enviar Email", TextoBoton())

            ' El mensaje guardado: cabeceras hasta la línea vacía, y el cuerpo en base64 (UTF-8).
            Dim mensaje As String = File.ReadAllText(Directory.GetFiles(buzon, "*.eml").Single())
            ' Splits once, at the first blank line. The count of 2 keeps any later blank lines
            ' inside the body part.
            Dim partes() As String = mensaje.Split({vbCrLf & vbCrLf}, 2, StringSplitOptions.None)
            Dim cabeceras() As String = partes(0).Split({vbCrLf}, StringSplitOptions.None)
            Assert.Contains("Subject: BZ-VLC-042/17", cabeceras)
            Assert.Contains("From: ""Tecnico de guardia"" <tecnico@correo.example>", cabeceras)
            Assert.Contains("To: central@correo.example", cabeceras)
            Dim cuerpo As String = Text.Encoding.UTF8.GetString(Convert.FromBase64String(partes(1)))
            Dim esperado As New List(Of String) From {"MFGSM05"}
            Dim parametros() As String = File.ReadAllLines(PruebasFicheros.Configuracion)
            For i As Integer = 0 To parametros.Length - 1
                esperado.Add(Format(i, "000") & "#" & parametros(i) & "#")
            Next
            ' The whole body is compared, so line order, separators and the final CRLF must all
            ' match.
            Assert.Equal(String.Join(vbCrLf, esperado) & vbCrLf, cuerpo)
        Finally
            Programa.Parar(smtp)
        End Try
    End Sub

    <Fact>
    Public Sub SinIdentificadorOConLoginRechazadoNoSeEnvia()
        Programa.Limpiar()
        Dim smtp As Diagnostics.Process = Nothing
        ' The "--refuse" option is given to this server. Only the third case below reaches it, and
        ' that case must leave the mailbox without files.
        Dim buzon As String = ArrancarSmtp(smtp, "--refuse")
        Try
            ' An empty identifier is refused before any connection. The message is already there
            ' when Pulsar returns, so no wait is needed.
            PrepararEnvio("")
            Programa.Pulsar("btnEnviarConfigXemail")
            Assert.Equal({"Falta información"}, Programa.MensajesVistos())
            Assert.Equal("Enviar Email", TextoBoton())

            ' Sin destinatario el mensaje no se puede formar: el botón vuelve a "Enviar Email".
            Programa.Limpiar()
            PrepararEnvio("BZ-VLC-042")
            ' PrepararEnvio has just filled the recipient, so it is cleared afterwards to build a
            ' message with no To address.
            Programa.Ui(Sub() Programa.Ctl(Of Control)("txtDestinatarioEmail").Text = "")
            Programa.Pulsar("btnEnviarConfigXemail")
            ' Single() also asserts that exactly one message box was shown.
            Assert.StartsWith("Error al enviar el correo electrónico: ", Programa.MensajesVistos().Single())
            Assert.Equal("Enviar Email", TextoBoton())

            Programa.Limpiar()
            PrepararEnvio("BZ-VLC-042")
            Programa.Pulsar("btnEnviarConfigXemail")
            ' This is the only case that talks to the server, so it is the only one that polls for
            ' the result.
            Assert.True(Programa.Esperar(Function() Programa.MensajesVistos().Length > 0, 60))
            Assert.StartsWith("Envio cancelado con error " & vbCrLf, Programa.MensajesVistos().Single())
            Assert.Equal("Enviar Email", TextoBoton())
            Assert.Empty(Directory.GetFiles(buzon))
        Finally
            ' Killed in Finally so port 926 is free for the next test. Parar ignores errors and
            ' waits up to 5 s for the exit.
            Programa.Parar(smtp)
        End Try
    End Sub

End Class
