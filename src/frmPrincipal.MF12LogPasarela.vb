' Handles the buttons for copying the MF12 configuration between the remote unit and a local file
' over GPRS, for reading and clearing the device log over serial or GPRS, and for opening the GPRS
' gateway connection. Every exchange follows the same pattern: fill a MensajePeticion, send its
' JSON with ModComunicaciones.EnviarTramaJson_esperarRespuesta, parse the reply with
' JSONtoRespuesta, and accept it only when Resultado is CORRECTO and Comando, PosicionInicio and
' NumParametros match what was sent. The handlers share form state: mvarProcesoCancelado is reset
' at the start and checked between blocks, and mvartmsTimeoutGPRS is refreshed from
' nudTimeoutConexionGPRS before GPRS work. HabilitarBotones(False) locks the UI for the run, and
' each exit path re-enables it.
Imports Newtonsoft.Json
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.Editors
Imports System.IO
Imports System.Text

Partial Public Class frmPrincipal
    Inherits OfficeForm

    ''' <summary>
    ''' Downloads the configuration in three stages. First a dump command tells the unit to copy its
    ''' configuration into the MF12 buffer. Next a loop reads that buffer in blocks of
    ''' nudElementosXlectura values into vmFichero. Last, an XOR checksum over the entries is
    ''' checked before the user saves the list as a .mfbin file. Blocks that fail are padded so
    ''' every value keeps its position, and any failed block stops the run before the checksum.
    ''' </summary>
    Private Sub btnDownloadConfigMF12_Click(sender As System.Object, e As System.EventArgs) Handles btnDownloadConfigMF12.Click
        Try
            ' 320 is the last position read, so the loop collects 321 values in total, at
            ' positions 0 through 320.
            Dim vmTotalElementos As Integer = 320
            Dim vmFichero As New List(Of String)
            Dim vmErrorFormatoJSON As Boolean = False
            Dim vmposicion As Integer
            Dim vmStrJsonRespuesta As String = ""
            mvarProcesoCancelado = False
            Dim elementosErrorRecepcion As Integer = 0
            Dim mipeticionMF12 As New MensajePeticion
            Dim MiRespuesta As New MensajeRespuesta
            Me.Cursor = Cursors.WaitCursor
            HabilitarBotones(False)
            pbarEstado.Value = 0
            pbarEstado.Text = "0 %"
            ' TimeSpan(hours, minutes, seconds), so the spinner value is taken as minutes: a value
            ' of 3 gives a 3-minute GPRS timeout.
            mvartmsTimeoutGPRS = New System.TimeSpan(0, nudTimeoutConexionGPRS.Value, 0)

            'primero enviamos y ordenamos el volcado en memoria de la configuración del MFGSM al buffer del MF12
            'Volcado de memoria EEPROM del MFGSM al MF12
            mipeticionMF12.Comando = Comandos.VOLCADO_MEMORIA_MF12
            mipeticionMF12.PosicionInicio = 0
            mipeticionMF12.AddDato("NULL")
            mipeticionMF12.NumParametros = 1
            ' The unit first copies its configuration into the buffer that the reads below fetch
            ' from. This call gets a longer wait (30000) than each block read
            ' (MAX_RETARDO_COMUNICACIONES).
            vmStrJsonRespuesta = ModComunicaciones.EnviarTramaJson_esperarRespuesta(mipeticionMF12.ToJSONString, TipoConexion.CONEXION_GPRS, 30000)
            ' JSONtoRespuesta returns Nothing when the reply can't be parsed. That case is kept
            ' apart from a parsed reply whose Resultado is an error.
            MiRespuesta = JSONtoRespuesta(vmStrJsonRespuesta)
            If MiRespuesta IsNot Nothing Then
                If MiRespuesta.Resultado = Resultados.CORRECTO Then
                    Console.WriteLine("Volcado de configuración en memoria realizado de forma correcta")
                Else
                    MsgBox(cadRecursos(185), MsgBoxStyle.Critical, cadRecursos(185))
                    HabilitarBotones(True)
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
            Else
                ' An unreadable reply to the dump command is not treated as final. The user may
                ' choose Yes and read the buffer anyway, while a parsed error reply always aborts.
                If MsgBox(cadRecursos(186), MsgBoxStyle.YesNo, cadRecursos(130)) = MsgBoxResult.No Then
                    HabilitarBotones(True)
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
            End If

            'Declaramos que la trama es de tipo LECTURA
            mipeticionMF12.Comando = Comandos.LECTURA_MF12
            pbarEstado.Value = 0
            ' Block example with 7 per read: starts are 0, 7, …, 315. At 315, 320 − 315 = 5 is
            ' less than 7, so the last block asks for 5 + 1 = 6 values (315–320). With 10 per
            ' read, the last start is 320 and asks for 1 value, so the total stays at 321 either
            ' way.
            For vmposicion = 0 To vmTotalElementos Step nudElementosXlectura.Value
                If mvarProcesoCancelado = True Then
                    HabilitarBotones(True)
                    Me.Cursor = Cursors.Default
                    MsgBox(cadRecursos(187), MsgBoxStyle.Information, "")
                    Exit Sub
                End If
                'enviamos la petición de lectura para cada uno de los parámetros
                mipeticionMF12.PosicionInicio = vmposicion 'indicamos la posición del primer valor a leer
                'indicamos el número de parámetros a leer
                If vmTotalElementos - vmposicion >= nudElementosXlectura.Value Then
                    mipeticionMF12.NumParametros = nudElementosXlectura.Value
                Else
                    ' The +1 is needed because vmTotalElementos is the last index, not a count.
                    ' Without it, position 320 would never be read.
                    mipeticionMF12.NumParametros = vmTotalElementos - vmposicion + 1
                End If

                ' The same request object is reused for every block, so leftover data from the
                ' dump's "NULL" entry must be cleared before each read.
                mipeticionMF12.LimpiarDatos()
                vmStrJsonRespuesta = ModComunicaciones.EnviarTramaJson_esperarRespuesta(mipeticionMF12.ToJSONString, TipoConexion.CONEXION_GPRS, MAX_RETARDO_COMUNICACIONES)
                MiRespuesta = JSONtoRespuesta(vmStrJsonRespuesta)
                vmErrorFormatoJSON = False
                If MiRespuesta IsNot Nothing Then
                    'convertimos la respuesta JSon en un objeto "MensajeRespuesta"
                    If MiRespuesta.Resultado = Resultados.CORRECTO Then
                        'si los parametros de la respuesta son los enviados en la petición
                        If (MiRespuesta.Comando = mipeticionMF12.Comando And MiRespuesta.PosicionInicio = mipeticionMF12.PosicionInicio And MiRespuesta.NumParametros = mipeticionMF12.NumParametros) Then
                            'descomprimimos los valores recibidos de la respuesta y los volcamos al fichero
                            For i = 0 To mipeticionMF12.NumParametros - 1
                                ' Val parses the leading numeric part of the string, and a
                                ' non-numeric value becomes 0. CStr turns the result back into
                                ' text, so the saved file holds plain numbers.
                                vmFichero.Add(CStr(Val(MiRespuesta.Datos(i))))
                            Next
                        Else
                            ' An echo that doesn't match still adds NumParametros zeros. This
                            ' keeps later blocks at their right indexes, and the error count
                            ' blocks the save afterwards anyway.
                            elementosErrorRecepcion = elementosErrorRecepcion + mipeticionMF12.NumParametros
                            For i = 0 To mipeticionMF12.NumParametros - 1
                                vmFichero.Add(0)
                            Next
                        End If
                    Else
                        elementosErrorRecepcion = elementosErrorRecepcion + mipeticionMF12.NumParametros
                        For i = 0 To mipeticionMF12.NumParametros - 1
                            vmFichero.Add(0)
                        Next
                    End If
                Else
                    elementosErrorRecepcion = elementosErrorRecepcion + mipeticionMF12.NumParametros
                    For i = 0 To mipeticionMF12.NumParametros - 1
                        vmFichero.Add(0)
                    Next
                    ' The raw reply is logged only when it could not be parsed. A parsed error
                    ' reply is not logged.
                    vmErrorFormatoJSON = True
                End If
                If vmErrorFormatoJSON = True Then
                    System.Console.WriteLine(vbCrLf + "Error formato cadena JSON:" + vmStrJsonRespuesta)
                End If
                ' Progress uses the block's start position. For example, a block starting at 160
                ' shows floor(160·100/320) = 50 %. 100 % is set only after the loop ends.
                pbarEstado.Value = Math.Floor((vmposicion * 100) / vmTotalElementos)
                pbarEstado.Text = "   " & Math.Floor(((vmposicion * 100) / vmTotalElementos)) & " %"
                ' Lets pending UI events run between blocks. Anything that sets
                ' mvarProcesoCancelado during a block is seen at the next block's check.
                Application.DoEvents()
            Next

            pbarEstado.Value = 100
            pbarEstado.Text = "100 %"
            HabilitarBotones(True)

            ' Any failed block ends the run here, so a padded list is never checksummed or offered
            ' for saving. The buttons were already re-enabled just above.
            If elementosErrorRecepcion > 0 Then
                Me.Cursor = Cursors.Default
                MsgBox(CStr(elementosErrorRecepcion) & cadRecursos(188) & vbCrLf & cadRecursos(189), MsgBoxStyle.Exclamation, cadRecursos(190))
                Exit Sub
            End If

            'Comprobamos la suma de verificación de recepción
            Dim CRC As Byte = 255
            ' The checksum starts at 255 and XORs every entry except the last, which holds the
            ' expected value. For [1, 2, 252]: 255 xor 1 = 254, 254 xor 2 = 252, and this equals
            ' the last entry, so the list passes. An entry above 255 makes CByte throw, and the
            ' Catch below handles it.
            For vmposicion = 0 To vmFichero.Count - 2
                CRC = CRC Xor CByte(vmFichero.Item(vmposicion))
            Next
            ' A mismatch stops without saving, so only lists that pass the checksum reach the file
            ' dialog.
            If CRC <> CDbl(vmFichero.Item(vmFichero.Count - 1)) Then
                Me.Cursor = Cursors.Default
                MsgBox(cadRecursos(191), MsgBoxStyle.Information, cadRecursos(129))
                Exit Sub
            End If

            sfdGuardarFichero.Filter = cadRecursos(192)
            sfdGuardarFichero.DefaultExt = "mfbin"
            ' Suggested name carries today's date as day_month_two-digit-year. The user may change
            ' it in the dialog.
            sfdGuardarFichero.FileName = "MF12byMFGSM_" & Format(Now, "dd_MM_yy") & ".mfbin"
            Me.Cursor = Cursors.Default
            If sfdGuardarFichero.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' Written as UTF-16 with a byte-order mark. File.ReadAllLines in the upload
                ' handler detects the mark, so the file reads back correctly.
                System.IO.File.WriteAllLines(sfdGuardarFichero.FileName, vmFichero, Encoding.Unicode)
                MsgBox(cadRecursos(193), MsgBoxStyle.Information, "")
            End If

        Catch ex As Exception
            ' Any exception, including a CByte overflow in the checksum, resets the cursor and
            ' re-enables the buttons before reporting ex.Message.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Critical, cadRecursos(129))
            HabilitarBotones(True)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Uploads a .mfbin file, one value per line, to the unit in blocks of nudElementosXlectura.
    ''' Only when every block is acknowledged does it send CONFIRMAR_ESCRITURA_MF12, after the user
    ''' agrees. If any block fails, no confirm command is sent.
    ''' </summary>
    Private Sub btnUploadConfigMF12_Click(sender As System.Object, e As System.EventArgs) Handles btnUploadConfigMF12.Click
        Dim elementosErrorRecepcion As Integer
        Dim vmStrJsonRespuesta As String = ""
        mvarProcesoCancelado = False
        elementosErrorRecepcion = 0
        Dim mipeticionMF12 As New MensajePeticion
        Dim MiRespuesta As New MensajeRespuesta
        Dim t As Integer
        Try
            ' The user must agree before anything is read or sent. Choosing No leaves the form
            ' unchanged, since the buttons are not yet disabled.
            If MsgBox(cadRecursos(194) + vbCrLf + cadRecursos(195), MsgBoxStyle.YesNo, cadRecursos(130)) = MsgBoxResult.No Then
                Exit Sub
            End If
            mvartmsTimeoutGPRS = New System.TimeSpan(0, nudTimeoutConexionGPRS.Value, 0)

            ofdAbrirFichero.Filter = cadRecursos(192)
            Dim vmFichero() As String
            If ofdAbrirFichero.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' An empty file is rejected here. A file with lines but fewer than 117 of them
                ' makes the check below throw an index error, which the Catch reports.
                vmFichero = System.IO.File.ReadAllLines(ofdAbrirFichero.FileName)
                If vmFichero.Length = 0 Then
                    MsgBox(cadRecursos(196), MsgBoxStyle.Information, cadRecursos(129))
                    Exit Sub
                End If
            Else
                Exit Sub
            End If

            Dim PosicionConexionManualDesactivada As Byte
            PosicionConexionManualDesactivada = 64
            ' Line index 52 + 64 = 116 is expected to read exactly "1". Any other text, including
            ' " 1" or "01", asks the user before writing.
            If vmFichero(52 + PosicionConexionManualDesactivada) <> "1" Then
                If MsgBox(cadRecursos(199) + vbCrLf + cadRecursos(198), MsgBoxStyle.YesNo, cadRecursos(197)) = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If


            Me.Cursor = Cursors.WaitCursor
            HabilitarBotones(False)

            'Declaramos que la trama es de tipo ESCRITURA
            mipeticionMF12.LimpiarDatos()
            mipeticionMF12.Comando = Comandos.ESCRITURA_MF12
            pbarEstado.Value = 0
            ' Here the total comes from the file, so a file of N lines sends indexes 0 to N − 1
            ' with the same block arithmetic as the download.
            Dim vmTotalElementos As Integer = vmFichero.Length - 1
            Dim vmposicion As Integer
            ' Each start position is a line index. With 321 lines and 10 per block, the last block
            ' starts at 320 and sends one value.
            For vmposicion = 0 To vmTotalElementos Step nudElementosXlectura.Value
                If mvarProcesoCancelado = True Then
                    HabilitarBotones(True)
                    MsgBox(cadRecursos(200), MsgBoxStyle.Information, "")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                'enviamos la petición de escritura para cada bloque de parámetros
                mipeticionMF12.PosicionInicio = vmposicion ' indicamos la posición del primer valor a escribir
                'indicamos el número de parámetros a Escribir
                If vmTotalElementos - vmposicion >= nudElementosXlectura.Value Then
                    mipeticionMF12.NumParametros = nudElementosXlectura.Value
                Else
                    mipeticionMF12.NumParametros = vmTotalElementos - vmposicion + 1
                End If

                mipeticionMF12.LimpiarDatos()
                ' Values are sent exactly as the text lines read from the file, without numeric
                ' conversion.
                For t = 0 To mipeticionMF12.NumParametros - 1
                    'incluimos los datos a escribir de la posición necesaria y del número de parámetros correcto
                    mipeticionMF12.AddDato(vmFichero(vmposicion + t))
                Next
                vmStrJsonRespuesta = ModComunicaciones.EnviarTramaJson_esperarRespuesta(mipeticionMF12.ToJSONString, TipoConexion.CONEXION_GPRS, MAX_RETARDO_COMUNICACIONES)
                MiRespuesta = JSONtoRespuesta(vmStrJsonRespuesta)
                If MiRespuesta IsNot Nothing Then 'convertimos la respuesta JSon en un objeto "MensajeRespuesta"
                    ' One combined test covers both an error result and a mismatched echo: either
                    ' one counts the whole block as failed. Unlike the download, nothing is
                    ' padded, because nothing is stored.
                    If (MiRespuesta.Resultado = Resultados.CORRECTO And MiRespuesta.Comando = mipeticionMF12.Comando And MiRespuesta.PosicionInicio = mipeticionMF12.PosicionInicio And MiRespuesta.NumParametros = mipeticionMF12.NumParametros) Then
                        'SI LA ESCRITURA ES CORRECTA
                    Else
                        'NO SE HA RECIBIDO EL ACUSE DE RECIBO.
                        elementosErrorRecepcion = elementosErrorRecepcion + mipeticionMF12.NumParametros
                    End If
                Else
                    'NO SE HA RECIBIDO EL ACUSE DE RECIBO.
                    elementosErrorRecepcion = elementosErrorRecepcion + mipeticionMF12.NumParametros
                End If
                ' Progress here divides by the line count. With 321 lines, the block at 160 shows
                ' floor(16000/321) = 49 %.
                pbarEstado.Value = Math.Floor((vmposicion * 100) / (vmFichero.Length))
                pbarEstado.Text = "   " & Math.Floor(((vmposicion * 100) / (vmFichero.Length))) & " %"
                Application.DoEvents()
            Next
            ' Holds at 99 % because the confirmation exchange, if it runs, is still pending.
            pbarEstado.Value = 99
            pbarEstado.Text = "   99 %"
            Me.Cursor = Cursors.Default
            ' Failed blocks end the upload with a warning only. The confirm command is not sent,
            ' so the unit never receives the confirmation for this partial write.
            If elementosErrorRecepcion > 0 Then
                MsgBox(CStr(elementosErrorRecepcion) & cadRecursos(202) + vbCrLf + cadRecursos(201), MsgBoxStyle.Exclamation, cadRecursos(129))
            Else
                ' Choosing No here also ends without the confirm command, even though every block
                ' was acknowledged.
                If MsgBox(cadRecursos(203), MsgBoxStyle.YesNo, cadRecursos(130)) = MsgBoxResult.No Then
                    HabilitarBotones(True)
                    Exit Sub
                End If
                Me.Cursor = Cursors.WaitCursor
                mipeticionMF12.LimpiarDatos()
                ' Reuses the request object, so LimpiarDatos, PosicionInicio 0, the single "NULL"
                ' datum and NumParametros 1 must all be reset, mirroring the dump command of the
                ' download.
                mipeticionMF12.Comando = Comandos.CONFIRMAR_ESCRITURA_MF12
                mipeticionMF12.PosicionInicio = 0
                mipeticionMF12.AddDato("NULL")
                mipeticionMF12.NumParametros = 1
                pbarEstado.Text = "   99 %"
                ' Like the dump command, confirmation gets the longer 30000 wait rather than the
                ' per-block MAX_RETARDO_COMUNICACIONES.
                vmStrJsonRespuesta = ModComunicaciones.EnviarTramaJson_esperarRespuesta(mipeticionMF12.ToJSONString, TipoConexion.CONEXION_GPRS, 30000)
                pbarEstado.Value = 100
                pbarEstado.Text = "   100 %"
                MiRespuesta = JSONtoRespuesta(vmStrJsonRespuesta)
                Me.Cursor = Cursors.Default
                ' Only Resultado is checked on this reply; the echoed fields are not compared.
                If MiRespuesta IsNot Nothing Then
                    If MiRespuesta.Resultado = Resultados.CORRECTO Then
                        MsgBox(cadRecursos(204), MsgBoxStyle.Information, "OK")
                    Else
                        MsgBox(cadRecursos(205), MsgBoxStyle.Critical, cadRecursos(129))
                    End If
                Else
                    MsgBox(cadRecursos(206), MsgBoxStyle.Information, cadRecursos(207))
                End If
            End If

            HabilitarBotones(True)

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            HabilitarBotones(True)
            ' The message prefixes cadRecursos(208) to the exception text. A missing line at index
            ' 116 also lands here.
            MsgBox(cadRecursos(208) & ex.Message, MsgBoxStyle.Critical, cadRecursos(129))
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Switches between two mutually exclusive groups of controls. The GPS-related spinners and
    ''' units combo are enabled only when the box is checked, and the manual time-change fields and
    ''' time zone are enabled only when it is not. Any exception is swallowed.
    ''' </summary>
    Private Sub chkGPS_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkGPS.CheckedChanged
        Try
            If chkGPS.CheckState = CheckState.Checked Then
                'LECTURA GPS activa.
                nudRadioBorneo.Enabled = True
                cmbUnidadesGPS.Enabled = True
                nudTiempoReenvioAlarmaRoturacadena.Enabled = True
                nudVariacionDistanciaAlarma.Enabled = True
                'Se desactiva la actualización ajuste horario mediate los SMS de cambio de hora
                cmbMesAdelantoHora.Enabled = False
                cmbMesAtrasoHora.Enabled = False
                nudHoraCambioHora.Enabled = False
                nudMinutoCambioHora.Enabled = False
                cmbZonaHoraria.Enabled = False
            Else
                'LECTURA GPS desactivada.
                nudRadioBorneo.Enabled = False
                cmbUnidadesGPS.Enabled = False
                nudTiempoReenvioAlarmaRoturacadena.Enabled = False
                nudVariacionDistanciaAlarma.Enabled = False
                'Se activa la actualización ajuste horario mediate los SMS de cambio de hora
                cmbMesAdelantoHora.Enabled = True
                cmbMesAtrasoHora.Enabled = True
                nudHoraCambioHora.Enabled = True
                nudMinutoCambioHora.Enabled = True
                cmbZonaHoraria.Enabled = True
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Local reads go over the serial port, so the GPRS timeout is not refreshed here.
    ''' </summary>
    Private Sub btnLeerLogModoLocal_Click(sender As System.Object, e As System.EventArgs) Handles btnLeerLogModoLocal.Click
        Leer_LOG_Dispositivo(TipoConexion.CONEXION_SERIAL)
    End Sub

    Private Sub btnLeerLogRemoto_Click(sender As System.Object, e As System.EventArgs) Handles btnLeerLogRemoto.Click
        ' Sets the GPRS timeout before the read, because Leer_LOG_Dispositivo itself does not
        ' touch mvartmsTimeoutGPRS.
        mvartmsTimeoutGPRS = New System.TimeSpan(0, nudTimeoutConexionGPRS.Value, 0)
        Leer_LOG_Dispositivo(TipoConexion.CONEXION_GPRS)
    End Sub
    ''' <summary>
    ''' Funcioón lectura del log del dispositivo
    ''' </summary>
    ''' <returns>Boolean</returns>
    ''' <remarks>Función apra leer el log del dispositivo</remarks>
    Private Function Leer_LOG_Dispositivo(Conexion As TipoConexion) As Boolean
        ' Reads the device log in one exchange of 15 values over the given connection. It shows
        ' the values in lblResultadosLog only if the exchange fully succeeds. The result is True
        ' when the method finishes without an exception, even if the reply failed, and False on a
        ' serial connect failure or an exception.
        Try
            Dim vmfichero_LOG As New List(Of String)
            Dim vmErrorFormatoJSON As Boolean = False
            Dim vmStrJsonRespuesta As String = ""
            mvarProcesoCancelado = False
            Dim elementosErrorRecepcion As Integer = 0
            Dim mipeticionLOG As New MensajePeticion
            Dim MiRespuesta As New MensajeRespuesta
            ' Serial mode must open the port first. On failure it returns False before the buttons
            ' are disabled, so there is nothing to restore.
            If Conexion = TipoConexion.CONEXION_SERIAL Then
                If Not ConectarCom() Then
                    MsgBox(cadRecursos(209), MsgBoxStyle.Critical, cadRecursos(129))
                    Leer_LOG_Dispositivo = False
                    Exit Function
                End If
            End If

            HabilitarBotones(False)
            ' Shows every label with "___" placeholders first. If the read fails, the placeholders
            ' stay and the previous log no longer appears.
            lblResultadosLog.Text = cadRecursos(210) & "___" & vbCrLf & cadRecursos(211) & "___" & vbCrLf & cadRecursos(212) & "___" & vbCrLf & cadRecursos(213) & "___" & vbCrLf & cadRecursos(214) & "___" & vbCrLf & cadRecursos(215) & "___" & vbCrLf & cadRecursos(216) & "___" & vbCrLf & cadRecursos(217) & "___" & vbCrLf & cadRecursos(218) & "___" & vbCrLf & cadRecursos(219) & "___" & vbCrLf & cadRecursos(220) & "___" & vbCrLf & cadRecursos(221) & "___" & vbCrLf & cadRecursos(222) & "___" & vbCrLf & cadRecursos(223) & "___" & vbCrLf & cadRecursos(224) & "___"

            'Declaramos que la trama es de tipo LECTURA
            mipeticionLOG.Comando = Comandos.LECTURA_LOG_MFGSM
            pbarEstado.Value = 0
            'enviamos la petición de lectura para cada uno de los parámetros
            mipeticionLOG.NumParametros = 15

            ' PosicionInicio is never set on this request, so the reply must echo the object's
            ' default start position to be accepted.
            mipeticionLOG.LimpiarDatos()
            vmStrJsonRespuesta = ModComunicaciones.EnviarTramaJson_esperarRespuesta(mipeticionLOG.ToJSONString, Conexion, MAX_RETARDO_COMUNICACIONES)
            MiRespuesta = JSONtoRespuesta(vmStrJsonRespuesta)
            vmErrorFormatoJSON = False

            If MiRespuesta IsNot Nothing Then
                'convertimos la respuesta JSon en un objeto "MensajeRespuesta"
                If MiRespuesta.Resultado = Resultados.CORRECTO Then
                    'si los parametros de la respuesta son los enviados en la petición
                    If MiRespuesta.Comando = mipeticionLOG.Comando And MiRespuesta.PosicionInicio = mipeticionLOG.PosicionInicio And MiRespuesta.NumParametros = mipeticionLOG.NumParametros Then
                        'descomprimimos los valores recibidos de la respuesta y los volcamos al fichero
                        For i = 0 To mipeticionLOG.NumParametros - 1
                            ' Log values are kept as the raw strings of Datos, unlike the
                            ' configuration download, which converts them with Val.
                            vmfichero_LOG.Add(MiRespuesta.Datos(i))
                        Next
                    Else
                        'el acuse de recibo es incorrecto
                        elementosErrorRecepcion = elementosErrorRecepcion + mipeticionLOG.NumParametros
                        'el acuse de recibo es incorrecto se mete al fichero los valores indicando ERROR
                        For i = 0 To mipeticionLOG.NumParametros - 1
                            ' Failed reads are padded with "NULL" strings. They are never
                            ' displayed, because any error count skips the display branch.
                            vmfichero_LOG.Add("NULL")
                        Next
                    End If
                Else
                    'no hay acuse de recibo, se mete al fichero los valores indicando ERROR
                    elementosErrorRecepcion = elementosErrorRecepcion + mipeticionLOG.NumParametros
                    For i = 0 To mipeticionLOG.NumParametros - 1
                        vmfichero_LOG.Add("NULL")
                    Next
                End If
            Else
                'la cadena de la respuesta es corrurta
                elementosErrorRecepcion = elementosErrorRecepcion + mipeticionLOG.NumParametros
                'se mete al fichero los valores indicando ERROR
                For i = 0 To mipeticionLOG.NumParametros - 1
                    vmfichero_LOG.Add("NULL")
                Next
                vmErrorFormatoJSON = True
            End If
            If vmErrorFormatoJSON = True Then
                System.Console.WriteLine(vbCrLf + "Error formato cadena JSON:" + vmStrJsonRespuesta)
            End If

            pbarEstado.Value = 100
            pbarEstado.Text = "100 %"
            HabilitarBotones(True)

            ' On success, each of cadRecursos(210) to (224) is paired in order with log values 0
            ' to 14. This relies on the list holding exactly the 15 values requested.
            If elementosErrorRecepcion > 0 Then
                MsgBox(CStr(elementosErrorRecepcion) & cadRecursos(188), MsgBoxStyle.Exclamation, "")
            Else
                'MOSTRAMOS LOS DATOS DEL LOG EN EL FORMULARIO
                lblResultadosLog.Text = cadRecursos(210) & vmfichero_LOG.Item(0).ToString & vbCrLf
                lblResultadosLog.Text = lblResultadosLog.Text & cadRecursos(211) & vmfichero_LOG.Item(1).ToString & vbCrLf
                lblResultadosLog.Text = lblResultadosLog.Text & cadRecursos(212) & vmfichero_LOG.Item(2).ToString & vbCrLf
                lblResultadosLog.Text = lblResultadosLog.Text & cadRecursos(213) & vmfichero_LOG.Item(3).ToString & vbCrLf
                lblResultadosLog.Text = lblResultadosLog.Text & cadRecursos(214) & vmfichero_LOG.Item(4).ToString & vbCrLf
                lblResultadosLog.Text = lblResultadosLog.Text & cadRecursos(215) & vmfichero_LOG.Item(5).ToString & vbCrLf
                lblResultadosLog.Text = lblResultadosLog.Text & cadRecursos(216) & vmfichero_LOG.Item(6).ToString & vbCrLf
                lblResultadosLog.Text = lblResultadosLog.Text & cadRecursos(217) & vmfichero_LOG.Item(7).ToString & vbCrLf
                lblResultadosLog.Text = lblResultadosLog.Text & cadRecursos(218) & vmfichero_LOG.Item(8).ToString & vbCrLf
                lblResultadosLog.Text = lblResultadosLog.Text & cadRecursos(219) & vmfichero_LOG.Item(9).ToString & vbCrLf
                lblResultadosLog.Text = lblResultadosLog.Text & cadRecursos(220) & vmfichero_LOG.Item(10).ToString & vbCrLf
                lblResultadosLog.Text = lblResultadosLog.Text & cadRecursos(221) & vmfichero_LOG.Item(11).ToString & vbCrLf
                lblResultadosLog.Text = lblResultadosLog.Text & cadRecursos(222) & vmfichero_LOG.Item(12).ToString & vbCrLf
                lblResultadosLog.Text = lblResultadosLog.Text & cadRecursos(223) & vmfichero_LOG.Item(13).ToString & vbCrLf
                lblResultadosLog.Text = lblResultadosLog.Text & cadRecursos(224) & vmfichero_LOG.Item(14).ToString & vbCrLf
                MsgBox(cadRecursos(225), MsgBoxStyle.Information, "OK")
            End If

            ' The port opened by ConectarCom is closed on the normal path here and again in the
            ' Catch, so each serial run releases it.
            If Conexion = TipoConexion.CONEXION_SERIAL Then
                'Cierre del puerto de comunicaciones.
                DesconectarCom()
            End If
            Leer_LOG_Dispositivo = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, cadRecursos(129))
            HabilitarBotones(True)
            If Conexion = TipoConexion.CONEXION_SERIAL Then
                'Cierre del puerto de comunicaciones.
                DesconectarCom()
            End If
            ' The Catch re-enables the buttons and closes the serial port before returning False.
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Acciones ante la pulsación de los botones de reset de log.
    ''' </summary>
    ''' <param name="sender">control que ejecuta el evento</param>
    ''' <param name="e">Argunentos del evento</param>
    ''' <remarks></remarks>
    Private Sub btnResetLogRemoto_Click(sender As System.Object, e As System.EventArgs) Handles btnResetLogRemoto.Click, btnResetLogLocal.Click
        ' Shared by the remote and local reset buttons. The connection type is chosen from the
        ' sender's name, and the GPRS timeout is refreshed only for the remote button.
        Dim vmConexion As TipoConexion
        Try
            ' sender is typed as Object, so .name is resolved late. Renaming btnResetLogRemoto
            ' would silently send its clicks down the serial path.
            If sender.name = "btnResetLogRemoto" Then
                vmConexion = TipoConexion.CONEXION_GPRS
                mvartmsTimeoutGPRS = New System.TimeSpan(0, nudTimeoutConexionGPRS.Value, 0)
            Else
                vmConexion = TipoConexion.CONEXION_SERIAL
            End If
            Dim vmStrJsonRespuesta As String = ""
            Dim mipeticionLOG As New MensajePeticion
            Dim MiRespuesta As New MensajeRespuesta
            'Conectamos con el puerto COM.
            If vmConexion = TipoConexion.CONEXION_SERIAL Then
                If Not ConectarCom() Then
                    MsgBox(cadRecursos(226), MsgBoxStyle.Critical, cadRecursos(129))
                    Exit Sub
                End If
            End If

            HabilitarBotones(False)

            'Declaramos que la trama es de tipo RESET del log
            mipeticionLOG.Comando = Comandos.RESET_LOG_MFGS
            ' As with the log read, PosicionInicio and NumParametros are left at their defaults,
            ' and the reply must echo those same defaults to count as success.
            mipeticionLOG.LimpiarDatos()
            vmStrJsonRespuesta = ModComunicaciones.EnviarTramaJson_esperarRespuesta(mipeticionLOG.ToJSONString, vmConexion, MAX_RETARDO_COMUNICACIONES)
            MiRespuesta = JSONtoRespuesta(vmStrJsonRespuesta)

            If MiRespuesta IsNot Nothing Then
                'convertimos la respuesta JSon en un objeto "MensajeRespuesta"
                If MiRespuesta.Resultado = Resultados.CORRECTO Then
                    'si los parametros de la respuesta son los enviados en la petición
                    If MiRespuesta.Comando = mipeticionLOG.Comando And MiRespuesta.PosicionInicio = mipeticionLOG.PosicionInicio And MiRespuesta.NumParametros = mipeticionLOG.NumParametros Then
                        'mensaje de OK!!
                        MsgBox(cadRecursos(227), MsgBoxStyle.Information, "")
                    Else  'el acuse de recibo es incorrecto
                        MsgBox(cadRecursos(228), MsgBoxStyle.Exclamation, cadRecursos(129))
                    End If
                Else 'La respuesta indica que hay error.
                    MsgBox(cadRecursos(228), MsgBoxStyle.Exclamation, cadRecursos(129))
                End If
            Else 'La cadena JSON de respuesta es incorrecta
                MsgBox(cadRecursos(228), MsgBoxStyle.Exclamation, cadRecursos(129))
                ' Only an unparseable reply is written to the console; the two other failure paths
                ' show the message alone.
                System.Console.WriteLine(vbCrLf + "Error formato cadena JSON:" + vmStrJsonRespuesta)
            End If

            'Limpiamos los valores del log en el formulario.
            lblResultadosLog.Text = cadRecursos(210) & "___" & vbCrLf & cadRecursos(211) & "___" & vbCrLf & cadRecursos(212) & "___" & vbCrLf & cadRecursos(213) & "___" & vbCrLf & cadRecursos(214) & "___" & vbCrLf & cadRecursos(215) & "___" & vbCrLf & cadRecursos(216) & "___" & vbCrLf & cadRecursos(217) & "___" & vbCrLf & cadRecursos(218) & "___" & vbCrLf & cadRecursos(219) & "___" & vbCrLf & cadRecursos(220) & "___" & vbCrLf & cadRecursos(221) & "___" & vbCrLf & cadRecursos(222) & "___" & vbCrLf & cadRecursos(223) & "___" & vbCrLf & cadRecursos(224) & "___"
            ' The log labels were reset to placeholders just above, whatever the outcome, so the
            ' form never shows log values from before a reset attempt.
            If vmConexion = TipoConexion.CONEXION_SERIAL Then
                DesconectarCom()
            End If
            HabilitarBotones(True)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, cadRecursos(129))
            HabilitarBotones(True)
            ' vmConexion is set before anything that can throw here, so the Catch closes the port
            ' only for the serial button.
            If vmConexion = TipoConexion.CONEXION_SERIAL Then
                DesconectarCom()
            End If
        End Try
    End Sub

#Region "FUNCIONES DE GESTIÓN DEL PANEL DE CONEXIÓN GPRS DEL MF_GSM"
    ''' <summary>
    ''' Acts as a toggle keyed on the button's Tag. "START" connects to the gateway and "STOP"
    ''' closes the link through CierreConexionGPRS. The Tag changes to "STOP" only after a
    ''' connection that succeeded.
    ''' </summary>
    Private Sub btnConectarPasarelaGPRS_Click(sender As System.Object, e As System.EventArgs) Handles btnConectarPasarelaGPRS.Click
        Try
            If Me.btnConectarPasarelaGPRS.Tag = "START" Then
                Dim ipPublica As String = ""
                ipPublica = WhatsmyIP()

                ' The public address from WhatsmyIP is shown before the connection is tried, so it
                ' is displayed even if the connect then fails.
                lblIPpublica.Text = cadRecursos(229) & ipPublica

                If Not IsNumeric(nudServerPort.Value) Then
                    MsgBox(cadRecursos(230), MsgBoxStyle.Information, cadRecursos(129))
                    Exit Sub
                End If
                Using v As New System.Security.Cryptography.RNGCryptoServiceProvider
                    Dim vBytes(3) As Byte
                    v.GetBytes(vBytes)
                    ' Four random bytes become an unsigned 32-bit number, reduced mod 9999 and
                    ' zero-padded to four digits. A draw of 12345 gives 2346, and 5 gives "0005",
                    ' so keys range from 0000 to 9998.
                    mvarkeygprs = Format(BitConverter.ToUInt32(vBytes, 0) Mod 9999UI, "0000")
                End Using

                ' A new clsCliente is created on each START click and replaces any earlier
                ' ClienteGPRS reference.
                ClienteGPRS = New clsCliente(txtDireccionPasarelaGRPS.Text, nudServerPort.Value)

                Me.Cursor = Cursors.WaitCursor
                Me.Refresh()
                ' Connecting blocks the UI thread. The cursor and the Refresh call just before it
                ' make the wait visible.
                ClienteGPRS.Conectar()
                Me.Cursor = Cursors.Default
                ' If the connection failed, the Tag stays "START" and the form is left as it was,
                ' with only the public-address label updated.
                If ClienteGPRS.EstoyConectadoServidoTCPIP = True Then

                    Me.btnConectarPasarelaGPRS.Tag = "STOP"
                    btnConectarPasarelaGPRS.Text = cadRecursos(231)
                    lblEstadoConexion.Text = cadRecursos(232)

                    pboxEstadoConexionGPRS.BackgroundImage = My.Resources.Amarillo

                    mvartmsTimeoutGPRS = New System.TimeSpan(0, nudTimeoutConexionGPRS.Value, 0)

                    ' Starting tmrConexionGPRS and locking nudServerPort and btnStartServerGPRS
                    ' mark the link as live. CierreConexionGPRS is reached through the "STOP"
                    ' branch.
                    tmrConexionGPRS.Enabled = True
                    nudServerPort.Enabled = False
                    btnStartServerGPRS.Enabled = False

                    ' The key is the first data sent on the new link and is then stored in the
                    ' client, and it is shown to the user just below.
                    ClienteGPRS.EnviarDatos(mvarkeygprs)
                    ClienteGPRS.m_keygprs = mvarkeygprs

                    MsgBox(cadRecursos(175) + vbCrLf + cadRecursos(176) & mvarkeygprs, MsgBoxStyle.Information, cadRecursos(177))
                End If


            Else
                ' Reached when the Tag is "STOP", i.e. after a connection that succeeded.
                CierreConexionGPRS()
            End If
        Catch ex As Exception
            ' Resets the cursor, since an exception inside Conectar would otherwise leave it as a
            ' wait cursor.
            Me.Cursor = Cursors.Default
            MsgBox("Error" + ex.Message)
        End Try
    End Sub
#End Region

End Class
