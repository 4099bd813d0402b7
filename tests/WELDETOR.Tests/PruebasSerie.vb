''' <summary>
''' Leer y Escribir dispositivo, Cancelar, el log y los errores por la línea serie, contra el
''' stand-in de la estación en un par pty hecho con socat (tests/run.sh carga lineapty.so para que
''' SerialPort lo abra), y las reglas en que se apoyan: el checksum de las tramas, el reparto en
''' bloques y una respuesta que trae otra posición.
''' </summary>
<Collection("Programa")>
Public Class PruebasSerie
    Implements IClassFixture(Of PruebasSerie.LineaSerie)

    ' Lado del programa del par pty, con un nombre que SerialPort.GetPortNames lista.
    Private Const Puerto As String = "/dev/ttyUSB5"
    Private Const LadoPrograma As String = "/tmp/weldetor-serie-prog"
    Private Const LadoEstacion As String = "/tmp/weldetor-serie-est"
    ' Los 15 contadores con que arranca el log del stand-in de la estación.
    Private Shared ReadOnly LogInicial As String() = {"128", "4", "37", "2", "15", "9", "61", "3", "22", "5", "1", "44", "8", "19", "6"}
    Private Shared ReadOnly Azar As New Random()

    ''' <summary>El par pty (socat), el enlace del puerto al lado del programa y la estación en el otro lado.</summary>
    Public Class LineaSerie
        Implements IDisposable
        Private ReadOnly mvarSocat As Diagnostics.Process
        Private ReadOnly mvarFichero As String = Path.GetTempFileName()
        Private mvarEstacion As Diagnostics.Process

        Public Sub New()
            Dim info As New Diagnostics.ProcessStartInfo("socat", "pty,raw,echo=0,link=" & LadoPrograma & " pty,raw,echo=0,link=" & LadoEstacion) With {.UseShellExecute = False}
            info.EnvironmentVariables.Remove("LD_PRELOAD")
            mvarSocat = Diagnostics.Process.Start(info)
            For i As Integer = 1 To 100
                If File.Exists(LadoEstacion) Then Exit For
                Thread.Sleep(100)
            Next
            Diagnostics.Process.Start("ln", "-sfn " & LadoPrograma & " " & Puerto).WaitForExit()
        End Sub

        ''' <summary>(Re)arranca la estación con esta tabla de parámetros y opciones (--mudo, --chkmal).</summary>
        Public Sub Estacion(tabla As String(), ParamArray opciones() As String)
            Parar()
            File.WriteAllLines(mvarFichero, tabla)
            mvarEstacion = Programa.Arrancar("Estacion", {mvarFichero, "--serie", LadoEstacion}.Concat(opciones).ToArray())
        End Sub

        Public Sub Parar()
            If mvarEstacion IsNot Nothing Then Programa.Parar(mvarEstacion)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Parar()
            Programa.Parar(mvarSocat)
            For Each fichero As String In {Puerto, LadoPrograma, LadoEstacion, mvarFichero}
                File.Delete(fichero)
            Next
        End Sub
    End Class

    Private ReadOnly mvarLinea As LineaSerie

    Public Sub New(linea As LineaSerie)
        mvarLinea = linea
        Programa.Limpiar()
    End Sub

    <Fact>
    Public Sub RefrescarPuertosListaElPuertoYElGuardadoSeEligeAlArrancar()
        Programa.Pulsar("LnkRefrescarPuertos")
        Dim puertos As String() = Programa.Ui(Function() Programa.Ctl(Of ComboBox)("cmbListaPuertos").Items.Cast(Of String)().ToArray())
        Assert.Contains(Puerto, puertos)
        Programa.Ui(Sub()
                        Dim combo As ComboBox = Programa.Ctl(Of ComboBox)("cmbListaPuertos")
                        combo.SelectedItem = Puerto
                        ' Lo que guarda frmPrincipal_Closing al cerrar (cerrar aquí desharía el formulario).
                        Global.WELDETOR.My.MySettings.Default.PuertoCom = combo.SelectedItem
                        Global.WELDETOR.My.MySettings.Default.Save()
                        combo.SelectedIndex = If(combo.SelectedIndex = 0, 1, 0)
                        ' El siguiente arranque: los ajustes guardados y InicializarCombos (desde el idioma en Load).
                        Global.WELDETOR.My.MySettings.Default.Reload()
                        Programa.Form.InicializarCombos()
                    End Sub)
        Assert.Equal(Puerto, Programa.Ui(Function() Programa.Ctl(Of ComboBox)("cmbListaPuertos").SelectedItem))
    End Sub

    <Fact>
    Public Sub LeerDispositivoRellenaTodoElFormulario()
        Dim tabla As String() = NuevaTabla()
        mvarLinea.Estacion(tabla)
        Elegir(10)
        Programa.Pulsar("btnLeerSerialJSON")
        Assert.Equal({cadRecursos(165)}, Programa.MensajesVistos())
        Assert.Equal(100, Programa.Ui(Function() Programa.Ctl(Of ProgressBar)("pbarEstado").Value))
        ' Cada parámetro 1 a 119 vuelve tal cual al rehacer la lista desde el formulario.
        Assert.Equal(tabla.Skip(1).Select(Function(v) v.Trim()), ListaDelFormulario().Skip(1).Select(Function(v) v.Trim()))
        Assert.Equal(Mid(tabla(0), 1, 2) & "." & Mid(tabla(0), 3, 2), Texto("txtVhardware"))
        Assert.Equal(Mid(tabla(0), 5, 2) & "." & Mid(tabla(0), 7, 2), Texto("txtVfirmware"))
        Assert.Equal(tabla(9).Trim(), Texto("txtNombreDestinatario5"))
        Assert.Equal(tabla(4).Trim(), Texto("txtNumeroDestinatario2"))
        Assert.Equal(Enumerable.Range(0, 5).Select(Function(k) Mid(tabla(47), 1 + 2 * k, 2)).Where(Function(c) c <> "00").Select(Function(c) tabla(2 * CInt(c) - 1).Trim()), Elegidos("tkeDestinatarioLuzApagada"))
        Assert.Equal(tabla(48)(0) = "1"c, Programa.Ui(Function() Programa.Ctl(Of CheckBox)("chkLuzApagadaCC1").Checked))
        Assert.Equal(tabla(101) = "1", Programa.Ui(Function() Programa.Ctl(Of CheckBox)("chkGPS").Checked))
        Assert.Equal(tabla(95)(1) = "1"c, Programa.Ui(Function() Programa.Ctl(Of CheckBox)("chkDCS_Mode").Checked))
        Assert.Equal(String.Concat(tabla.Skip(109).Take(4)).Trim(), Texto("txtNotas"))
        Assert.Equal(tabla(117), Mid(Texto("cmbZonaHoraria"), 5, 6))
    End Sub

    <Fact>
    Public Sub EscribirDispositivoGuardaElFormularioEnLaEstacion()
        mvarLinea.Estacion(NuevaTabla())
        Elegir(10)
        Programa.Pulsar("btnLeerSerialJSON")
        Dim leida As List(Of String) = ListaDelFormulario()
        Dim n As Integer = Azar.Next(100, 1000)
        Dim nombres As String() = {Texto("txtNombreDestinatario1"), Texto("txtNombreDestinatario2"), Texto("txtNombreDestinatario4"), "Nuevo-" & n}
        Dim zona As String = Programa.Ui(Function() Programa.Ctl(Of ComboBox)("cmbZonaHoraria").Items.Cast(Of String)().First(Function(z) z.Contains(If(n Mod 2 = 0, "Kathmandu", "Caracas"))))
        Programa.Ui(Sub()
                        ' Un destinatario nuevo, elegido en dos alarmas con otros; mensajes, CC, números, combos, bandas, GPS, notas y zona.
                        Ctl("txtNombreDestinatario6").Text = nombres(3)
                        Ctl("txtNumeroDestinatario6").Text = "69" & n & "0" & n
                        Programa.Llamar("ValidarDestinatarios", Ctl("txtNombreDestinatario6"), New ComponentModel.CancelEventArgs())
                        ElegirDestinatarios("tkeDestinatarioExterna2", nombres(3), nombres(1))
                        ElegirDestinatarios("tkeDestinatarioAlarmaDiaNoche", nombres(2), nombres(3), nombres(0))
                        Ctl("txtMensajeFalloDestelladorActivo").Text = "Destellador roto " & n
                        Ctl("chkExterna2CC1").Checked = Not Ctl("chkExterna2CC1").Checked
                        Ctl("chkNocheDiaCC2").Checked = Not Ctl("chkNocheDiaCC2").Checked
                        Ctl("nudNumeroEstacion").Value = n
                        Ctl("nudTiempoE3").Value = n / 10
                        Ctl("cmbTipoE2").SelectedIndex = 1 - Ctl("cmbTipoE2").SelectedIndex
                        Ctl("cmbUnidadesGPS").SelectedIndex = (Ctl("cmbUnidadesGPS").SelectedIndex + 1) Mod 3
                        Ctl("chkDCS_Mode").Checked = Not Ctl("chkDCS_Mode").Checked
                        Ctl("chkGPS").Checked = Not Ctl("chkGPS").Checked
                        Ctl("txtNotas").Text = "Nota-" & n & "-cambiada"
                        Ctl("cmbZonaHoraria").SelectedItem = zona
                        Ctl("txtAPN").Text = "apn" & n
                        Ctl("nudPuertoGRPS").Value = 40000 + n
                    End Sub)
        Dim escrita As List(Of String) = ListaDelFormulario()
        Programa.Limpiar()
        Programa.Pulsar("btnEscribirJSON")
        Assert.Equal({cadRecursos(160)}, Programa.MensajesVistos())
        ' El formulario vuelve a lo leído antes; una lectura nueva trae lo escrito.
        Programa.Ui(Sub() Programa.Llamar("RellenarFormularioconLista", leida))
        Programa.Limpiar()
        Programa.Pulsar("btnLeerSerialJSON")
        Assert.Equal({cadRecursos(165)}, Programa.MensajesVistos())
        Assert.Equal(escrita, ListaDelFormulario())
        Assert.Equal({nombres(2), nombres(3), nombres(0)}, Elegidos("tkeDestinatarioAlarmaDiaNoche"))
        Assert.Equal(zona, Texto("cmbZonaHoraria"))
    End Sub

    <Fact>
    Public Sub CancelarParaLaLecturaYLaEscritura()
        Dim tabla As String() = NuevaTabla()
        mvarLinea.Estacion(tabla)
        Elegir(10)
        Programa.Pulsar("btnLeerSerialJSON")
        ' El clic en Cancelar llega por la cola del hilo de interfaz y lo atiende el DoEvents tras el primer bloque.
        Programa.Ui(Sub() Ctl("txtNumeroDestinatario1").Text = "611000111")
        Programa.Limpiar()
        PulsarYCancelar("btnLeerSerialJSON")
        Assert.Equal({cadRecursos(162)}, Programa.MensajesVistos())
        Assert.False(Programa.Ui(Function() Programa.Form.comActivo.IsOpen))
        Assert.Equal("611000111", Texto("txtNumeroDestinatario1"))
        Programa.Ui(Sub() Ctl("txtNotas").Text = "Nota-no-escrita")
        Programa.Limpiar()
        PulsarYCancelar("btnEscribirJSON")
        Assert.Equal({cadRecursos(158)}, Programa.MensajesVistos())
        Assert.False(Programa.Ui(Function() Programa.Form.comActivo.IsOpen))
        ' Sólo llegó el primer bloque (el número del destinatario 1), no las notas.
        Programa.Limpiar()
        Programa.Pulsar("btnLeerSerialJSON")
        Assert.Equal({cadRecursos(165)}, Programa.MensajesVistos())
        Assert.Equal("611000111", Texto("txtNumeroDestinatario1"))
        Assert.Equal(String.Concat(tabla.Skip(109).Take(4)).Trim(), Texto("txtNotas"))
    End Sub

    <Fact>
    Public Sub LeerLogMuestraLos15ContadoresYResetLosPoneACero()
        mvarLinea.Estacion(NuevaTabla())
        Elegir(10)
        Programa.Pulsar("btnLeerLogModoLocal")
        Assert.Equal({cadRecursos(225)}, Programa.MensajesVistos())
        Assert.Equal(LogInicial.Select(Function(v, i) cadRecursos(210 + i) & v), LineasLog())
        Programa.Limpiar()
        Programa.Pulsar("btnResetLogLocal")
        Assert.Equal({cadRecursos(227)}, Programa.MensajesVistos())
        Assert.Equal(LogInicial.Select(Function(v, i) cadRecursos(210 + i) & "___"), LineasLog())
        Programa.Limpiar()
        Programa.Pulsar("btnLeerLogModoLocal")
        Assert.Equal(LogInicial.Select(Function(v, i) cadRecursos(210 + i) & "0"), LineasLog())
    End Sub

    <Fact>
    Public Sub ErroresSinPuertoSinRespuestaYConChecksumMalo()
        Programa.Ui(Sub()
                        ModComunicaciones.DesconectarCom()
                        Programa.Ctl(Of ComboBox)("cmbListaPuertos").SelectedIndex = -1
                    End Sub)
        Programa.Pulsar("btnLeerSerialJSON")
        Assert.Equal({cadRecursos(242), cadRecursos(161)}, Programa.MensajesVistos())
        ' Una estación que no contesta: el tiempo agotado de la línea cancela la lectura tras el
        ' primer bloque. Otra cuyas respuestas no pasan el checksum: se cuentan los 120 parámetros
        ' no leídos. En los dos casos el formulario se queda como estaba.
        For Each caso As String() In {({"--mudo", cadRecursos(162)}), ({"--chkmal", cadRecursos(163) & 120})}
            mvarLinea.Estacion(NuevaTabla(), caso(0))
            Elegir(30)
            Programa.Ui(Sub() Programa.Llamar("RellenarFormularioconLista", NuevaTabla().ToList()))
            Dim antes As List(Of String) = ListaDelFormulario()
            Programa.Limpiar()
            Programa.Pulsar("btnLeerSerialJSON")
            Assert.Equal({caso(1)}, Programa.MensajesVistos())
            Assert.Equal(antes, ListaDelFormulario())
        Next
    End Sub

    <Fact>
    Public Sub ChecksumDeUnaTramaRealYDeUnaCorrupta()
        Dim peticion As New MensajePeticion With {.Comando = Comandos.ESCRITURA_MFGSM, .PosicionInicio = 37, .NumParametros = 2}
        peticion.AddDato(("Rotura de cadena " & Azar.Next(100, 1000)).PadRight(28))
        peticion.AddDato("0000000103")
        Dim trama As String = peticion.ToJSONString()
        ' 255 XOR cada carácter desde "{" hasta el último ":".
        Dim esperado As Integer = 255
        For Each c As Char In trama.Substring(0, trama.LastIndexOf(":"c) + 1)
            esperado = esperado Xor AscW(c)
        Next
        Assert.Equal(esperado, ModComunicaciones.CheckSum(trama))
        Dim sellada As String = ModComunicaciones.ActualizarChecksumTramaJson(trama, esperado)
        Assert.Equal(trama.Substring(0, trama.LastIndexOf(":"c) + 1) & esperado & "}", sellada)
        Assert.True(ModComunicaciones.VerificarChecksumTramaJson(sellada))
        Assert.False(ModComunicaciones.VerificarChecksumTramaJson(trama))
        Assert.False(ModComunicaciones.VerificarChecksumTramaJson(sellada.Replace("Rotura", "Rotula")))
        Assert.False(ModComunicaciones.VerificarChecksumTramaJson(ModComunicaciones.ActualizarChecksumTramaJson(trama, (esperado + 1) Mod 256)))
    End Sub

    <Fact>
    Public Sub LecturaYEscrituraPorBloquesPidenCadaParametroUnaVez()
        mvarLinea.Estacion(NuevaTabla())
        ' Un tamaño de bloque que no divide ni los 120 parámetros leídos ni los 119 escritos.
        Dim bloque As Integer = {9, 11, 13, 16, 23, 29}(Azar.Next(6))
        Elegir(bloque)
        Dim consola As TextWriter = Console.Out
        Dim salida As New StringWriter()
        Console.SetOut(TextWriter.Synchronized(salida))
        Try
            Programa.Pulsar("btnLeerSerialJSON")
            Programa.Pulsar("btnEscribirJSON")
        Finally
            Console.SetOut(consola)
        End Try
        Assert.Equal({cadRecursos(165), cadRecursos(160)}, Programa.MensajesVistos())
        ' Las tramas que envía EnviarTramaJson_esperarRespuesta (primer intento de cada bloque).
        Dim peticiones As List(Of MensajePeticion) = salida.ToString().Split({vbLf}, StringSplitOptions.None) _
            .Where(Function(l) l.Contains("1/" & ModComunicaciones.MAX_REINTENTOS & " Envio trama: ")) _
            .Select(Function(l) Programa.Form.JSONtoPeticion(l.Substring(l.IndexOf("{"c)))).ToList()
        For Each comando As Comandos In {Comandos.LECTURA_MFGSM, Comandos.ESCRITURA_MFGSM}
            Dim primero As Integer = If(comando = Comandos.LECTURA_MFGSM, 0, 1)
            Dim pedidos As New List(Of Integer)
            For Each p As MensajePeticion In peticiones.Where(Function(x) x.Comando = comando)
                Assert.InRange(p.NumParametros, 1, bloque)
                If comando = Comandos.ESCRITURA_MFGSM Then Assert.Equal(p.NumParametros, p.Datos.Length)
                pedidos.AddRange(Enumerable.Range(p.PosicionInicio, p.NumParametros))
            Next
            Assert.Equal(Enumerable.Range(primero, 120 - primero), pedidos)
        Next
    End Sub

    <Fact>
    Public Sub RespuestaQueTraeOtraPosicionOSinLlavesCuentaComoError()
        ' Una estación dentro de la prueba que contesta al bloque 30 como si fuera el 0 (una respuesta atrasada)
        ' y al bloque 60 con una trama que no empieza por "{" y cuyo checksum no cuadra.
        mvarLinea.Parar()
        Elegir(30)
        Programa.Ui(Sub() Programa.Llamar("RellenarFormularioconLista", NuevaTabla().ToList()))
        Dim antes As List(Of String) = ListaDelFormulario()
        Dim estacion As New Thread(Sub()
                                       Using lector As New StreamReader(New FileStream(LadoEstacion, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)),
                                             escritor As New StreamWriter(New FileStream(LadoEstacion, FileMode.Open, FileAccess.Write, FileShare.ReadWrite)) With {.AutoFlush = True}
                                           Do
                                               Dim peticion As MensajePeticion = Programa.Form.JSONtoPeticion(lector.ReadLine())
                                               If peticion Is Nothing Then Exit Do
                                               Dim respuesta As New MensajeRespuesta With {.Comando = peticion.Comando, .PosicionInicio = If(peticion.PosicionInicio = 30, 0, peticion.PosicionInicio), .NumParametros = peticion.NumParametros, .Resultado = Resultados.CORRECTO}
                                               For j As Integer = 1 To peticion.NumParametros
                                                   respuesta.AddDato(CStr(peticion.PosicionInicio + j))
                                               Next
                                               Dim texto As String = respuesta.ToJSONString()
                                               If peticion.PosicionInicio = 60 Then
                                                   escritor.Write(" " & ModComunicaciones.ActualizarChecksumTramaJson(texto, (ModComunicaciones.CheckSum(texto) + 1) Mod 256) & vbCrLf)
                                               Else
                                                   escritor.Write(ModComunicaciones.ActualizarChecksumTramaJson(texto, ModComunicaciones.CheckSum(texto)) & vbCrLf)
                                               End If
                                           Loop
                                       End Using
                                   End Sub) With {.IsBackground = True}
        estacion.Start()
        Try
            Programa.Pulsar("btnLeerSerialJSON")
        Finally
            ' Una línea vacía desde el lado del programa termina la estación de la prueba.
            Using fin As New FileStream(LadoPrograma, FileMode.Open, FileAccess.Write, FileShare.ReadWrite)
                fin.WriteByte(10)
            End Using
            estacion.Join(10000)
        End Try
        Assert.Equal({cadRecursos(163) & 60}, Programa.MensajesVistos())
        Assert.Equal(antes, ListaDelFormulario())
    End Sub

    ' Tabla de 120 parámetros de la estación con valores nuevos en cada ejecución: 5 destinatarios,
    ' las 12 alarmas con 1 a 3 de ellos y sus CC, números, combos, bandas, GPS, notas y una zona.
    Private Shared Function NuevaTabla() As String()
        Dim t(119) As String
        Dim n As Integer = Azar.Next(100, 1000)
        Dim bits As Func(Of Integer, String) = Function(k) String.Concat(Enumerable.Range(0, k).Select(Function(x) Azar.Next(2)))
        t(0) = Format(Azar.Next(1, 100), "00") & Format(Azar.Next(100), "00") & Format(Azar.Next(1, 100), "00") & Format(Azar.Next(100), "00")
        For k As Integer = 0 To 11
            t(1 + 2 * k) = If(k < 5, "Dest" & (k + 1) & "-" & n, "").PadRight(14)
            t(2 + 2 * k) = If(k < 5, CStr(Azar.Next(600000000, 700000000)), "").PadRight(14)
            t(25 + k) = If(k < 5, "Descripcion " & (k + 1) & " " & n, "").PadRight(28)
        Next
        For Each inicio As Integer In {37, 41, 45, 49, 53, 57, 61, 65, 69, 73, 77, 80}
            Dim mensajes As Integer = If(inicio < 77, 2, 1)
            For m As Integer = 0 To mensajes - 1
                t(inicio + m) = ("Alarma " & inicio & If(m = 0, " activa ", " normal ") & n).PadRight(28)
            Next
            t(inicio + mensajes) = String.Concat(Enumerable.Range(1, 5).OrderBy(Function(x) Azar.Next()).Take(Azar.Next(1, 4)).Select(Function(x) Format(x, "00"))).PadLeft(10, "0"c)
            t(inicio + mensajes + 1) = bits(2)
        Next
        t(83) = ("Clave" & n).PadRight(14)
        t(84) = ("BZ-" & n).PadRight(14)
        t(85) = CStr(Azar.Next(1, 1000)).PadRight(3)
        t(86) = CStr(Azar.Next(10, 100))
        t(87) = CStr(Azar.Next(3))
        t(88) = CStr(Azar.Next(16))
        t(89) = CStr(Azar.Next(1, 1000)).PadRight(3)
        For k As Integer = 90 To 93
            t(k) = Format(Azar.Next(1, 1000), "000")
        Next
        t(94) = bits(4)
        t(95) = bits(7) & "0"
        t(96) = Format(Azar.Next(10000), "0000")
        t(97) = Format(Azar.Next(100000000), "00000000")
        For k As Integer = 98 To 100
            t(k) = Format(Azar.Next(256), "000")
        Next
        t(101) = bits(1)
        t(102) = bits(1)
        t(103) = Format(Azar.Next(100000), "00000")
        t(104) = ("apn" & n & ".es").PadRight(14)
        t(105) = ("usuario" & n).PadRight(14)
        t(106) = ("clave" & n).PadRight(14)
        t(107) = ("10." & Azar.Next(256) & "." & Azar.Next(256) & "." & Azar.Next(1, 255)).PadRight(28)
        t(108) = Format(Azar.Next(1, 100000), "00000")
        Dim notas As String = ("Baliza-" & n & "-muelle-norte-revisada-" & Azar.Next(10000, 100000)).PadRight(46)
        For k As Integer = 0 To 3
            t(109 + k) = Mid(notas, 1 + 14 * k, 14)
        Next
        t(113) = CStr(Azar.Next(13))
        t(114) = CStr(Azar.Next(13))
        t(115) = CStr(Azar.Next(13))
        t(116) = CStr(Azar.Next(60))
        ' Zonas con un desfase que ninguna otra de la lista tiene.
        t(117) = {"+05:45", "-04:30", "+03:30", "+04:30", "-03:30", "+06:30"}(Azar.Next(6))
        t(118) = CStr(Azar.Next(10000))
        t(119) = ("CC" & n).PadRight(14)
        Return t
    End Function

    ' Refresca los puertos, elige el de la estación y el número de parámetros por bloque.
    Private Shared Sub Elegir(porBloque As Integer)
        Programa.Pulsar("LnkRefrescarPuertos")
        Programa.Ui(Sub()
                        Programa.Ctl(Of ComboBox)("cmbListaPuertos").SelectedItem = Puerto
                        Ctl("nudElementosXlectura").Value = porBloque
                    End Sub)
        Programa.Limpiar()
    End Sub

    ' Deja elegidos en el editor de destinatarios de una alarma estos nombres, en este orden.
    Private Shared Sub ElegirDestinatarios(editor As String, ParamArray nombres() As String)
        Dim tke As DevComponents.DotNetBar.Controls.TokenEditor = Ctl(editor)
        tke.SelectedTokens.Clear()
        For Each nombre As String In nombres
            tke.SelectedTokens.Add(tke.Tokens.First(Function(x) x.Value = nombre))
        Next
    End Sub

    ' Pulsa el botón y, en la cola del hilo de interfaz tras él, Cancelar; espera el mensaje.
    Private Shared Sub PulsarYCancelar(boton As String)
        Programa.Form.BeginInvoke(New Action(Sub() Programa.Pulsar(boton)))
        Programa.Form.BeginInvoke(New Action(Sub() Programa.Pulsar("btnCancelar")))
        Assert.True(Programa.Esperar(Function() Programa.MensajesVistos().Length > 0 AndAlso Programa.Ctl(Of Control)(boton).Enabled, 60))
    End Sub

    Private Shared Function Ctl(nombre As String) As Object
        Return Programa.Ctl(Of Control)(nombre)
    End Function

    Private Shared Function Texto(nombre As String) As String
        Return Programa.Ui(Function() Programa.Ctl(Of Control)(nombre).Text)
    End Function

    Private Shared Function Elegidos(editor As String) As String()
        Return Programa.Ui(Function() CType(Ctl(editor), DevComponents.DotNetBar.Controls.TokenEditor).SelectedTokens.Select(Function(x) x.Value).ToArray())
    End Function

    ' La lista de parámetros que el programa hace del formulario para escribirla.
    Private Shared Function ListaDelFormulario() As List(Of String)
        Return Programa.Ui(Function()
                               Dim lista As New List(Of String)
                               Programa.Llamar("RellenarListaDeParametros", lista)
                               Return lista
                           End Function)
    End Function

    Private Shared Function LineasLog() As String()
        Return Texto("lblResultadosLog").Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

End Class
