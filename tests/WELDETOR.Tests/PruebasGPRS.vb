''' <summary>
''' Pestaña Conexión, GPRS: el servidor (classServidor) y la pasarela (clsCliente) del programa con
''' la estación y la pasarela de stubs/ en 127.0.0.1, como los usa el técnico.
''' </summary>
<Collection("Programa")>
Public Class PruebasGPRS
    Implements IDisposable

    ''' <summary>
    ''' Shared so the count carries across tests, since xUnit builds a new instance for each test.
    ''' Each server or gateway start adds one before using it, so the first one listens on 17100 + 1
    ''' = 17101 and no two starts in a run share a port.
    ''' </summary>
    Private Shared mvarPuerto As Integer = 17100
    ''' <summary>
    ''' The six GPRS action buttons. Conectada requires every one of them enabled, and Reposo
    ''' requires every one disabled.
    ''' </summary>
    Private Shared ReadOnly BotonesGPRS() As String = {"btnLeerParametrosXgprs", "btnEscribirParametrosXgprs", "btnUploadConfigMF12", "btnDownloadConfigMF12", "btnLeerLogRemoto", "btnResetLogRemoto"}
    Private Shared ReadOnly Parametros As String = Path.Combine(Programa.Raiz, "stubs", "Estacion", "parametros.mfg")
    ''' <summary>
    ''' Every station and gateway process started through Arrancar is kept here, so Dispose can stop
    ''' them even when an assertion ends the test early.
    ''' </summary>
    Private ReadOnly Procesos As New List(Of Diagnostics.Process)
    ''' <summary>
    ''' Holds the value nudElementosXlectura had before the test, so Dispose can put it back.
    ''' </summary>
    Private ReadOnly mvarElementos As Integer

    ' Bloques de 30 (el máximo) para que las lecturas sean rápidas.
    Public Sub New()
        Programa.IniciarWeb()
        ' Read before it is set to 30, otherwise the value Dispose restores would be the test's
        ' own.
        mvarElementos = Programa.Ui(Function() Programa.Ctl(Of DevComponents.Editors.IntegerInput)("nudElementosXlectura").Value)
        Programa.Ui(Sub() Programa.Ctl(Of DevComponents.Editors.IntegerInput)("nudElementosXlectura").Value = 30)
        ' Clears what setup left behind, so later checks of MensajesVistos only see messages from
        ' the test itself.
        Programa.Limpiar()
    End Sub

    ' Deja el formulario en reposo aunque la prueba falle.
    Public Sub Dispose() Implements IDisposable.Dispose
        Programa.Ui(Sub()
                        ' The form closes its GPRS link first, then the processes are stopped. A
                        ' still-running server or gateway is therefore shut from the program's
                        ' side.
                        Programa.Llamar("CierreConexionGPRS")
                        Programa.Ctl(Of DevComponents.Editors.IntegerInput)("nudElementosXlectura").Value = mvarElementos
                    End Sub)
        Procesos.ForEach(AddressOf Programa.Parar)
        Programa.Limpiar()
    End Sub

