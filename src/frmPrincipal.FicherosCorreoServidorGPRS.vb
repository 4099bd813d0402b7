' Moves the device's parameter list between the form, files, email and a TCP server that a remote
' station connects to. The shared list ListaParametros is the hub: loading a file replaces it and
' refills the form, the email body is built from it, and saving fills a new list through
' RellenarListaDeParametros. The server path starts in btnStartServerGPRS_Click, which makes a
' one-time key, binds the listener and starts a countdown. ConexionEstablecida accepts a station
' only if it returns that key. tmrConexionGPRS_Tick and CierreConexionGPRS end the session and put
' the controls back to their idle state.
Imports System
Imports System.IO
Imports System.IO.Ports
Imports System.Net.Mail
Imports System.ComponentModel
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading

Partial Public Class frmPrincipal
    Inherits DevComponents.DotNetBar.OfficeForm

    ' Variables privadas


    '=========================================================
    '-- Procesos generales

    Private Sub btnLeerFichero_Click(sender As Object, e As EventArgs) Handles btnLeerFichero.Click
        ' Any failure while reading or loading the file lands in the Catch, which restores the
        ' cursor before reporting, so the form never stays in the wait state.
        Try
            If ofdAbrirFichero.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Each line of the file becomes one parameter, in file order. ReadAllLines detects
                ' a byte order mark, so files saved as Unicode by btnEscribirFichero_Click read
                ' back correctly.
                Dim rows As String() = IO.File.ReadAllLines(ofdAbrirFichero.FileName)
                ' An empty file is rejected before the cursor changes or the current parameters
                ' are cleared, so the loaded configuration survives a bad pick.
                If rows.Count = 0 Then
                    MsgBox(cadRecursos(167), MsgBoxStyle.Information, cadRecursos(129))
                    Exit Sub
                End If

                ' The wait cursor covers the clear, add and form refill. Both the normal path and
                ' the Catch set it back to Default.
                Cursor = Cursors.WaitCursor

                ' Limpiar los datos en los parametros
                ListaParametros.Clear()
                '   Cargar los datos procedentes del fichero en los parámetros
                ListaParametros.AddRange(rows)
                ' Cargar datos en la aplicación
                RellenarFormularioconLista(ListaParametros)

                Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(cadRecursos(168) & Err.Description, MsgBoxStyle.Critical, "")
        End Try
    End Sub

    Private Sub btnEscribirFichero_Click(sender As Object, e As EventArgs) Handles btnEscribirFichero.Click
        '30/12/2017--------------------------------------------------------------
        ' Descripción: Función que genera un fichero de configuración para el MF09
        '-- Modificaciones:
        '--------------------------------------------------------------
        Try
            ' Suggests a name built from the current day, for example "Save_05_03_24.mfg" with the
            ' pattern dd_MM_yy; the user can still change it in the dialog.
            sfdGuardarFichero.FileName = "Save_" & Format(Now, "dd_MM_yy") & ".mfg"
            sfdGuardarFichero.DefaultExt = "mfg"
            ' Guardar el fichero de configuración
            If sfdGuardarFichero.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' A new list is built on every save, so the saved file reflects what
                ' RellenarListaDeParametros produces now rather than what was last loaded into
                ' ListaParametros.
                Dim listaConfig As New List(Of String)

                RellenarListaDeParametros(listaConfig)
                ' Writes one parameter per line in UTF-16 with a byte order mark, which is the
                ' layout btnLeerFichero_Click reads back line by line.
                File.WriteAllLines(sfdGuardarFichero.FileName, listaConfig, Encoding.Unicode)
                MsgBox(cadRecursos(169), MsgBoxStyle.Information, "")
            End If

        Catch ex As Exception
            MsgBox(cadRecursos(170) & Err.Description, MsgBoxStyle.Critical, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Raised by Smtp_Server when a SendAsync started in btnEnviarConfigXemail_Click finishes, is
    ''' cancelled or fails. It reports the result and returns the button to its send state.
    ''' </summary>
    Private Sub SendCompletedCallback(sender As Object, e As AsyncCompletedEventArgs)
        ' Get the unique identifier for this asynchronous operation.
        Try

            Dim token As String = CType(e.UserState, String)
            ' Cancellation is checked before Error, so a send stopped through SendAsyncCancel is
            ' reported as cancelled and not as a failure.
            If e.Cancelled Then
                MsgBox("Envio cancelado", MsgBoxStyle.Critical, "")
            ElseIf Not (e.Error Is Nothing) Then
                MsgBox("Envio cancelado con error " & vbCrLf & e.Error.ToString)
            Else
                MsgBox("Mensaje enviado corréctamente", MsgBoxStyle.OkCancel, "")
            End If

            ' Resetting Tag to "SEND" is what lets the next click start a new send instead of
            ' calling SendAsyncCancel again.
            btnEnviarConfigXemail.Tag = "SEND"
            btnEnviarConfigXemail.Text = "Enviar Email"

        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical, "")
        End Try
    End Sub

    ''' <summary>
    ''' Works as a two-state button, told apart by Tag. On "SEND" it builds and starts an
    ''' asynchronous send and switches to "CANCEL"; on "CANCEL" it asks Smtp_Server to abort the
    ''' send in progress, and SendCompletedCallback later restores the send state.
    ''' </summary>
    Private Sub btnEnviarConfigXemail_Click(sender As Object, e As EventArgs) Handles btnEnviarConfigXemail.Click

        Try
            ' Only the beacon identifier is checked here. An empty value stops before the button
            ' state or the SMTP settings are touched.
            If txtIdentificadorBaliza.Text = "" Then
                MsgBox("Falta información")
                Exit Sub
            End If

            ' Tag is switched to "CANCEL" before the send starts, so a second click during the
            ' send takes the cancel branch.
            If (btnEnviarConfigXemail.Tag = "SEND") Then
                btnEnviarConfigXemail.Tag = "CANCEL"
                btnEnviarConfigXemail.Text = "Cancel"

                ' The subject pairs the identifier with the station number, for example identifier
                ' "B7" and station 3 give "B7/3".
                txtSubject.Text = txtIdentificadorBaliza.Text & "/" & nudNumeroEstacion.Value
                ' Default credentials are turned off so that the explicit account and the password
                ' stored in My.Settings.ClaveSMTP are used. SSL is turned on and the port comes
                ' from nudPuertoSMTP.
                Smtp_Server.UseDefaultCredentials = False
                Smtp_Server.Credentials = New Net.NetworkCredential("cuenta.envio@correo.example", My.Settings.ClaveSMTP)
                Smtp_Server.Port = nudPuertoSMTP.Value
                Smtp_Server.EnableSsl = True
                Smtp_Server.Host = "smtp.gmail.com"


                e_mail = New MailMessage()
                e_mail.From = New MailAddress(txtEmailFrom.Text, txtFrom.Text, System.Text.Encoding.UTF8)
                e_mail.To.Add(txtDestinatarioEmail.Text)
                e_mail.Subject = txtSubject.Text
                e_mail.IsBodyHtml = False
                e_mail.BodyEncoding = System.Text.Encoding.UTF8
                e_mail.SubjectEncoding = System.Text.Encoding.UTF8
                e_mail.DeliveryNotificationOptions = DeliveryNotificationOptions.None

                ' The body starts with a fixed header line, then has one line per parameter: the
                ' index as three digits, then the value between "#" marks. For example, parameter
                ' 7 with value "ABC" gives "007#ABC#".
                e_mail.Body = "MFGSM05" & vbCrLf
                For i As Integer = 0 To ListaParametros.Count - 1
                    e_mail.Body = e_mail.Body & Format(i, "000") & "#" & ListaParametros(i) & "#" & vbCrLf
                Next

                ' Removing the handler before adding it keeps exactly one subscription, however
                ' many sends have been made, so SendCompletedCallback runs once per send. Removing
                ' a handler that is not attached does nothing.
                RemoveHandler Smtp_Server.SendCompleted, AddressOf SendCompletedCallback
                AddHandler Smtp_Server.SendCompleted, AddressOf SendCompletedCallback
                Dim userState As String = ""

                ' SendAsync returns at once. The result arrives later through
                ' SendCompletedCallback, so the button stays in its cancel state until then.
                Smtp_Server.SendAsync(e_mail, userState)
            Else
                ' SendAsyncCancel does not reset the button itself. The completion callback fires
                ' with Cancelled set and does that.
                Smtp_Server.SendAsyncCancel()
            End If

        Catch ex As Exception
            ' If building or starting the message throws, the button is put back to its send state
            ' here, because no completion callback will follow.
            btnEnviarConfigXemail.Tag = "SEND"
            btnEnviarConfigXemail.Text = "Enviar Email"
            MsgBox("Error al enviar el correo electrónico: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Limits the token editor to at most five selected tokens: five passes and six fails. If the
    ''' cast or the count throws, IsValid is left as it was.
    ''' </summary>
    Private Sub SuperValidator1_CustomValidatorValidateValue(sender As Object, e As DevComponents.DotNetBar.Validator.ValidateValueEventArgs) Handles SuperValidator1.CustomValidatorValidateValue
        Try
            Dim tkeDestinatarios As DevComponents.DotNetBar.Controls.TokenEditor = CType(e.ControlToValidate, DevComponents.DotNetBar.Controls.TokenEditor)

            If tkeDestinatarios.SelectedTokens.Count > 5 Then
                e.IsValid = False
            Else
                e.IsValid = True
            End If
        Catch ex As Exception
            ' Do nothing
            ' We should never get here in valid scenario
        End Try
    End Sub

    ''' <summary>
    ''' Clearing first means repeated calls do not duplicate entries. Items are added in a fixed
    ''' order from GMT-11:00 to GMT+13:00, so each index always refers to the same zone.
    ''' </summary>
    Private Sub InicializarCombosHorarios()
        cmbZonaHoraria.Items.Clear()
        cmbZonaHoraria.Items.Add("(GMT-11:00) Isla Midway,Samoa")
        cmbZonaHoraria.Items.Add("(GMT-10:00) Hawai")
        cmbZonaHoraria.Items.Add("(GMT-09:00) Alaska")
        cmbZonaHoraria.Items.Add("(GMT-08:00) Hora del Pacífico (EE.UU. y Canadá)")
        cmbZonaHoraria.Items.Add("(GMT-08:00) Tijuana, Baja California")
        cmbZonaHoraria.Items.Add("(GMT-07:00) Arizona")
        cmbZonaHoraria.Items.Add("(GMT-07:00) Chihuahua, La Paz, Mazatlán - Antiguo")
        cmbZonaHoraria.Items.Add("(GMT-07:00) Chihuahua, La Paz, Mazatlán - Nuevo")
        cmbZonaHoraria.Items.Add("(GMT-07:00) Hora de las Montañas Rocosas (EE.UU. y Canadá)")
        cmbZonaHoraria.Items.Add("(GMT-06:00) América Central")
        cmbZonaHoraria.Items.Add("(GMT-06:00) Guadalajara, Ciudad de México, Monterrey - Antiguo")
        cmbZonaHoraria.Items.Add("(GMT-06:00) Guadalajara, Ciudad de México, Monterrey - Nuevo")
        cmbZonaHoraria.Items.Add("(GMT-06:00) Hora central (EE.UU. y Canadá)")
        cmbZonaHoraria.Items.Add("(GMT-06:00) Saskatchewan")
        cmbZonaHoraria.Items.Add("(GMT-05:00) Bogotá, Lima, Quito, Rio Branco")
        cmbZonaHoraria.Items.Add("(GMT-05:00) Hora oriental (EE.UU. y Canadá)")
        cmbZonaHoraria.Items.Add("(GMT-05:00) Indiana (Este)")
        cmbZonaHoraria.Items.Add("(GMT-04:30) Caracas")
        cmbZonaHoraria.Items.Add("(GMT-04:00) hora del Atlántico (Canadá)")
        cmbZonaHoraria.Items.Add("(GMT-04:00) La Paz")
        cmbZonaHoraria.Items.Add("(GMT-04:00) Manaus")
        cmbZonaHoraria.Items.Add("(GMT-04:00) Santiago")
        cmbZonaHoraria.Items.Add("(GMT-03:30) Terranova")
        cmbZonaHoraria.Items.Add("(GMT-03:00) Brasilia")
        cmbZonaHoraria.Items.Add("(GMT-03:00) Buenos Aires, Georgetown")
        cmbZonaHoraria.Items.Add("(GMT-03:00) Groenlandia")
        cmbZonaHoraria.Items.Add("(GMT-03:00) Montevideo")
        cmbZonaHoraria.Items.Add("(GMT-02:00) Atlántico Central")
        cmbZonaHoraria.Items.Add("(GMT-01:00) Azores")
        cmbZonaHoraria.Items.Add("(GMT-01:00) Islas del Cabo Verde")
        cmbZonaHoraria.Items.Add("(GMT+00:00) Casablanca, Monrovia, Reykjayik")
        cmbZonaHoraria.Items.Add("(GMT+00:00) Hora del meridiano de Greenwich: Dublín, Edimburgo, Lisboa, Londres")
        cmbZonaHoraria.Items.Add("(GMT+01:00) África Central Occ.")
        cmbZonaHoraria.Items.Add("(GMT+01:00) Amsterdam, Berlín, Berna, Roma, Estocolmo, Viena")
        cmbZonaHoraria.Items.Add("(GMT+01:00) Belgrado, Bratislava, Budapest, Lubiana, Praga")
        cmbZonaHoraria.Items.Add("(GMT+01:00) Bruselas, Capenhague, Madrid, París")
        cmbZonaHoraria.Items.Add("(GMT+01:00) Sarajevo, Escopia, Varsovia, Zágreb")
        cmbZonaHoraria.Items.Add("(GMT+02:00) Ammán")
        cmbZonaHoraria.Items.Add("(GMT+02:00) Atenas, Bucarest, Estambul")
        cmbZonaHoraria.Items.Add("(GMT+02:00) Beirut")
        cmbZonaHoraria.Items.Add("(GMT+02:00) El Cairo")
        cmbZonaHoraria.Items.Add("(GMT+02:00) Harare, Pretoria")
        cmbZonaHoraria.Items.Add("(GMT+02:00) Helsinki, Kiev, Riga, Sofía, Tallinn, Vilnius")
        cmbZonaHoraria.Items.Add("(GMT+02:00) Jerusalén")
        cmbZonaHoraria.Items.Add("(GMT+02:00) Minsk")
        cmbZonaHoraria.Items.Add("(GMT+02:00) Windhoek")
        cmbZonaHoraria.Items.Add("(GMT+03:00) Baghdad")
        cmbZonaHoraria.Items.Add("(GMT+03:00) Kuwait, Riyadh")
        cmbZonaHoraria.Items.Add("(GMT+03:00) Moscú, S. Petersburgo, Volgogrado")
        cmbZonaHoraria.Items.Add("(GMT+03:00) Nairobi")
        cmbZonaHoraria.Items.Add("(GMT+03:00) Tiflis")
        cmbZonaHoraria.Items.Add("(GMT+03:30) Teherán")
        cmbZonaHoraria.Items.Add("(GMT+04:00) Abu Dhabi, Muscat")
        cmbZonaHoraria.Items.Add("(GMT+04:00) Bakú")
        cmbZonaHoraria.Items.Add("(GMT+04:00) Ereván")
        cmbZonaHoraria.Items.Add("(GMT+04:00) Hora estándar del Caucaso")
        cmbZonaHoraria.Items.Add("(GMT+04:30) Kabul")
        cmbZonaHoraria.Items.Add("(GMT+05:00) Ekaterimburgo")
        cmbZonaHoraria.Items.Add("(GMT+05:00) Islamabad, Karachi, Tashkent")
        cmbZonaHoraria.Items.Add("(GMT+05:30) Sri Jayawardenepura")
        cmbZonaHoraria.Items.Add("(GMT+05:30) Chennai, Kolhata, Mumbai, Nueva Delhi")
        cmbZonaHoraria.Items.Add("(GMT+05:45) Kathmandu")
        cmbZonaHoraria.Items.Add("(GMT+06:00) Almaty, Novosibirsk")
        cmbZonaHoraria.Items.Add("(GMT+06:00) Astana, Dhaka")
        cmbZonaHoraria.Items.Add("(GMT+06:30) Yangon (Rangún)")
        cmbZonaHoraria.Items.Add("(GMT+07:00) Bangkok, Hanoi, Yakarta")
        cmbZonaHoraria.Items.Add("(GMT+07:00) Krasnoyarsk")
        cmbZonaHoraria.Items.Add("(GMT+08:00) Beijing, Chongqing, Hong Kong, Urumqi")
        cmbZonaHoraria.Items.Add("(GMT+08:00) Irkutsk, Ulaan Bataar")
        cmbZonaHoraria.Items.Add("(GMT+08:00) Kuala Lumpur, Singapur")
        cmbZonaHoraria.Items.Add("(GMT+08:00) Perth")
        cmbZonaHoraria.Items.Add("(GMT+08:00) Taipei")
        cmbZonaHoraria.Items.Add("(GMT+09:00) Osaka, Sappora, Tokia")
        cmbZonaHoraria.Items.Add("(GMT+09:00) Seúl")
        cmbZonaHoraria.Items.Add("(GMT+09:00) Yakutsk")
        cmbZonaHoraria.Items.Add("(GMT+09:30) Adelaida")
        cmbZonaHoraria.Items.Add("(GMT+09:30) Darwin")
        cmbZonaHoraria.Items.Add("(GMT+10:00) Brisbane")
        cmbZonaHoraria.Items.Add("(GMT+10:00) Canberra, Melbourne, Sidney")
        cmbZonaHoraria.Items.Add("(GMT+10:00) Guam, Port Moresby")
        cmbZonaHoraria.Items.Add("(GMT+10:00) Hobart")
        cmbZonaHoraria.Items.Add("(GMT+10:00) Vladivostok")
        cmbZonaHoraria.Items.Add("(GMT+11:00) Magadán, Islas Salomón, Nueva Caledonia")
        cmbZonaHoraria.Items.Add("(GMT+12:00) Auckland, Wellington")
        cmbZonaHoraria.Items.Add("(GMT+12:00) Fiji, Kamchatka, Islas Marshall")
        cmbZonaHoraria.Items.Add("(GMT+13:00) Nuku'alofa")
    End Sub

    '=========================================================================

    Private Sub btnStartServerGPRS_Click(sender As Object, e As EventArgs) Handles btnStartServerGPRS.Click
        '-------------------------------------------------------------------------------------
        'DESCRIPCIÓN: El kernel del servidor realiza el Bind y el LISTEN
        '-- Modificaciones
        '03/01/2018 - Incorporar valor aleatorio de 4 dígitos a comparar por el sistema

        Try
            ' Tag "START" means no server is running. Any other value means a server or session
            ' exists, and the click closes it through CierreConexionGPRS.
            If (btnStartServerGPRS.Tag = "START") Then
                Dim Aleatorio As RandomNumberGenerator = RandomNumberGenerator.Create()
                Dim bytesAleatorios(3) As Byte
                Dim IPAddressPublic As String = ""

                ' Muesta IP PUBLICA
                IPAddressPublic = WhatsmyIP()
                ' With no public address there is nothing to tell the station to connect to, so
                ' the start is abandoned before any key is made or any port is bound.
                If IPAddressPublic = "" Then
                    MsgBox(cadRecursos(171), MsgBoxStyle.Information, cadRecursos(172))
                    Exit Sub
                End If

                Aleatorio.GetBytes(bytesAleatorios)
                ' Four random bytes become an unsigned integer, and Mod 9999 brings it into 0 to
                ' 9998, padded to four digits. For example, 12345 gives 2346 and shows as "2346",
                ' while 5 shows as "0005".
                mvarkeygprs = Format(BitConverter.ToUInt32(bytesAleatorios, 0) Mod 9999UI, "0000")
                ServidorGPRS = New classServidor("0.0.0.0", nudServerPort.Value)
                ServidorGPRS.Escuchar()
                lblIPpublica.Text = cadRecursos(173) & IPAddressPublic
                btnStartServerGPRS.Tag = "STOP"
                btnStartServerGPRS.Text = cadRecursos(174)
                pboxEstadoConexionGPRS.BackgroundImage = My.Resources.Resources.Amarillo

                ' The countdown starts when the server starts, so the session is ended by
                ' tmrConexionGPRS_Tick if no station connects and completes its work within the
                ' chosen minutes.
                mvartmsTimeoutGPRS = New TimeSpan(0, nudTimeoutConexionGPRS.Value, 0)
                tmrConexionGPRS.Enabled = True

                nudServerPort.Enabled = False

                ' The key is shown to the operator here because ConexionEstablecida compares it
                ' with what the connecting station sends.
                MsgBox(cadRecursos(175) & vbCrLf & cadRecursos(176) & mvarkeygprs, MsgBoxStyle.Information, cadRecursos(177))
            Else
                CierreConexionGPRS()
            End If
        Catch ex As Exception
            MsgBox(cadRecursos(178) & Err.Description, MsgBoxStyle.Critical, cadRecursos(129))
        End Try
    End Sub

    Private Sub btnLeerParametrosXgprs_Click(sender As Object, e As EventArgs) Handles btnLeerParametrosXgprs.Click
        '-----------------------------------------------------------------------
        '-- DESCRIPCIÓN: Función que lee los parámetros de la estación
        '                Actrualiza el contenido de los labels
        ' Modificaciones
        '-----------------------------------------------------------------------
        mvartmsTimeoutGPRS = New TimeSpan(0, nudTimeoutConexionGPRS.Value, 0)

        LeerDispositivo(TipoConexion.CONEXION_GPRS)
    End Sub

    ''' <summary>
    ''' Runs when the server reports a new connection, possibly on a background thread. The first
    ''' pass re-posts itself to the UI thread with BeginInvoke and returns; the second pass
    ''' validates the key and enables the remote operation buttons.
    ''' </summary>
    Public Sub ConexionEstablecida(IDTerminal As IPEndPoint) Handles ServidorGPRS.NuevaConexion
        '-----------------------------------------------
        '-- Modificaciones
        '03/01/2018 - Leer dato KEY a recibir 

        Try
            If (InvokeRequired) Then
                '-- Ejecutamos la delegate (reentrada del proceso en el mismo punto
                '    pero en un proceso(hilo diferente)
                Dim d As New Delegate_ConexionGPRS(AddressOf ConexionEstablecida)
                BeginInvoke(d, New Object() {IDTerminal})
            Else
                ' The value returned by LeerSocket(30000) must equal the key made at start. Any
                ' mismatch, including a key cleared to "" after a timeout, closes the whole server
                ' and not just this connection.
                If ServidorGPRS.LeerSocket(30000) <> mvarkeygprs Then
                    CierreConexionGPRS()
                    Exit Sub
                End If
                ' Marks the active link as the server path and records the station's endpoint in
                ' ClienteGPRSActual, which other code can then use for the remote read, write,
                ' config and log operations enabled here.
                mvarTipoConexionGPRS = TipoConexion.CONEXION_SERVIDOR_GPRS
                btnStartServerGPRS.Text = cadRecursos(179)
                pboxEstadoConexionGPRS.BackgroundImage = My.Resources.Resources.verde

                btnLeerParametrosXgprs.Enabled = True
                btnEscribirParametrosXgprs.Enabled = True
                btnUploadConfigMF12.Enabled = True
                btnDownloadConfigMF12.Enabled = True
                btnLeerLogRemoto.Enabled = True
                btnResetLogRemoto.Enabled = True

                ClienteGPRSActual = IDTerminal

                ' The timer may have stopped while the server was waiting. Turning it back on
                ' makes the countdown keep running while a station is connected.
                If tmrConexionGPRS.Enabled = False Then tmrConexionGPRS.Enabled = True

            End If
        Catch ex As Exception
            MsgBox(cadRecursos(172) & ex.Message, MsgBoxStyle.Critical, cadRecursos(129))
        End Try

    End Sub

    Private Sub btnEscribirParametrosXgprs_Click(sender As Object, e As EventArgs) Handles btnEscribirParametrosXgprs.Click
        '-----------------------------------------------------------------------
        '-- DESCRIPCIÓN: Función que escribe los parámetros de la estación
        ' Modificaciones
        '-----------------------------------------------------------------------
        mvartmsTimeoutGPRS = New TimeSpan(0, nudTimeoutConexionGPRS.Value, 0)

        ' Mirrors btnLeerParametrosXgprs_Click: the countdown is refilled first, then the write
        ' goes out over the GPRS connection type.
        EscribirDispositivo(TipoConexion.CONEXION_GPRS)
    End Sub

    ''' <summary>
    ''' Each tick is counted as one second off the remaining time. When the time reaches zero, the
    ''' key is cleared so that no later connection can match it, and the timer is stopped before the
    ''' modal message so that it cannot fire again while the message is open.
    ''' </summary>
    Private Sub tmrConexionGPRS_Tick(sender As Object, e As EventArgs) Handles tmrConexionGPRS.Tick
        mvartmsTimeoutGPRS = mvartmsTimeoutGPRS.Subtract(New TimeSpan(0, 0, 1))
        If mvartmsTimeoutGPRS.TotalSeconds <= 0 Then
            mvarkeygprs = ""
            tmrConexionGPRS.Enabled = False
            MsgBox(cadRecursos(180), MsgBoxStyle.Information, cadRecursos(177))
            CierreConexionGPRS()
        End If
        ' Only the Minutes and Seconds parts of the remaining time are shown, padded to two
        ' digits; for example, 4 minutes 59 seconds shows as "04:59".
        lblTimeoutComunicaciones.Text = Format(mvartmsTimeoutGPRS.Minutes, "00") & ":" & Format(mvartmsTimeoutGPRS.Seconds, "00")
    End Sub

    Private Sub nudTimeoutConexionGPRS_ValueChanged(sender As Object, e As EventArgs) Handles nudTimeoutConexionGPRS.ValueChanged
        ' Shows the new full timeout while idle, for example 5 shows as "5:00". The tick handler
        ' overwrites this with the live countdown once it runs.
        lblTimeoutComunicaciones.Text = nudTimeoutConexionGPRS.Value & ":00"
    End Sub

    ''' <summary>
    ''' Serves both as the server's ConexionTerminada handler and as the common teardown for the
    ''' start button, a key mismatch and a timeout. It sets mvarProcesoCancelado, stops the
    ''' countdown, drops the server and client references, disconnects any gateway client, and
    ''' restores every control to its idle state.
    ''' </summary>
    Private Sub CierreConexionGPRS() Handles ServidorGPRS.ConexionTerminada
        Try
            mvarProcesoCancelado = True
            tmrConexionGPRS.Enabled = False
            ' The server is closed whether or not a station has passed the key check.
            If ServidorGPRS IsNot Nothing Then ServidorGPRS.CerrarServidor()
            ClienteGPRSActual = Nothing
            ServidorGPRS = Nothing

            btnStartServerGPRS.Tag = "START"
            btnStartServerGPRS.Text = cadRecursos(181)
            btnStartServerGPRS.Enabled = True
            lblTimeoutComunicaciones.Text = nudTimeoutConexionGPRS.Value & ":00"

            pboxEstadoConexionGPRS.BackgroundImage = My.Resources.Resources.rojo
            btnLeerParametrosXgprs.Enabled = False
            btnEscribirParametrosXgprs.Enabled = False
            btnUploadConfigMF12.Enabled = False
            btnDownloadConfigMF12.Enabled = False
            btnLeerLogRemoto.Enabled = False
            btnResetLogRemoto.Enabled = False
            nudServerPort.Enabled = True

            ' The gateway client is disconnected only if it exists and reports a live connection,
            ' then its reference is dropped, so calling this teardown twice is harmless for that
            ' path.
            If ClienteGPRS IsNot Nothing AndAlso ClienteGPRS.EstoyConectadoServidoTCPIP Then ClienteGPRS.Desconectar()
            ClienteGPRS = Nothing
            btnConectarPasarelaGPRS.Tag = "START"
            nudServerPort.Enabled = True
            btnConectarPasarelaGPRS.Text = cadRecursos(182)
            lblEstadoConexion.Text = cadRecursos(183)
            btnConectarPasarelaGPRS.Enabled = True

            HabilitarBotones(True)
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(cadRecursos(184) & ex.Message, MsgBoxStyle.Critical, cadRecursos(129))
        End Try
    End Sub

End Class
