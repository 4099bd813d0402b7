' Reads and writes the device's parameters over a connection using JSON request and reply
' messages, and converts alarm recipient selections to and from a compact code string. Both
' transfer routines work in blocks of nudElementosXlectura parameters: they send one request per
' block through ModComunicaciones and wait for its reply before building the next. They share the
' mvarProcesoCancelado flag, which the Cancel button sets and each loop polls, and they call
' HabilitarBotones to switch the form into and out of its busy state. Reading builds a list whose
' index equals the parameter number, filling failed blocks with "NULL". Only a read with no errors
' loads that list into the form and ListaParametros.
Imports System.Net.Mail
Imports Newtonsoft.Json
Imports WELDETOR.ModComunicaciones
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports WELDETOR.mdlZIP
Imports WELDETOR.ModFirmware 'para TRamaUPGradeFirmware
Imports System.ComponentModel
Imports WELDETOR.DialogResult

Partial Public Class frmPrincipal
    Inherits DevComponents.DotNetBar.OfficeForm
   '--------------------------------------------------------------------------------------------
    'Convierte una cadena JSON en la respectiva estructura de datos de petición
    Public Function JSONtoPeticion(ByVal jsonstring As String) As MensajePeticion
        ' Any deserialization failure is swallowed and returned as Nothing, so callers must test
        ' for Nothing rather than catch an exception.
        Try
            Return JsonConvert.DeserializeObject(Of MensajePeticion)(jsonstring)

        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    '-------------------------------------------------------------------------------------------
    'Serializa una estructura de datos a una cadena JSON
    Public Function PeticiontoJSON(ByVal peticion As MensajePeticion) As String
        ' Serialization errors give an empty string instead of an exception.
        Try
            Return JsonConvert.SerializeObject(peticion)

        Catch ex As Exception
            Return ""
        End Try
    End Function
    '------------------------------------------------------------------------------------------
    Public Function JSONtoRespuesta(ByVal jsonstring As String) As MensajeRespuesta
        Try
            ' An empty reply is treated as no response without calling the parser; a Nothing
            ' string makes .Length throw, and the Catch also turns that into Nothing.
            If jsonstring.Length = 0 Then Return Nothing
            Return JsonConvert.DeserializeObject(Of MensajeRespuesta)(jsonstring)
        Catch ex As Exception
            ' The failure is only logged to the console; the caller sees just Nothing.
            Console.WriteLine("Error de serialización:" & ex.Message)
            Return Nothing
        End Try
    End Function
    '------------------------------------------------------------------------------------------
    'Serializa una estructura de datos a una cadena JSON
    Public Function RespuestatoJSON(ByVal respuesta As MensajeRespuesta) As String
        Try
            Return JsonConvert.SerializeObject(respuesta)
        Catch ex As Exception
            Return ""
        End Try
    End Function
    '------------------------------------------------------------------------------------------
    'Toma una lista seleccionada en un token editor (objeto token editor) y devuelve una cadena
    'de 10 caracteres conteniendo los códigos de los destinatarios de las alarmas
    Private Function ObtenerDestinatariosAlarma(ByVal tokeneditor As TokenEditor) As String
        ' Each selected token becomes a two-digit code by comparing its text with the twelve
        ' recipient name boxes. The codes are joined in selection order, and the result is forced
        ' to exactly ten characters, which means at most five recipients.
        Dim i As Int16
        Dim TextoSeleccionado As String
        Dim Cadena As String
        Dim CadenaResultante As String
        Try
            CadenaResultante = ""
            For i = 0 To tokeneditor.SelectedTokens.Count - 1
                TextoSeleccionado = tokeneditor.SelectedTokens.Item(i).Value
                ' A token that matches no name gives "00", which EstablecerDestinatariosAlarma
                ' ignores. The checks below are not exclusive, so if two name boxes hold the same
                ' text the higher number wins.
                Cadena = "00"
                If TextoSeleccionado = txtNombreDestinatario1.Text Then Cadena = "01"
                If TextoSeleccionado = txtNombreDestinatario2.Text Then Cadena = "02"
                If TextoSeleccionado = txtNombreDestinatario3.Text Then Cadena = "03"
                If TextoSeleccionado = txtNombreDestinatario4.Text Then Cadena = "04"
                If TextoSeleccionado = txtNombreDestinatario5.Text Then Cadena = "05"
                If TextoSeleccionado = txtNombreDestinatario6.Text Then Cadena = "06"
                If TextoSeleccionado = txtNombreDestinatario7.Text Then Cadena = "07"
                If TextoSeleccionado = txtNombreDestinatario8.Text Then Cadena = "08"
                If TextoSeleccionado = txtNombreDestinatario9.Text Then Cadena = "09"
                If TextoSeleccionado = txtNombreDestinatario10.Text Then Cadena = "10"
                If TextoSeleccionado = txtNombreDestinatario11.Text Then Cadena = "11"
                If TextoSeleccionado = txtNombreDestinatario12.Text Then Cadena = "12"

                CadenaResultante = CadenaResultante & Cadena
            Next

            'Rellenamos con ceros si no llegó a 10 posiciones
            If CadenaResultante.Length < 10 Then
                ' Left padding keeps the codes right-aligned. For example, recipients 3 and 11
                ' give "0311" and then "0000000311". Because every code has two characters the
                ' padding is even, so the pairs stay aligned when read back.
                CadenaResultante = CadenaResultante.PadLeft(10, "0")
            Else
                ' More than five selections are cut to the first five codes; for example, six
                ' tokens give twelve characters and the last pair is dropped.
                CadenaResultante = Mid$(CadenaResultante, 1, 10)
            End If

            Return CadenaResultante

        Catch ex As Exception
            ' On error the partial string is returned left-padded but not truncated.
            Return CadenaResultante.PadLeft(10, "0")
        End Try
    End Function
    '------------------------------------------------------------------------------------------------------------------------------------
    'Mete en el tokeneditor los elementos que hay en el string Destinatarios
    Private Sub EstablecerDestinatariosAlarma(ByVal Destinatarios As String, ByVal tokeneditor As TokenEditor)
        ' Reverses ObtenerDestinatariosAlarma: each code is mapped back to the current text of its
        ' name box, and the matching token is added to the selection. Tokens already selected are
        ' not cleared first.
        Dim i As Byte
        Dim cadena As String
        Dim DestinatarioAsignar As String
        Dim indice As Integer

        Try
            cadena = ""
            DestinatarioAsignar = ""
            indice = -1

            ' The string is read in two-character pairs starting at position 1, matching the
            ' layout built by ObtenerDestinatariosAlarma.
            For i = 1 To Destinatarios.Length Step 2
                cadena = Mid$(Destinatarios, i, 2)

                Select Case cadena
                    Case "01"
                        DestinatarioAsignar = txtNombreDestinatario1.Text
                    Case "02"
                        DestinatarioAsignar = txtNombreDestinatario2.Text
                    Case "03"
                        DestinatarioAsignar = txtNombreDestinatario3.Text
                    Case "04"
                        DestinatarioAsignar = txtNombreDestinatario4.Text
                    Case "05"
                        DestinatarioAsignar = txtNombreDestinatario5.Text
                    Case "06"
                        DestinatarioAsignar = txtNombreDestinatario6.Text
                    Case "07"
                        DestinatarioAsignar = txtNombreDestinatario7.Text
                    Case "08"
                        DestinatarioAsignar = txtNombreDestinatario8.Text
                    Case "09"
                        DestinatarioAsignar = txtNombreDestinatario9.Text
                    Case "10"
                        DestinatarioAsignar = txtNombreDestinatario10.Text
                    Case "11"
                        DestinatarioAsignar = txtNombreDestinatario11.Text
                    Case "12"
                        DestinatarioAsignar = txtNombreDestinatario12.Text
                End Select

                ' "00" pairs come from padding or unmatched selections and add nothing.
                If cadena <> "00" Then
                    indice = ObtenerPosicionDestinatarioDentroDelTokeneditor(DestinatarioAsignar, tokeneditor)
                    ' A name not found among the editor's tokens gives index -1 and is skipped
                    ' without notice.
                    If indice >= 0 Then tokeneditor.SelectedTokens.Add(tokeneditor.Tokens.Item(indice))
                End If
            Next
        Catch ex As Exception
            ' Tokens added before the error stay selected.
            MsgBox(cadRecursos(156) & ex.Message, MsgBoxStyle.Critical, cadRecursos(129))
        End Try
    End Sub
    '-------------------------------------------------------------------------------------------------------------------------------------------
    'Devuelve la posición de un nombre de destinatario dentro de un token editor. Si hay dos nombres
    'iguales únicamente devuelve la primera
    Private Function ObtenerPosicionDestinatarioDentroDelTokeneditor(ByVal nombre As String, ByVal tokeneditor As TokenEditor) As Integer
        Dim i As Integer
        Dim iposicion As Integer

        ' Linear search over all tokens that returns the first match. Only the searched name is
        ' trimmed, so a token value with surrounding spaces will not match. It returns -1 when the
        ' name is not found or on any error, and callers treat that as absent.
        Try
            'Obtenemos la posición del destinatario dentro del token editor
            For i = 0 To tokeneditor.Tokens.Count - 1
                If Trim(nombre) = tokeneditor.Tokens.Item(i).Value Then
                    iposicion = i
                    Return iposicion
                End If
            Next

            Return -1
        Catch ex As Exception
            Return -1
        End Try
    End Function
    '-----------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Function PaddingString(ByVal Cadena As String, ByVal padding As Char, ByVal longitudtotal As Int16) As String
        ' Pads on the right up to longitudtotal only. Longer strings come back unchanged, not
        ' truncated; for example, "AB" with '*' and 5 gives "AB***".
        Try
            If Cadena.Length < longitudtotal Then Cadena = Cadena.PadRight(longitudtotal, padding)
            Return Cadena
        Catch ex As Exception
            Return Cadena
        End Try
    End Function
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub btnEscribirJSON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEscribirJSON.Click
        ' This button always uses the serial connection; EscribirDispositivo opens and closes the
        ' port itself.
        EscribirDispositivo(TipoConexion.CONEXION_SERIAL)
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------------------------------------------------------
    'Realiza la fase de escritura del terminal. Toma los elementos de la lista Lista Parametros 
    'y los escribe en el dispositivo
    Private Function EscribirDispositivo(ByVal conexion As TipoConexion) As Boolean
        Dim i As Integer
        Dim listadatos As List(Of String)
        Dim respuesta As String
        Dim numerrores As Integer

        ' Sends the parameter list in blocks and counts as errors every parameter of a block whose
        ' reply is missing, unparseable or not CORRECTO. It returns False only when the serial
        ' port cannot be opened or an exception occurs; a cancelled write returns True.
        Try
            ' For connection types other than serial, no connection is opened here.
            If conexion = TipoConexion.CONEXION_SERIAL Then
                If ConectarCom() = False Then
                    MsgBox(cadRecursos(157), MsgBoxStyle.Critical, cadRecursos(129))
                    Return False
                End If
            End If

            Me.Cursor = Cursors.WaitCursor

            listadatos = New List(Of String)
            ' The list is created empty and filled by RellenarListaDeParametros on every write.
            RellenarListaDeParametros(listadatos)

            respuesta = ""

            'Iniciamos la escritura
            mvarProcesoCancelado = False
            ' Errors are counted in parameters, not in blocks.
            numerrores = 0

            Dim Peticion As New MensajePeticion
            Dim MiRespuesta As New MensajeRespuesta

            'Establecemos el botón de "Cancelar"
            HabilitarBotones(False)

            'Establecemos el comando
            Peticion.Comando = Comandos.ESCRITURA_MFGSM
            ' The loop below starts at index 1, so the element at index 0 is never sent. The step
            ' is the block size.
            pbarEstado.Value = 0

            'Realizamos la operación mientras no hayamos llegado al final
            For i = 1 To listadatos.Count - 1 Step nudElementosXlectura.Value
                'Verificamos si se ha presionado el botón de cancelar
                If mvarProcesoCancelado = True Then
                    HabilitarBotones(True)
                    ' Blocks sent before the cancel stay written, and the cancellation is reported
                    ' as success.
                    MsgBox(cadRecursos(158), MsgBoxStyle.Information, "")
                    Me.Cursor = Cursors.Default
                    DesconectarCom()
                    Return True
                End If

                'Establecemos la posición de inicio
                Peticion.PosicionInicio = i

                'Evaluamos el número de datos. Si llegamos al final puede que el
                'número de datos a escribir sea menor
                If (listadatos.Count - 1 - i) >= nudElementosXlectura.Value Then
                    ' Example with 11 items (indices 0 to 10) and a block size of 4: i=1 sends
                    ' items 1-4 and i=5 sends 5-8. At i=9 only 10-9=1 remains, which is below 4,
                    ' so the Else sends 11-9=2 items (9 and 10).
                    Peticion.NumParametros = nudElementosXlectura.Value
                Else
                    Peticion.NumParametros = listadatos.Count - 1 - i + 1
                End If

                ' The same Peticion object is reused for every block, so the previous block's data
                ' must be cleared or it would be sent again.
                Peticion.LimpiarDatos()

                'Settear los datos que se van a transmitir
                For j As Integer = 0 To Peticion.NumParametros - 1
                    Peticion.AddDato(listadatos.Item(i + j))
                Next

                ' Each block waits for its own reply, up to MAX_RETARDO_COMUNICACIONES, before the
                ' next block is built.
                respuesta = ModComunicaciones.EnviarTramaJson_esperarRespuesta(Peticion.ToJSONString, conexion, MAX_RETARDO_COMUNICACIONES)

                ' A reply that is empty or not valid JSON gives Nothing and is counted like an
                ' explicit non-CORRECTO result.
                MiRespuesta = JSONtoRespuesta(respuesta)
                If MiRespuesta IsNot Nothing Then
                    If MiRespuesta.Resultado <> Resultados.CORRECTO Then numerrores = numerrores + Peticion.NumParametros
                Else
                    numerrores = numerrores + Peticion.NumParametros
                End If

                'Actualizamos el progressbar
                pbarEstado.Value = Math.Floor((i * 100) / listadatos.Count)
                pbarEstado.Text = "   " & Math.Floor((i * 100) / listadatos.Count) & " %"

                ' DoEvents lets the form repaint and handle the Cancel click between blocks;
                ' without it mvarProcesoCancelado could not change while the loop runs.
                Application.DoEvents()
            Next

            pbarEstado.Value = 100
            pbarEstado.Text = "   100 %"


            HabilitarBotones(True)

            ' The port is closed here, in the cancel path and in the Catch.
            DesconectarCom()

            Me.Cursor = Cursors.Default

            ' The message shows how many parameters failed, not which ones.
            If numerrores > 0 Then
                MsgBox(cadRecursos(159) & numerrores, MsgBoxStyle.Exclamation)
            Else
                MsgBox(cadRecursos(160), MsgBoxStyle.Information, "")
            End If

            Return True
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            HabilitarBotones(True)
            ' Any exception restores the cursor and buttons, shows the error and reports failure.
            DesconectarCom()
            MsgBox(ex.Message, MsgBoxStyle.Critical, cadRecursos(129))
            Return False
        End Try
    End Function
    '------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub btnLeerSerial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeerSerialJSON.Click
        LeerDispositivo(TipoConexion.CONEXION_SERIAL)
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------
    'Realiza la fase de lectura del terminal. Lee los parámetros del dispositivo
    'y con ellos rellena el formulario y la lista Lista Parametros
    Private Function LeerDispositivo(ByVal Conexion As TipoConexion) As Boolean
        Dim i As Integer

        Dim listadatos As List(Of String)
        Dim respuesta As String
        Dim numerrores As Integer

        ' Requests parameters 0 to ULTIMO_PARAMETRO in blocks and appends each block's values in
        ' order, so the list index equals the parameter number. The result reaches the form only
        ' if every block succeeds.
        Try
            listadatos = New List(Of String)
            respuesta = ""

            'Iniciamos la lectura
            mvarProcesoCancelado = False
            numerrores = 0

            Dim Peticion As New MensajePeticion
            Dim MiRespuesta As New MensajeRespuesta

            If Conexion = TipoConexion.CONEXION_SERIAL Then
                If ConectarCom() = False Then
                    MsgBox(cadRecursos(161), MsgBoxStyle.Critical, cadRecursos(129))
                    Return False
                End If
            End If

            'Establecemos el botón de "Cancelar"
            HabilitarBotones(False)

            'Establecemos el comando
            Peticion.Comando = Comandos.LECTURA_MFGSM
            pbarEstado.Value = 0

            'Realizamos la operación mientras no hayamos llegado al final
            For i = 0 To ULTIMO_PARAMETRO Step nudElementosXlectura.Value
                'Verificamos si se ha presionado el botón de cancelar
                If mvarProcesoCancelado = True Then
                    HabilitarBotones(True)
                    MsgBox(cadRecursos(162), MsgBoxStyle.Information, "")
                    ' A cancelled read discards everything read so far and still returns True.
                    If Conexion = TipoConexion.CONEXION_SERIAL Then DesconectarCom()
                    Return True
                End If

                'Establecemos la posición de inicio
                Peticion.PosicionInicio = i

                'Evaluamos el número de datos. Si llegamos al final puede que el
                'número de datos a leer sea menor
                If (ULTIMO_PARAMETRO - i) >= nudElementosXlectura.Value Then
                    ' Example with ULTIMO_PARAMETRO=10 and a block size of 4: i=0 and i=4 read 4
                    ' each (0-3 and 4-7). At i=8 only 10-8=2 remain, which is below 4, so the Else
                    ' reads 10-8+1=3 (8-10), giving 11 values in total.
                    Peticion.NumParametros = nudElementosXlectura.Value
                Else
                    Peticion.NumParametros = ULTIMO_PARAMETRO - i + 1
                End If

                ' Read requests carry no data; clearing removes anything left from an earlier use
                ' of the object.
                Peticion.LimpiarDatos()

                respuesta = ModComunicaciones.EnviarTramaJson_esperarRespuesta(Peticion.ToJSONString, Conexion, MAX_RETARDO_COMUNICACIONES)

                MiRespuesta = JSONtoRespuesta(respuesta)
                If MiRespuesta IsNot Nothing Then
                    If MiRespuesta.Resultado = Resultados.CORRECTO Then
                        ' A block is accepted only if the reply echoes the same command, start
                        ' position and count. This keeps a reply meant for another request from
                        ' being stored at the wrong positions.
                        If MiRespuesta.Comando = Peticion.Comando And _
                            MiRespuesta.PosicionInicio = Peticion.PosicionInicio And _
                            MiRespuesta.NumParametros = Peticion.NumParametros Then
                            'Añadimos los datos a la colección
                            For j As Integer = 0 To Peticion.NumParametros - 1
                                listadatos.Add(MiRespuesta.Datos(j))
                            Next
                        Else
                            ' A rejected block is replaced by the same number of "NULL" entries so
                            ' that later parameters keep their index.
                            numerrores = numerrores + Peticion.NumParametros
                            'Añadimos NULL a la colección
                            For j As Integer = 0 To Peticion.NumParametros - 1
                                listadatos.Add("NULL")
                            Next
                        End If
                    Else
                        numerrores = numerrores + Peticion.NumParametros
                        'Añadimos NULL a la colección
                        For j As Integer = 0 To Peticion.NumParametros - 1
                            listadatos.Add("NULL")
                        Next
                    End If
                Else
                    numerrores = numerrores + Peticion.NumParametros
                    'Añadimos NULL a la colección
                    For j As Integer = 0 To Peticion.NumParametros - 1
                        listadatos.Add("NULL")
                    Next
                    ' The raw reply is logged to help diagnose why it could not be parsed.
                    Console.WriteLine(vbCrLf & "Error formato cadena JSON:" & respuesta)
                End If

                'Actualizamos el progressbar
                pbarEstado.Value = Math.Floor((i * 100) / ULTIMO_PARAMETRO)
                pbarEstado.Text = "   " & Math.Floor((i * 100) / ULTIMO_PARAMETRO) & " %"

                Application.DoEvents()
            Next

            pbarEstado.Value = 100
            pbarEstado.Text = "100 %"

            HabilitarBotones(True)

            ' If any block failed, the read values are discarded: neither the form nor
            ' ListaParametros changes, and only the error count is shown.
            If numerrores > 0 Then
                MsgBox(cadRecursos(163) & numerrores, MsgBoxStyle.Exclamation, "")
            Else
                'Rellenamos el formulario con la lista de datos leídos
                RellenarFormularioconLista(listadatos)
                ' ListaParametros is replaced only after the form has been filled from the new
                ' list.
                ListaParametros = listadatos
                MsgBox(cadRecursos(165), MsgBoxStyle.Information, cadRecursos(164))
            End If

            ' Only a serial connection is closed here, matching the fact that only serial is
            ' opened above.
            If Conexion = TipoConexion.CONEXION_SERIAL Then DesconectarCom()

            Return True
        Catch ex As Exception
            MsgBox(cadRecursos(166) & ex.Message, MsgBoxStyle.Critical, cadRecursos(129))

            HabilitarBotones(True)
            If Conexion = TipoConexion.CONEXION_SERIAL Then DesconectarCom()

            Return False
        End Try
    End Function
    '-------------------------------------------------------------------------------------------------------------------------------------------------------------
    'Habilitar y deshabilitar el botón de cancelar
    Private Sub HabilitarBotones(ByVal estado As Boolean)
        ' Switches the form between idle (estado True) and busy (False). On Error Resume Next
        ' skips any failing statement, so one bad control does not stop the remaining updates.
        On Error Resume Next
        If estado = True Then
            pbarEstado.Visible = False
            btnCancelar.Enabled = False
            btnEscribirJSON.Enabled = True
            btnLeerSerialJSON.Enabled = True

            'Servidor GPRS
            If Not ServidorGPRS Is Nothing Then
                If ServidorGPRS.EstoyConectado = True Then
                    btnDownloadConfigMF12.Enabled = True
                    btnUploadConfigMF12.Enabled = True
                    btnLeerParametrosXgprs.Enabled = True
                    btnEscribirParametrosXgprs.Enabled = True
                    btnLeerLogRemoto.Enabled = True
                    btnResetLogRemoto.Enabled = True
                Else
                    btnDownloadConfigMF12.Enabled = False
                    btnUploadConfigMF12.Enabled = False
                    btnLeerParametrosXgprs.Enabled = False
                    btnEscribirParametrosXgprs.Enabled = False
                    btnLeerLogRemoto.Enabled = False
                    btnResetLogRemoto.Enabled = False
                End If
            End If


            'cliente GPRS
            If Not ClienteGPRS Is Nothing Then
                If ClienteGPRS.EstoyConectadoGPRS = True Then
                    btnDownloadConfigMF12.Enabled = True
                    btnUploadConfigMF12.Enabled = True
                    btnLeerParametrosXgprs.Enabled = True
                    btnEscribirParametrosXgprs.Enabled = True
                    btnLeerLogRemoto.Enabled = True
                    btnResetLogRemoto.Enabled = True
                Else
                    btnDownloadConfigMF12.Enabled = False
                    btnUploadConfigMF12.Enabled = False
                    btnLeerParametrosXgprs.Enabled = False
                    btnEscribirParametrosXgprs.Enabled = False
                    btnLeerLogRemoto.Enabled = False
                    btnResetLogRemoto.Enabled = False
                End If
            End If
            Me.Cursor = Cursors.Default
        Else
            pbarEstado.Text = ""
            pbarEstado.Visible = True
            btnCancelar.Enabled = True
            btnEscribirJSON.Enabled = False
            btnLeerSerialJSON.Enabled = False
            'DESHABILITAR 

            'Servidor GPRS
            If ServidorGPRS Is Nothing Then
                btnDownloadConfigMF12.Enabled = False
                btnUploadConfigMF12.Enabled = False
                btnLeerParametrosXgprs.Enabled = False
                btnEscribirParametrosXgprs.Enabled = False
                btnLeerLogRemoto.Enabled = False
                btnResetLogRemoto.Enabled = False
            Else
                If ServidorGPRS.EstoyConectado = True Then
                    btnDownloadConfigMF12.Enabled = False
                    btnUploadConfigMF12.Enabled = False
                    btnLeerParametrosXgprs.Enabled = False
                    btnEscribirParametrosXgprs.Enabled = False
                    btnLeerLogRemoto.Enabled = False
                    btnResetLogRemoto.Enabled = False
                End If
            End If


            'Cliente GPRS
            If Not ClienteGPRS Is Nothing Then
                If ClienteGPRS.EstoyConectadoGPRS = True Then
                    btnDownloadConfigMF12.Enabled = False
                    btnUploadConfigMF12.Enabled = False
                    btnLeerParametrosXgprs.Enabled = False
                    btnEscribirParametrosXgprs.Enabled = False
                    btnLeerLogRemoto.Enabled = False
                    btnResetLogRemoto.Enabled = False
                Else
                    btnDownloadConfigMF12.Enabled = False
                    btnUploadConfigMF12.Enabled = False
                    btnLeerParametrosXgprs.Enabled = False
                    btnEscribirParametrosXgprs.Enabled = False
                    btnLeerLogRemoto.Enabled = False
                    btnResetLogRemoto.Enabled = False
                End If
            End If
            ' The busy cursor set here is reset when HabilitarBotones(True) runs.
            Me.Cursor = Cursors.WaitCursor
        End If
        Me.Refresh()
        'Deshabilitamos las opciones en modo ajustes
        If lblEstadoConexion.Tag = "RECON" Then
            btnDownloadConfigMF12.Enabled = False
            btnUploadConfigMF12.Enabled = False
            btnLeerParametrosXgprs.Enabled = False
            btnEscribirParametrosXgprs.Enabled = False
            btnLeerLogRemoto.Enabled = False
            btnResetLogRemoto.Enabled = False
        End If
    End Sub
    '-------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        ' Only sets the flag. The running transfer notices it at the start of its next block,
        ' after DoEvents has let this click through.
        mvarProcesoCancelado = True
    End Sub
    '--------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub btnPrueba_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrueba.Click
        ' Opens the update form without blocking this one.
        frmUpdateApp.Show()

    End Sub

    Private Sub chkAllBandsMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAllBandsMode.CheckedChanged
        Try
            ' Checking all bands clears and locks the seven individual band options so none stays
            ' selected alongside it. Unchecking re-enables them but leaves them all unchecked.
            If chkAllBandsMode.CheckState = CheckState.Checked Then
                chkEGSM_Mode.Enabled = False
                chkEGSM_Mode.CheckState = CheckState.Unchecked

                chkDCS_Mode.Enabled = False
                chkDCS_Mode.CheckState = CheckState.Unchecked

                chkGSM850_Mode.Enabled = False
                chkGSM850_Mode.CheckState = CheckState.Unchecked

                chkPCS_Mode.Enabled = False
                chkPCS_Mode.CheckState = CheckState.Unchecked

                chkEGSM_DCS_Mode.Enabled = False
                chkEGSM_DCS_Mode.CheckState = CheckState.Unchecked

                chkGSM850_PCS_Mode.Enabled = False
                chkGSM850_PCS_Mode.CheckState = CheckState.Unchecked

                chkEGSM_PCS_Mode.Enabled = False
                chkEGSM_PCS_Mode.CheckState = CheckState.Unchecked
            Else
                chkEGSM_Mode.Enabled = True
                chkDCS_Mode.Enabled = True
                chkGSM850_Mode.Enabled = True
                chkPCS_Mode.Enabled = True
                chkEGSM_DCS_Mode.Enabled = True
                chkGSM850_PCS_Mode.Enabled = True
                chkEGSM_PCS_Mode.Enabled = True
            End If
        Catch ex As Exception

        End Try

    End Sub

End Class