#Region "Ayudas"

    Private Shared Function Texto(nombre As String) As String
        ' Controls are read through Programa.Ui because WinForms controls belong to the interface
        ' thread.
        Return Programa.Ui(Function() Programa.Ctl(Of Control)(nombre).Text)
    End Function

    Private Shared Sub PonerTexto(nombre As String, valor As String)
        Programa.Ui(Sub() Programa.Ctl(Of Control)(nombre).Text = valor)
    End Sub

    Private Shared Function Habilitados() As Boolean()
        ' The flags come back in BotonesGPRS order, one per button.
        Return Programa.Ui(Function() BotonesGPRS.Select(Function(b) Programa.Ctl(Of Control)(b).Enabled).ToArray())
    End Function

    ' Color del centro de la luz de estado (las imágenes de los recursos son objetos nuevos en cada llamada).
    Private Shared Function Color(imagen As Drawing.Image) As Drawing.Color
        ' The cast requires the image to be a Bitmap. The pixel is the integer centre, so a 32x32
        ' image is sampled at (16,16).
        Dim b As Drawing.Bitmap = CType(imagen, Drawing.Bitmap)
        Return b.GetPixel(b.Width \ 2, b.Height \ 2)
    End Function

    Private Shared Function Luz() As Drawing.Color
        ' Reads the background image of the status light, not its foreground Image.
        Return Programa.Ui(Function() Color(Programa.Ctl(Of PictureBox)("pboxEstadoConexionGPRS").BackgroundImage))
    End Function

    ' La clave sólo se ve en el mensaje: cadRecursos(175) & vbCrLf & cadRecursos(176) & clave.
    Private Shared Function Clave() As String
        ' Last picks the newest message carrying the key prefix. It throws
        ' InvalidOperationException if no such message has been seen yet.
        Dim m As String = Programa.MensajesVistos().Last(Function(x) x.Contains(cadRecursos(176)))
        ' Returns everything after the first occurrence of cadRecursos(176) in that message. For a
        ' message ending in cadRecursos(176) & "4821", the result is "4821".
        Return m.Substring(m.IndexOf(cadRecursos(176)) + cadRecursos(176).Length)
    End Function

    Private Function Arrancar(nombre As String, ParamArray args() As String) As Diagnostics.Process
        Dim p As Diagnostics.Process = Programa.Arrancar(nombre, args)
        ' Registering before returning ties the process to this test's Dispose.
        Procesos.Add(p)
        Return p
    End Function

    Private Function Estacion(puerto As Integer, clave As String, opciones() As String) As Diagnostics.Process
        ' The station gets the parameter table, "--gprs", host, port and key in that order. Extra
        ' options such as "--chkmal", "--mudo" or "--mf12" with a file follow after them.
        Return Arrancar("Estacion", {Parametros, "--gprs", "127.0.0.1", CStr(puerto), clave}.Concat(opciones).ToArray())
    End Function

    Private Shared Function Conectada() As Boolean
        ' Connected means a green light and all six GPRS buttons enabled at once. Either alone is
        ' not enough.
        Return Luz() = Color(Global.WELDETOR.My.Resources.Resources.verde) AndAlso Habilitados().All(Function(h) h)
    End Function

    Private Shared Function Escucha(puerto As Integer) As Boolean
        Try
            ' A successful TCP connect means something still listens on the port. The client is
            ' closed straight away by Using.
            Using c As New Net.Sockets.TcpClient("127.0.0.1", puerto)
                Return True
            End Using
        Catch ex As Exception
            ' Any failure to connect, refused or otherwise, counts as not listening.
            Return False
        End Try
    End Function

    ' Inicia el servidor en un puerto nuevo; devuelve el puerto.
    Private Shared Function IniciarServidor() As Integer
        mvarPuerto += 1
        ' The port is set before the start button is pressed, so the server binds the new number.
        Programa.Ui(Sub() Programa.Ctl(Of DevComponents.Editors.IntegerInput)("nudServerPort").Value = mvarPuerto)
        Programa.Pulsar("btnStartServerGPRS")
        Return mvarPuerto
    End Function

    ' Servidor iniciado y estación (con las opciones dadas) conectada con la clave mostrada.
    Private Function ConectarServidor(ParamArray opciones() As String) As Diagnostics.Process
        Dim puerto As Integer = IniciarServidor()
        ' The key must be read right after the start, because it only appears in the start
        ' message.
        Dim p As Diagnostics.Process = Estacion(puerto, Clave(), opciones)
        Assert.True(Programa.Esperar(AddressOf Conectada), "La estación no se conecta al servidor")
        ' Messages from starting and connecting are dropped, so the caller's assertions see only
        ' what follows.
        Programa.Limpiar()
        Return p
    End Function

    ' Pasarela arrancada y programa conectado a ella; devuelve el puerto.
    Private Function ConectarPasarela() As Integer
        mvarPuerto += 1
        ' The gateway stub takes just the port to listen on.
        Arrancar("Pasarela", CStr(mvarPuerto))
        ' Waits for the gateway to listen; otherwise the connect button could try before the
        ' socket exists.
        Programa.EsperarPuerto(mvarPuerto)
        Programa.Ui(Sub()
                        Programa.Ctl(Of DevComponents.Editors.IpAddressInput)("txtDireccionPasarelaGRPS").Value = "127.0.0.1"
                        ' The gateway port goes into the same nudServerPort field the server uses.
                        ' The station then connects to that same port.
                        Programa.Ctl(Of DevComponents.Editors.IntegerInput)("nudServerPort").Value = mvarPuerto
                    End Sub)
        Programa.Pulsar("btnConectarPasarelaGPRS")
        Return mvarPuerto
    End Function

    Private Shared Function Reposo() As Boolean
        ' Rest state: red light, no GPRS button enabled, both start buttons tagged "START", port
        ' field editable, status label showing cadRecursos(183), serial read enabled and Cancel
        ' disabled.
        Return Luz() = Color(Global.WELDETOR.My.Resources.Resources.rojo) AndAlso Not Habilitados().Any(Function(h) h) AndAlso
            Programa.Ui(Function() CStr(Programa.Ctl(Of Control)("btnStartServerGPRS").Tag) = "START" AndAlso Programa.Ctl(Of Control)("btnStartServerGPRS").Enabled AndAlso
                            CStr(Programa.Ctl(Of Control)("btnConectarPasarelaGPRS").Tag) = "START" AndAlso Programa.Ctl(Of Control)("nudServerPort").Enabled AndAlso
                            Programa.Ctl(Of Control)("lblEstadoConexion").Text = cadRecursos(183) AndAlso
                            Programa.Ctl(Of Control)("btnLeerSerialJSON").Enabled AndAlso Not Programa.Ctl(Of Control)("btnCancelar").Enabled)
    End Function

    ' Descarga la configuración MF12 al fichero dado (si se llega a guardar).
    Private Shared Sub DescargarMF12(fichero As String)
        ' The old file is deleted first, so File.Exists afterwards reflects only this download.
        File.Delete(fichero)
        Programa.Limpiar()
        ' The file name is queued before the click, so it is the one handed to the download when
        ' it saves.
        Programa.Ficheros.Enqueue(fichero)
        Programa.Pulsar("btnDownloadConfigMF12")
    End Sub

    ' 255 XOR cada valor menos el último, la regla que comprueba la descarga.
    Private Shared Function ChecksumMF12(valores As String()) As Integer
        Dim crc As Integer = 255
        For i As Integer = 0 To valores.Length - 2
            ' The last value is the checksum itself and is left out. For {"1","2","3",c}: 255 xor
            ' 1 = 254, xor 2 = 252, xor 3 = 255. CInt throws on a non-numeric value.
            crc = crc Xor CInt(valores(i))
        Next
        Return crc
    End Function

    ' Los 15 contadores que muestra lblResultadosLog, tras su texto cadRecursos(210 + i).
    Private Shared Function Contadores() As String()
        Dim lineas() As String = Texto("lblResultadosLog").Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        ' Exactly 15 non-empty lines are required before prefixes are stripped.
        Assert.Equal(15, lineas.Length)
        Return lineas.Select(Function(l, i) l.Substring(cadRecursos(210 + i).Length)).ToArray()
    End Function

