Imports System.IO.Ports
Imports System.Globalization.CultureInfo

''' <summary>
''' Holds serial-port and GPRS communication helpers that share the main form's open port and GPRS
''' objects.
''' </summary>
Module ModComunicaciones
    ''' <summary>
    ''' Number of attempts each frame gets in EnviarTramaJson_esperarRespuesta before an empty reply
    ''' is returned.
    ''' </summary>
    Public Const MAX_REINTENTOS As Byte = 3
    ''' <summary>
    ''' Serial read timeout in milliseconds, and the default GPRS wait when the caller passes none.
    ''' </summary>
    Public Const MAX_RETARDO_COMUNICACIONES As Integer = 4000


    Public Sub RellenarComboComs(ByRef combcoms As ComboBox)
        Dim Port As String
        Try
            ' Clearing first keeps names from an earlier fill from appearing twice.
            combcoms.Items.Clear()

            ' Iteración de puertos serie
            For Each Port In My.Computer.Ports.SerialPortNames
                combcoms.Items.Add(Port)
            Next

            ' Selecting the first name when any exist gives ConectarCom a non-empty port text to
            ' work with.
            If combcoms.Items.Count > 0 Then
                ' Selecciona el primer item
                combcoms.SelectedIndex = 0
            End If
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical, cadRecursos(129))
        End Try
    End Sub

    Public Function ConectarCom() As Boolean
        Try
            With frmPrincipal
                ' Si ya está conectado
                If .comActivo.IsOpen Then
                    Return True
                End If

                ' Si no se ha seleccionado puerto
                If .cmbListaPuertos.Text = "" Then
                    MsgBox(cadRecursos(242), MsgBoxStyle.Information, "")
                    Return False
                End If

                ' Only baud rate, data bits and handshake are set here; parity and stop bits keep
                ' whatever the port object already has.
                .comActivo.PortName = .cmbListaPuertos.SelectedItem
                .comActivo.BaudRate = 38400
                .comActivo.DataBits = 8
                .comActivo.Handshake = IO.Ports.Handshake.None
                .comActivo.Open()

                Return True
            End With
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical, cadRecursos(129))

            Return False
        End Try
    End Function

    Public Function DesconectarCom() As Boolean
        Try
            ' Si no está conectado no se hace nada
            If frmPrincipal.comActivo.IsOpen = False Then
                Return True
            End If

            ' Both buffers are emptied before closing so unread or unsent bytes are dropped rather
            ' than left behind.
            frmPrincipal.comActivo.DiscardInBuffer()
            frmPrincipal.comActivo.DiscardOutBuffer()
            frmPrincipal.comActivo.Close()

            Return True
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical, cadRecursos(129))

            Return False
        End Try
    End Function

    Public Function EnviarTramaJson_esperarRespuesta(Trama As String, conexion As TipoConexion, Optional timeoutgprs As Integer = MAX_RETARDO_COMUNICACIONES) As String
        On Error GoTo Err_comm

        Dim Resp As String = ""

        ' An empty frame is never sent and yields an empty reply.
        If Trama.Length = 0 Then

            Return ""
        End If

        Dim checksum As Integer = 0

        ' The checksum is computed on the frame as given and then written after its last colon, so
        ' the outgoing frame always ends with that number and a closing brace.
        checksum = ModComunicaciones.CheckSum(Trama)
        Trama = ActualizarChecksumTramaJson(Trama, checksum)

        ' Resp is reset at the top of each pass, and every rejected reply is also blanked, so when
        ' all attempts fail the function returns an empty string.
        For Reintentos As Integer = 1 To MAX_REINTENTOS
            Console.WriteLine(Reintentos & "/" & MAX_REINTENTOS & " Envio trama: " & Trama)
            Resp = ""
            If conexion = TipoConexion.CONEXION_SERIAL Then
                EnviarTramaStrXserial(Trama)
                ' The serial path always waits the fixed timeout and ignores timeoutgprs; the
                ' reply is read up to a CRLF pair.
                frmPrincipal.comActivo.ReadTimeout = MAX_RETARDO_COMUNICACIONES
                Resp = frmPrincipal.comActivo.ReadTo(vbCrLf)
            ElseIf conexion = TipoConexion.CONEXION_GPRS Then
                ' mvarTipoConexionGPRS chooses between the server and client GPRS objects; with
                ' neither value Resp stays empty and the pass counts as a failed attempt.
                If mvarTipoConexionGPRS = ModPrincipal.TipoConexion.CONEXION_SERVIDOR_GPRS Then
                    frmPrincipal.ServidorGPRS.EnviarDatos(Trama)
                    Resp = frmPrincipal.ServidorGPRS.LeerSocket(timeoutgprs)
                ElseIf mvarTipoConexionGPRS = ModPrincipal.TipoConexion.CONEXION_CLIENTE_GPRS Then
                    If Not IsNothing(frmPrincipal.ClienteGPRS) Then
                        frmPrincipal.ClienteGPRS.EnviarDatos(Trama)
                        Resp = frmPrincipal.ClienteGPRS.LeerDatos(timeoutgprs)
                    Else
                        Return ""
                    End If
                End If
            End If

            Resp = Resp.Replace(vbCrLf, "")
            Console.WriteLine("         Recibo trama:" & Resp)

            ' An empty reply starts the next attempt straight away, skipping the DoEvents call
            ' below.
            If Resp.Length = 0 Then
                Continue For
            End If

            Console.WriteLine()

            ' A reply is kept only if it is wrapped in braces and its trailing checksum matches;
            ' that case leaves the loop with Resp set.
            If Resp.StartsWith("{") And Resp.EndsWith("}") Then
                If Not VerificarChecksumTramaJson(Resp) Then
                    Console.WriteLine("Error de checksum")
                    Resp = ""
                Else
                    Exit For
                End If
            Else
                Resp = ""
            End If

            ' Lets the form process pending messages between attempts.
            Application.DoEvents()
        Next

        Return Resp
Err_comm:
        Console.WriteLine("Error: " & Err.Number & " ==> " & Err.Description)

        ' Error number 5 marks the process as cancelled on the main form and resumes at the
        ' statement after the failing one; any other error ends the function with the current
        ' Resp.
        If Err.Number = 5 Then
            frmPrincipal.mvarProcesoCancelado = True
            Resume Next
        End If

        Return Resp
    End Function

    Public Function EnviarTramaStrXserial(Trama As String) As Boolean
        Try
            ' ConectarCom's result is not used; the IsOpen check below decides whether sending can
            ' go on.
            ConectarCom()

            If Not frmPrincipal.comActivo.IsOpen Then
                MsgBox(cadRecursos(243), MsgBoxStyle.Information, "")
                Return False
            End If


            If Trama.Length = 0 Then
                Return True
            End If

            ' Emptying the input buffer before writing keeps stale bytes from being read as the
            ' reply to this frame.
            frmPrincipal.comActivo.DiscardInBuffer()
            frmPrincipal.comActivo.DiscardOutBuffer()

            frmPrincipal.comActivo.WriteLine(Trama)

            Return True

        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical, cadRecursos(129))

            Return False
        End Try
    End Function

    ''' <summary>
    ''' XORs the character codes from the first opening brace through the last colon, starting from
    ''' 255, so the checksum field itself is left out; for example "{:5}" gives 255 xor 123 = 132,
    ''' then 132 xor 58 = 190.
    ''' </summary>
    Public Function CheckSum(Trama As String) As Integer
        Try
            Dim i As Integer
            Dim chk As Integer

            chk = 255
            i = 0

            'buscar {
            i = InStr(Trama, "{")

            'buscar :
            Dim finchk As Integer = InStrRev(Trama, ":")


            For Loops As Integer = i To finchk
                chk = chk Xor Asc(Mid(Trama, Loops, 1))
            Next

            Return chk
        Catch ex As Exception

            ' Any exception yields -1, which never equals a parsed checksum in a well-formed
            ' reply.
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Keeps everything up to and including the last colon and appends the new value and a closing
    ''' brace; "{:5}" with 190 becomes "{:190}".
    ''' </summary>
    Public Function ActualizarChecksumTramaJson(trama As String, newchk As Integer) As String
        Try
            Dim ichk As Integer = InStrRev(trama, ":")
            Return Mid(trama, 1, ichk) & newchk & "}"
        Catch ex As Exception
            Return trama
        End Try
    End Function

    Public Function VerificarChecksumTramaJson(trama As String) As Boolean
        Try
            Dim ChkCalculado As Integer = 0
            Dim strchk As String = ""
            Dim inichk As Integer = 0
            Dim finchk As Integer = 0

            ChkCalculado = CheckSum(trama)

            ' The checksum text runs from just after the last colon up to, but not including, the
            ' final character; in "{:190}" that is positions 3 to 5, giving "190".
            inichk = InStrRev(trama, ":") + 1
            finchk = trama.Length

            strchk = Mid(trama, inichk, finchk - inichk)
            strchk = strchk.Trim

            ' Non-numeric checksum text, such as a missing value, makes the frame invalid.
            If Not IsNumeric(strchk) Then
                Return False
            End If

            If ChkCalculado = CType(strchk, Integer) Then
                Return True
            Else
                Console.WriteLine("===============>>> Error de checksum: " & ChkCalculado & "<>" & strchk)

                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Reads one line from the main form's port and passes any non-empty text on for processing.
    ''' </summary>
    Private Sub ComActivo_DataReceived(sender As Object, e As SerialDataReceivedEventArgs)
        Try
            Dim Recibido As String = ""

            Recibido = frmPrincipal.comActivo.ReadLine

            If Recibido.Length > 0 Then
                Procesar_DatosRecibidos(Recibido)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "")

            Return
        End Try
    End Sub

    Private Sub Procesar_DatosRecibidos(ByVal Recibido As String)

    End Sub

End Module
