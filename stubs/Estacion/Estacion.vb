' STAND-IN: estación WELDETOR GSM/GPRS (el dispositivo), para probar el programa sin ella.
' Contesta el protocolo JSON del programa: una MensajePeticion por línea y una MensajeRespuesta
' por línea (CRLF), con el checksum que usa ModComunicaciones. Guarda en memoria la tabla de 120
' parámetros, la configuración MF12 de 321 valores (el último es su checksum) y los 15 contadores
' del log.
'
' Uso:
'   mono Estacion.exe parametros.mfg --serie RUTA               (línea serie: pty hecho con socat)
'   mono Estacion.exe parametros.mfg --gprs HOST PUERTO CLAVE   (GPRS: conecta y envía la clave)
' Opciones: --mf12 fichero.mfbin  configuración MF12 inicial (un valor por línea)
'           --mudo                no contesta a las tramas
'           --chkmal              contesta con un checksum erróneo
Module Estacion

    Private m_parametros(119) As String
    ' La configuración MF12 guardada y el búfer que leen y escriben las tramas MF12.
    Private m_mf12(320) As String
    Private m_bufferMF12 As String()
    Private m_log() As String = {"128", "4", "37", "2", "15", "9", "61", "3", "22", "5", "1", "44", "8", "19", "6"}
    Private m_mudo As Boolean
    Private m_chkmal As Boolean

    Function Main(args As String()) As Integer
        Try
            Dim lineas As String() = File.ReadAllLines(args(0))
            For i As Integer = 0 To m_parametros.Length - 1
                If i < lineas.Length Then m_parametros(i) = lineas(i) Else m_parametros(i) = ""
            Next

            ' Configuración MF12 de ejemplo; la posición 116 a "1" es la conexión manual
            ' desactivada que comprueba la carga.
            For i As Integer = 0 To 319
                m_mf12(i) = CStr((i * 37 + 11) Mod 256)
            Next
            m_mf12(116) = "1"
            m_mf12(320) = CStr(ChecksumMF12(m_mf12))

            Dim modo As String = ""
            Dim k As Integer = 1
            Do While k < args.Length
                Select Case args(k)
                    Case "--serie", "--gprs" : modo = args(k)
                    Case "--mf12" : lineas = File.ReadAllLines(args(k + 1)) : Array.Copy(lineas, m_mf12, Math.Min(lineas.Length, m_mf12.Length)) : k += 1
                    Case "--mudo" : m_mudo = True
                    Case "--chkmal" : m_chkmal = True
                End Select
                k += 1
            Loop
            m_bufferMF12 = CType(m_mf12.Clone(), String())

            If modo = "--serie" Then
                Dim ruta As String = args(Array.IndexOf(args, modo) + 1)
                Console.WriteLine("Estación en la línea serie " & ruta)
                Atender(New StreamReader(New FileStream(ruta, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)), _
                        New StreamWriter(New FileStream(ruta, FileMode.Open, FileAccess.Write, FileShare.ReadWrite)))
            ElseIf modo = "--gprs" Then
                Dim p As Integer = Array.IndexOf(args, modo)
                Dim cliente As New Net.Sockets.TcpClient()
                cliente.Connect(args(p + 1), CInt(args(p + 2)))
                Dim escritor As New StreamWriter(cliente.GetStream())
                escritor.AutoFlush = True
                escritor.Write(args(p + 3) & vbCrLf)
                Console.WriteLine("Estación conectada por GPRS a " & args(p + 1) & ":" & args(p + 2))
                Atender(New StreamReader(cliente.GetStream()), escritor)
                Console.WriteLine("Conexión GPRS cerrada")
            Else
                Console.WriteLine("Falta --serie RUTA o --gprs HOST PUERTO CLAVE")
                Return 1
            End If
            Return 0
        Catch ex As Exception
            Console.WriteLine("Error: " & ex.Message)
            Return 1
        End Try
    End Function

    Private Sub Atender(lector As TextReader, escritor As StreamWriter)
        escritor.AutoFlush = True
        Dim trama As String = lector.ReadLine()
        Do While trama IsNot Nothing
            Console.WriteLine("<< " & trama)
            Dim respuesta As String = Responder(trama)
            If respuesta <> "" And Not m_mudo Then
                escritor.Write(respuesta & vbCrLf)
                Console.WriteLine(">> " & respuesta)
            End If
            trama = lector.ReadLine()
        Loop
    End Sub

    Private Function Responder(trama As String) As String
        Dim peticion As MensajePeticion
        Try
            peticion = JsonConvert.DeserializeObject(Of MensajePeticion)(trama)
            If peticion Is Nothing Then Return ""
        Catch ex As Exception
            Console.WriteLine("Trama no reconocida")
            Return ""
        End Try

        Dim respuesta As New MensajeRespuesta
        respuesta.Comando = peticion.Comando
        respuesta.PosicionInicio = peticion.PosicionInicio
        respuesta.NumParametros = peticion.NumParametros
        respuesta.Resultado = Resultados.CORRECTO
        If Not VerificarChecksum(trama) Then
            respuesta.Resultado = Resultados.ERROR_CHECKSUM
        Else
            Try
                Ejecutar(peticion, respuesta)
            Catch ex As Exception
                ' Posiciones fuera de la tabla, datos que faltan o un checksum MF12 que no cuadra.
                respuesta.LimpiarDatos()
                respuesta.Resultado = Resultados.INCORRECTO
            End Try
        End If

        Dim texto As String = respuesta.ToJSONString()
        Dim chk As Integer = CheckSum(texto)
        If m_chkmal Then chk = (chk + 1) Mod 256
        Return Mid(texto, 1, InStrRev(texto, ":")) & chk & "}"
    End Function

    Private Sub Ejecutar(peticion As MensajePeticion, respuesta As MensajeRespuesta)
        Select Case peticion.Comando
            Case Comandos.LECTURA_MFGSM : Leer(m_parametros, peticion, respuesta)
            Case Comandos.ESCRITURA_MFGSM : Escribir(m_parametros, peticion)
            Case Comandos.VOLCADO_MEMORIA_MF12 : m_bufferMF12 = CType(m_mf12.Clone(), String())
            Case Comandos.LECTURA_MF12 : Leer(m_bufferMF12, peticion, respuesta)
            Case Comandos.ESCRITURA_MF12 : Escribir(m_bufferMF12, peticion)
            Case Comandos.CONFIRMAR_ESCRITURA_MF12
                ' Se guarda lo escrito sólo si su último valor es su checksum.
                If ChecksumMF12(m_bufferMF12) <> CInt(m_bufferMF12(320)) Then Throw New InvalidDataException()
                m_mf12 = CType(m_bufferMF12.Clone(), String())
            Case Comandos.LECTURA_LOG_MFGSM : Leer(m_log, peticion, respuesta)
            Case Comandos.RESET_LOG_MFGS
                For i As Integer = 0 To m_log.Length - 1
                    m_log(i) = "0"
                Next
            Case Else : respuesta.Resultado = Resultados.INCORRECTO
        End Select
    End Sub

    Private Sub Leer(tabla As String(), peticion As MensajePeticion, respuesta As MensajeRespuesta)
        For j As Integer = 0 To peticion.NumParametros - 1
            respuesta.AddDato(tabla(peticion.PosicionInicio + j))
        Next
    End Sub

    Private Sub Escribir(tabla As String(), peticion As MensajePeticion)
        For j As Integer = 0 To peticion.NumParametros - 1
            tabla(peticion.PosicionInicio + j) = peticion.Datos(j)
        Next
    End Sub

    ' 255 XOR cada valor menos el último, como lo comprueba la descarga MF12 del programa.
    Private Function ChecksumMF12(tabla As String()) As Byte
        Dim crc As Byte = 255
        For i As Integer = 0 To tabla.Length - 2
            crc = crc Xor CByte(tabla(i))
        Next
        Return crc
    End Function

    ' Regla de ModComunicaciones: 255 XOR cada carácter desde "{" hasta el último ":".
    Private Function CheckSum(trama As String) As Integer
        Dim chk As Integer = 255
        For i As Integer = InStr(trama, "{") To InStrRev(trama, ":")
            chk = chk Xor Asc(Mid(trama, i, 1))
        Next
        Return chk
    End Function

    ' El checksum va tras el último ":" y antes de la "}" final.
    Private Function VerificarChecksum(trama As String) As Boolean
        Try
            Dim inicio As Integer = InStrRev(trama, ":") + 1
            Return CheckSum(trama) = CInt(Mid(trama, inicio, trama.Length - inicio).Trim)
        Catch ex As Exception
            Return False
        End Try
    End Function

End Module