#End Region

    <Fact>
    Public Sub IniciarServidorMuestraLaClaveLaEstacionConectaYDetenerVuelveAlReposo()
        Dim puerto As Integer = IniciarServidor()
        Dim claveMostrada As String = Clave()
        ' The shown key must be exactly four digits.
        Assert.Matches("^\d{4}$", claveMostrada)
        Assert.Equal(cadRecursos(173) & "127.0.0.1", Texto("lblIPpublica"))
        ' Amber marks a server that is waiting for its station.
        Assert.Equal(Color(Global.WELDETOR.My.Resources.Resources.Amarillo), Luz())
        Dim cuenta As String = Texto("lblTimeoutComunicaciones")
        ' The countdown text must change within the wait, which shows the timer is running.
        Assert.True(Programa.Esperar(Function() Texto("lblTimeoutComunicaciones") <> cuenta, 10), "La cuenta atrás no corre")

        Dim p As Diagnostics.Process = Estacion(puerto, claveMostrada, {})
        Assert.True(Programa.Esperar(AddressOf Conectada), "La estación no se conecta con la clave")

        Programa.Limpiar()
        ' Pressing the start button while the server is running stops it, and no message may
        ' appear.
        Programa.Pulsar("btnStartServerGPRS")
        Assert.Empty(Programa.MensajesVistos())
        Assert.True(Reposo())
        ' The station stub exits once the server drops the link; ten seconds are allowed for that.
        Assert.True(p.WaitForExit(10000), "El servidor no cierra el enlace con la estación")
        Assert.False(Escucha(puerto))
    End Sub

    <Fact>
    Public Sub ElServidorSeCierraConClaveErroneaEstacionPerdidaOTiempoAgotado()
        Dim puerto As Integer = IniciarServidor()
        ' The "x" prefix makes the key wrong while keeping the real digits.
        Dim p As Diagnostics.Process = Estacion(puerto, "x" & Clave(), {})
        Assert.True(p.WaitForExit(15000), "Con una clave errónea el servidor no cierra el enlace")
        Assert.True(Programa.Esperar(AddressOf Reposo, 5))

        ' The station process is killed while connected, so the server sees its station disappear.
        Programa.Parar(ConectarServidor())
        Assert.True(Programa.Esperar(AddressOf Reposo, 10), "El servidor no vuelve al reposo al irse la estación")
        Assert.Empty(Programa.MensajesVistos())

        Programa.Limpiar()
        ' El formulario no baja de 1 minuto: la cuenta atrás se acorta a 2 segundos.
        puerto = IniciarServidor()
        ' The timeout field is shortened after the start, on the interface thread.
        Programa.Ui(Sub() Programa.Form.mvartmsTimeoutGPRS = TimeSpan.FromSeconds(2))
        ' Up to 15 is allowed for the timeout message, well past the 2 seconds set.
        Assert.True(Programa.Esperar(Function() Programa.MensajesVistos().Contains(cadRecursos(180)), 15), "Sin mensaje de tiempo agotado")
        Assert.True(Programa.Esperar(AddressOf Reposo, 5))
        Assert.False(Escucha(puerto))
    End Sub

    <Fact>
    Public Sub ConectarPasarelaUneLaEstacionLaPierdeYSeCierraConLaPasarela()
        Dim puerto As Integer = ConectarPasarela()
        Dim claveMostrada As String = Clave()
        Assert.Equal(cadRecursos(232), Texto("lblEstadoConexion"))
        Assert.Equal(Color(Global.WELDETOR.My.Resources.Resources.Amarillo), Luz())
        ' While a gateway is in use, starting a server is blocked.
        Assert.False(Programa.Ui(Function() Programa.Ctl(Of Control)("btnStartServerGPRS").Enabled))

        Dim p As Diagnostics.Process = Estacion(puerto, claveMostrada, {})
        Assert.True(Programa.Esperar(AddressOf Conectada), "La estación no se une por la pasarela")
        Assert.Equal(cadRecursos(235), Texto("lblEstadoConexion"))
        Assert.False(Programa.Ui(Function() Programa.Ctl(Of Control)("btnStartServerGPRS").Enabled))

        Programa.Parar(p)
        ' After the station is stopped, the label's Tag turns to "RECON".
        Assert.True(Programa.Esperar(Function() CStr(Programa.Ctl(Of Control)("lblEstadoConexion").Tag) = "RECON"), "Sin aviso LOST_CON")
        Assert.Equal(cadRecursos(234), Texto("lblEstadoConexion"))
        ' The GPRS buttons are all disabled while the station is lost.
        Assert.DoesNotContain(True, Habilitados())

        Programa.Limpiar()
        ' Stopping the remaining processes includes the gateway, and the form must report it
        ' closed.
        Procesos.ForEach(AddressOf Programa.Parar)
        Assert.True(Programa.Esperar(Function() Programa.MensajesVistos().Contains(cadRecursos(233))), "Sin mensaje de pasarela cerrada")
        Assert.True(Programa.Esperar(AddressOf Reposo, 5))
    End Sub

    <Fact>
    Public Sub LeerYEscribirParametrosPorGPRS()
        ' Expected values come straight from the stub's parameter file.
        Dim tabla() As String = File.ReadAllLines(Parametros)
        ConectarServidor()
        PonerTexto("txtNombreDestinatario1", "otro")
        ' Both fields are set to "otro" first, so the read has to overwrite them.
        PonerTexto("txtAPN", "otro")
        Programa.Pulsar("btnLeerParametrosXgprs")
        Assert.Equal({cadRecursos(165)}, Programa.MensajesVistos())
        ' The hardware version is the first four characters split in two, so "0102…" shows as
        ' "01.02".
        Assert.Equal(tabla(0).Substring(0, 2) & "." & tabla(0).Substring(2, 2), Texto("txtVhardware"))
        Assert.Equal(tabla(1).Trim(), Texto("txtNombreDestinatario1"))
        Assert.Equal(tabla(84).Trim(), Texto("txtIdentificadorBaliza"))
        Assert.Equal(tabla(104).Trim(), Texto("txtAPN"))
        Assert.Equal(tabla(119).Trim(), Texto("txtClaveAccesoCentroControl"))

        ' Campos de varias pestañas cambiados, escritos, borrados en el formulario y leídos de nuevo.
        Dim cambios As New Dictionary(Of String, String) From {{"txtNombreDestinatario2", "Ana Ruiz"}, {"txtMensajeRoturaCadenaActivo", "Cadena rota"},
            {"txtIdentificadorBaliza", "BZ-TST-042"}, {"txtAPN", "apn.prueba"}, {"txtClaveAccesoCentroControl", "CLAVE77"}}
        For Each c In cambios
            PonerTexto(c.Key, c.Value)
        Next
        ' The station number is written alongside the text fields.
        Programa.Ui(Sub() Programa.Ctl(Of DevComponents.Editors.IntegerInput)("nudNumeroEstacion").Value = 42)
        Programa.Limpiar()
        Programa.Pulsar("btnEscribirParametrosXgprs")
        Assert.Equal({cadRecursos(160)}, Programa.MensajesVistos())

        For Each c In cambios
            PonerTexto(c.Key, "")
        Next
        ' The fields and the number are cleared, so the second read must bring back what was
        ' written.
        Programa.Ui(Sub() Programa.Ctl(Of DevComponents.Editors.IntegerInput)("nudNumeroEstacion").Value = 0)
        Programa.Limpiar()
        Programa.Pulsar("btnLeerParametrosXgprs")
        Assert.Equal({cadRecursos(165)}, Programa.MensajesVistos())
        For Each c In cambios
            Assert.Equal(c.Value, Texto(c.Key))
        Next
        Assert.Equal(42, Programa.Ui(Function() Programa.Ctl(Of DevComponents.Editors.IntegerInput)("nudNumeroEstacion").Value))
        ' Reading and writing leave the link connected.
        Assert.True(Conectada())
    End Sub

    <Fact>
    Public Sub RespuestasConChecksumMaloOAusentesCuentanComoErrores()
        ' Cada trama vuelve con un checksum erróneo: los 120 parámetros fallan y el formulario no cambia.
        ConectarServidor("--chkmal")
        PonerTexto("txtNombreDestinatario1", "Sin cambios")
        Programa.Pulsar("btnLeerParametrosXgprs")
        ' The error message carries the count 120, one for every parameter that failed.
        Assert.Equal({cadRecursos(163) & 120}, Programa.MensajesVistos())
        Assert.Equal("Sin cambios", Texto("txtNombreDestinatario1"))
        ' The server is stopped, and the next ConectarServidor starts again on a fresh port.
        Programa.Pulsar("btnStartServerGPRS")

        ' Una estación que no contesta: los 15 contadores del log cuentan como no recibidos.
        ConectarServidor("--mudo")
        Programa.Pulsar("btnLeerLogRemoto")
        ' A silent station yields one message with the count 15.
        Assert.Equal({"15" & cadRecursos(188)}, Programa.MensajesVistos())
    End Sub

    <Fact>
    Public Sub DescargarYCargarConfiguracionMF12()
        Dim descarga As String = Path.Combine(Path.GetTempPath(), "PruebasGPRS_descarga.mfbin")
        Dim carga As String = Path.Combine(Path.GetTempPath(), "PruebasGPRS_carga.mfbin")
        Dim puerto As Integer = ConectarPasarela()
        Estacion(puerto, Clave(), {})
        Assert.True(Programa.Esperar(AddressOf Conectada), "La estación no se une por la pasarela")

        DescargarMF12(descarga)
        Assert.Equal({cadRecursos(193)}, Programa.MensajesVistos())
        Dim valores() As String = File.ReadAllLines(descarga)
        ' 320 configuration values plus a final checksum.
        Assert.Equal(321, valores.Length)
        Assert.Equal(ChecksumMF12(valores), CInt(valores(320)))

        ' Otra configuración (con la conexión manual desactivada, posición 116) sube, se confirma y se descarga igual.
        Dim nueva() As String = Enumerable.Range(0, 321).Select(Function(i) CStr((i * 7 + 5) Mod 256)).ToArray()
        nueva(116) = "1"
        ' The checksum is recomputed after position 116 changes, because it covers that position.
        nueva(320) = CStr(ChecksumMF12(nueva))
        File.WriteAllLines(carga, nueva)
        Programa.Limpiar()
        ' Two Yes answers are queued for the upload's confirmations, then the file to upload.
        Programa.Respuestas.Enqueue(DialogResult.Yes)
        Programa.Respuestas.Enqueue(DialogResult.Yes)
        Programa.Ficheros.Enqueue(carga)
        Programa.Pulsar("btnUploadConfigMF12")
        ' Three messages in this order: one two-line message, then cadRecursos(203), then
        ' cadRecursos(204).
        Assert.Equal({cadRecursos(194) & vbCrLf & cadRecursos(195), cadRecursos(203), cadRecursos(204)}, Programa.MensajesVistos())

        DescargarMF12(descarga)
        Assert.Equal({cadRecursos(193)}, Programa.MensajesVistos())
        ' The second download must match the uploaded lines exactly, checksum included.
        Assert.Equal(nueva, File.ReadAllLines(descarga))
    End Sub

    <Fact>
    Public Sub DescargaMF12ConValorFueraDeRangoOChecksumMaloNoSeGuarda()
        Dim fichero As String = Path.Combine(Path.GetTempPath(), "PruebasGPRS_mala.mfbin")
        Dim configuracion As String = Path.Combine(Path.GetTempPath(), "PruebasGPRS_estacion.mfbin")
        ' Value i is i mod 256, so position 300 holds 44. The checksum is then computed over the
        ' first 320.
        Dim valores() As String = Enumerable.Range(0, 321).Select(Function(i) CStr(i Mod 256)).ToArray()
        valores(320) = CStr(ChecksumMF12(valores))

        ' Un valor de la estación que no cabe en un byte.
        Dim fuera() As String = CType(valores.Clone(), String())
        ' 300 does not fit a byte. The download reports the OverflowException message and saves no
        ' file.
        fuera(10) = "300"
        File.WriteAllLines(configuracion, fuera)
        ConectarServidor("--mf12", configuracion)
        DescargarMF12(fichero)
        Assert.Equal({New OverflowException().Message}, Programa.MensajesVistos())
        Assert.False(File.Exists(fichero))
        ' The server is stopped before the station is restarted with other data.
        Programa.Pulsar("btnStartServerGPRS")

        ' Un checksum que no cuadra.
        valores(320) = CStr((CInt(valores(320)) + 1) Mod 256)
        File.WriteAllLines(configuracion, valores)
        ConectarServidor("--mf12", configuracion)
        DescargarMF12(fichero)
        Assert.Equal({cadRecursos(191)}, Programa.MensajesVistos())
        Assert.False(File.Exists(fichero))
    End Sub

    <Fact>
    Public Sub LeerYBorrarLogRemoto()
        Dim puerto As Integer = ConectarPasarela()
        Estacion(puerto, Clave(), {})
        Assert.True(Programa.Esperar(AddressOf Conectada), "La estación no se une por la pasarela")
        Programa.Limpiar()
        Programa.Pulsar("btnLeerLogRemoto")
        Assert.Equal({cadRecursos(225)}, Programa.MensajesVistos())
        Dim antes() As String = Contadores()
        Assert.All(antes, Sub(v) Assert.Matches("^\d+$", v))
        ' At least one counter must be non-zero, or the reset would show no change.
        Assert.Contains(antes, Function(v) v <> "0")

        Programa.Limpiar()
        Programa.Pulsar("btnResetLogRemoto")
        Assert.Equal({cadRecursos(227)}, Programa.MensajesVistos())
        Programa.Limpiar()
        Programa.Pulsar("btnLeerLogRemoto")
        Assert.Equal({cadRecursos(225)}, Programa.MensajesVistos())
        ' Every counter reads "0" after the reset.
        Assert.All(Contadores(), Sub(v) Assert.Equal("0", v))
    End Sub

End Class
