Imports Newtonsoft.Json
Imports DevComponents.DotNetBar.SuperGrid


Imports System.Net
Imports System.Net.Sockets


Partial Public Class frmPrincipal
    Inherits DevComponents.DotNetBar.OfficeForm



#Region "COMUNICACIONES RED GPRS/GSM"


    ''' <summary>
    ''' Delegado para papar el control de errores de hilos
    ''' </summary>
    ''' <param name="ID"></param>
    ''' <remarks></remarks>
    Public Delegate Sub Delegate_ConexionGPRS(ByVal ID As IPEndPoint)

    ''' <summary>
    ''' Matches the signature of ProcesarTramasInternas, so Funcion_ProcesarTramasInternas can queue
    ''' a gateway notice, with its text, onto the UI thread through BeginInvoke.
    ''' </summary>
    Public Delegate Sub Delegado_ProcesarTramasInternas(Datos As String)

    ''' <summary>
    ''' Parameterless signature used by ConexionConPasarelaGPRS to queue itself on the UI thread.
    ''' </summary>
    Public Delegate Sub Delegate_ConexionConPasarelaGPRS()


    ''' <summary>
    ''' Nos permite cerrar la conexion desde el hilo de Cliente
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Permitir_CerrarConexion() Handles ClienteGPRS.ConexionTerminada
        ' ConexionTerminada is raised on clsCliente's reading thread, so the first call only
        ' queues this same method with BeginInvoke and returns. The queued call then runs on the
        ' UI thread and takes the Else branch.
        If Me.InvokeRequired Then
            Dim d As New Delegate_CerrarConexion(AddressOf Permitir_CerrarConexion)
            Me.BeginInvoke(d)
        Else

            mvarkeygprs = ""

            ' The timer is stopped before the modal box, because a Windows Forms timer keeps
            ' ticking while MsgBox is open and its Tick could reach CierreConexionGPRS a second
            ' time.
            tmrConexionGPRS.Enabled = False

            MsgBox(cadRecursos(233), vbInformation, "")

            ' By now the reading thread has already set EstoyConectadoServidoTCPIP to False.
            ' CierreConexionGPRS therefore skips Desconectar, sets ClienteGPRS to Nothing, which
            ' unhooks its handlers, and puts the controls back in the idle state.
            CierreConexionGPRS()
            Me.Refresh()

        End If

    End Sub


    ''' <summary>
    ''' Parameterless signature used by Permitir_CerrarConexion to queue itself on the UI thread. A
    ''' delegate type can be declared after the method that uses it.
    ''' </summary>
    Public Delegate Sub Delegate_CerrarConexion()

    Private Sub Funcion_ProcesarTramasInternas(Datos As String) Handles ClienteGPRS.ProcesarTramasInternas
        ' The notice arrives on clsCliente's reading thread. BeginInvoke queues
        ' ProcesarTramasInternas directly with Datos, so the reading thread carries on without
        ' waiting for the UI.
        If Me.InvokeRequired Then
            Dim d As New Delegado_ProcesarTramasInternas(AddressOf ProcesarTramasInternas)
            Me.BeginInvoke(d, Datos)
        Else
            ProcesarTramasInternas(Datos)
        End If

    End Sub


    Public Sub ProcesarTramasInternas(Datos As String)
        Try

            ' Both markers must be present, and And evaluates both InStr calls. Removing every
            ' "[MSG_INT:" and every "]" leaves the bare notice name, so "[MSG_INT:LOST_CON]"
            ' becomes "LOST_CON".
            If InStr(Datos, "[MSG_INT:") > 0 And InStr(Datos, "]") > 0 Then

                Dim Mensaje As String = Datos.Replace("[MSG_INT:", "").Replace("]", "")

                ' Notice names other than LOST_CON match no Case and are ignored.
                Select Case Mensaje
                    Case "LOST_CON"

                        ' LOST_CON means the station behind the gateway dropped. clsCliente has
                        ' already set EstoyConectadoGPRS to False, and its reading loop keeps
                        ' running on the open gateway link.
                        lblEstadoConexion.Text = cadRecursos(234)
                        Me.pbarEstado.Value = 0
                        Me.pbarEstado.Text = "0 %"
                        HabilitarBotones(False)
                        ' A running operation is cancelled through the Cancel button's own
                        ' handler, but only while that button is enabled. Nothing is passed for
                        ' sender and e.
                        If btnCancelar.Enabled = True Then
                            btnCancelar_Click(Nothing, Nothing)
                        End If

                End Select
            End If

        Catch ex As Exception
            ' Inside a Catch block, Err.Description holds the same text as ex.Message.
            MsgBox(Err.Description, MsgBoxStyle.Critical, cadRecursos(129))
        End Try
    End Sub


    ''' <summary>
    ''' Acciones a realizar una vez que ha sido establecida una conexion con la pasarela GPRS
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ConexionConPasarelaGPRS() Handles ClienteGPRS.ConexionConServidorEstablecida

        Try
            ' ConexionConServidorEstablecida is raised on clsCliente's reading thread once the
            ' gateway echoes the key back. The call is therefore queued again on the UI thread
            ' before any control is touched.
            If Me.InvokeRequired Then
                Dim d As New Delegate_ConexionConPasarelaGPRS(AddressOf ConexionConPasarelaGPRS)
                Me.BeginInvoke(d)
            Else

                btnConectarPasarelaGPRS.Tag = "STOP"

                ' Records that the link is the gateway client. ConexionEstablecida sets
                ' CONEXION_SERVIDOR_GPRS for the listening server instead.
                mvarTipoConexionGPRS = TipoConexion.CONEXION_CLIENTE_GPRS

                pboxEstadoConexionGPRS.BackgroundImage = My.Resources.verde

                ' The countdown starts again from the full number of minutes. For example, a value
                ' of 5 gives 00:05:00, which tmrConexionGPRS_Tick lowers by one second per tick.
                mvartmsTimeoutGPRS = New TimeSpan(0, nudTimeoutConexionGPRS.Value, 0)

                tmrConexionGPRS.Enabled = True

                ' The server port stays locked while the gateway link is in use.
                ' CierreConexionGPRS enables it again.
                nudServerPort.Enabled = False
                nudServerPort.Enabled = False

                lblEstadoConexion.Text = cadRecursos(235)

                btnConectarPasarelaGPRS.Text = cadRecursos(236)
                btnConectarPasarelaGPRS.Enabled = True

                pboxEstadoConexionGPRS.BackgroundImage = My.Resources.verde

                btnLeerParametrosXgprs.Enabled = True
                btnEscribirParametrosXgprs.Enabled = True
                btnUploadConfigMF12.Enabled = True
                btnDownloadConfigMF12.Enabled = True
                btnLeerLogRemoto.Enabled = True
                btnResetLogRemoto.Enabled = True
                ' The listening server cannot be started while the gateway client is linked.
                ' CierreConexionGPRS enables this button again.
                btnStartServerGPRS.Enabled = False
                Me.Cursor = Cursors.Default

            End If

        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical, "")
        End Try

    End Sub


    Private Sub lnkComprobarUltimaVersionPrograma_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkComprobarUltimaVersionPrograma.LinkClicked

        ' The first address is passed to BuscarActualizaciones. The second is fetched by
        ' DescargarFicheroWeb only after the user agrees and chooses a path.
        Dim UrlNewVersion As String = "http://downloads.example/status/programs/WELDETOR05/version.txt"
        Dim UrlNewAppToDownload As String = "http://downloads.example/status/programs/WELDETOR05/WELDETOR.exe"

        'NomApp -> Nombre de la aplicacion
        Try

            ' Any non-empty result is treated as the change notes of a newer version and appended
            ' to the question. An empty result ends the check silently.
            Dim Changes As String = modUpdateApps.BuscarActualizaciones(UrlNewVersion, NomApp, Version, Version_menor, Version_revision)

            If Changes.Length > 0 Then

                If MsgBox(cadRecursos(237) + vbNewLine + Changes, vbYesNo, cadRecursos(130)) = vbYes Then

                    ' The save dialog is shared with btnEscribirFichero_Click. Its name and
                    ' extension are set here each time, and that handler sets them again before
                    ' its own use.
                    sfdGuardarFichero.CheckPathExists = True
                    sfdGuardarFichero.AddExtension = True
                    sfdGuardarFichero.CheckPathExists = True

                    sfdGuardarFichero.DefaultExt = ".exe"
                    sfdGuardarFichero.FileName = "WELDETOR.exe"

                    sfdGuardarFichero.Title = cadRecursos(238)

                    If sfdGuardarFichero.ShowDialog() = Windows.Forms.DialogResult.OK Then

                        ' Any error from the check, the dialog or the download ends in the message
                        ' in the Catch below.
                        modUpdateApps.DescargarFicheroWeb(UrlNewAppToDownload, sfdGuardarFichero.FileName, True)

                    End If

                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, cadRecursos(129))
        End Try

    End Sub

    Private Sub lblEstadoConexion_TextChanged(sender As Object, e As EventArgs) Handles lblEstadoConexion.TextChanged

        ' The label's look follows its text. Text that contains resource string 239 switches to
        ' the highlighted state with Tag RECON. Any other text copies lblIPpublica's colours back.
        ' Since this handler runs on every TextChanged, setting the text is enough to switch the
        ' look.
        If InStr(lblEstadoConexion.Text, cadRecursos(239)) > 0 Then

            lblEstadoConexion.Tag = "RECON"

            lblEstadoConexion.BackgroundStyle.BackColor = Color.Yellow
            lblEstadoConexion.ForeColor = Color.Red

            lblEstadoConexion.TextAlignment = StringAlignment.Center

            pboxEstadoConexionGPRS.BackgroundImage = My.Resources.Amarillo

            lblEstadoConexion.Symbol = ChrW(&Hf021)
        Else
            ' The Else branch leaves the status image as it is. Only the highlighted state changes
            ' it.
            lblEstadoConexion.Tag = ""
            lblEstadoConexion.BackgroundStyle.BackColor = lblIPpublica.BackgroundStyle.BackColor
            lblEstadoConexion.ForeColor = lblIPpublica.ForeColor

            lblEstadoConexion.TextAlignment = StringAlignment.Near

            lblEstadoConexion.Symbol = Nothing

        End If


    End Sub

#End Region


#Region "LOG DE COMUNICACIONES"

#End Region


#Region "FRAMEWORK"

    ''' <summary>
    ''' frmPrincipal_Load sets cmbIdioma.SelectedItem, which raises this handler, so this is also
    ''' where the starting language gets loaded.
    ''' </summary>
    Private Sub cmbIdioma_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbIdioma.SelectedIndexChanged

        Try

            ' A language file that cannot be loaded ends the program, because every control text
            ' comes from cadRecursos.
            If Carga_Fichero_De_Lenguaje(Me.cmbIdioma.SelectedItem.ToString) = False Then

                MsgBox(cadRecursos(240), MsgBoxStyle.Critical)
                End

            End If

            ' The setting is saved only after the file has loaded, so a choice that fails is never
            ' stored for the next start.
            mvarIdioma = Me.cmbIdioma.SelectedItem.ToString

            My.Settings.Idioma = mvarIdioma
            My.Settings.Save()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Each control text uses a fixed index into cadRecursos, which holds one line per string of
    ''' the .lng file. A new text needs a line at the same index in every language file.
    ''' </summary>
    Public Sub InicializarControles()

        Me.groupPanel2.Text = cadRecursos(0)
        Me.LabelX12.Text = cadRecursos(1)
        Me.LabelX11.Text = cadRecursos(2)
        Me.LabelX10.Text = cadRecursos(3)
        Me.LabelX9.Text = cadRecursos(4)
        Me.LabelX8.Text = cadRecursos(5)
        Me.LabelX7.Text = cadRecursos(6)
        Me.LabelX5.Text = cadRecursos(7)
        Me.LabelX4.Text = cadRecursos(8)
        Me.LabelX3.Text = cadRecursos(9)
        Me.LabelX2.Text = cadRecursos(10)
        Me.LabelX1.Text = cadRecursos(11)
        Me.LabelX15.Text = cadRecursos(12)
        Me.LabelX14.Text = cadRecursos(13)
        Me.LabelX13.Text = cadRecursos(14)
        Me.labelX6.Text = cadRecursos(15)
        Me.LnkRefrescarPuertos.Text = cadRecursos(16)
        Me.lnkComprobarUltimaVersionPrograma.Text = cadRecursos(17)

        Me.GroupPanel3.Text = cadRecursos(18)
        Me.btnResetLogLocal.Text = cadRecursos(19)
        Me.btnLeerLogModoLocal.Text = cadRecursos(20)

        Me.GroupPanel1.Text = cadRecursos(21)
        Me.lblEstadoConexion.Text = cadRecursos(22)
        Me.btnResetLogRemoto.Text = cadRecursos(23)
        Me.btnUploadConfigMF12.Text = cadRecursos(24)
        Me.btnLeerLogRemoto.Text = cadRecursos(25)
        Me.btnDownloadConfigMF12.Text = cadRecursos(26)
        Me.btnEscribirParametrosXgprs.Text = cadRecursos(27)
        Me.btnConectarPasarelaGPRS.Text = cadRecursos(28)
        Me.btnStartServerGPRS.Text = cadRecursos(29)
        Me.btnLeerParametrosXgprs.Text = cadRecursos(30)
        Me.lblIPpublica.Text = cadRecursos(31)
        Me.lblTimeoutComunicaciones.Text = cadRecursos(32)
        Me.LabelX88.Text = cadRecursos(33)
        Me.LabelX87.Text = cadRecursos(34)
        Me.LabelX84.Text = cadRecursos(35)
        Me.LabelX89.Text = cadRecursos(36)
        Me.LabelX66.Text = cadRecursos(37)
        Me.LabelX44.Text = cadRecursos(38)
        Me.LabelX65.Text = cadRecursos(39)

        Me.SuperTabItem3.Text = cadRecursos(40)

        Me.GroupPanel7.Text = cadRecursos(41)

        Me.LabelX62.Text = cadRecursos(42)
        Me.LabelX63.Text = cadRecursos(43)
        Me.LabelX67.Text = cadRecursos(44)
        Me.LabelX68.Text = cadRecursos(45)

        Me.GroupPanel6.Text = cadRecursos(46)

        Me.LabelX76.Text = cadRecursos(47)
        Me.LabelX48.Text = cadRecursos(48)
        Me.LabelX46.Text = cadRecursos(49)
        Me.LabelX45.Text = cadRecursos(50)
        Me.LabelX54.Text = cadRecursos(51)
        Me.LabelX53.Text = cadRecursos(52)
        Me.LabelX42.Text = cadRecursos(53)

        Me.GroupPanel8.Text = cadRecursos(54)
        Me.LabelX31.Text = cadRecursos(55)
        Me.LabelX50.Text = cadRecursos(56)
        Me.LabelX64.Text = cadRecursos(57)
        Me.LabelX61.Text = cadRecursos(58)
        Me.LabelX60.Text = cadRecursos(59)
        Me.LabelX59.Text = cadRecursos(60)
        Me.LabelX41.Text = cadRecursos(61)
        Me.LabelX36.Text = cadRecursos(62)
        Me.LabelX34.Text = cadRecursos(63)
        Me.LabelX33.Text = cadRecursos(64)
        Me.chkAllBandsMode.Text = cadRecursos(65)

        Me.LabelX86.Text = cadRecursos(66)
        Me.LabelX78.Text = cadRecursos(67)
        Me.LabelX83.Text = cadRecursos(68)
        Me.LabelX77.Text = cadRecursos(69)
        Me.LabelX32.Text = cadRecursos(70)
        Me.LabelX35.Text = cadRecursos(71)
        Me.chkGPS.Text = cadRecursos(72)
        Me.LabelX51.Text = cadRecursos(73)
        Me.LabelX81.Text = cadRecursos(74)
        Me.LabelX79.Text = cadRecursos(75)

        Me.GroupPanel4.Text = cadRecursos(76)
        Me.LabelX28.Text = cadRecursos(77)
        Me.LabelX43.Text = cadRecursos(78)
        Me.LabelX47.Text = cadRecursos(79)
        Me.txtNotas.WatermarkText = cadRecursos(80)
        Me.LabelX49.Text = cadRecursos(81)

        Me.SuperTabItem1.Text = cadRecursos(82)

        Me.pnlEmail.Text = cadRecursos(83)
        Me.grpMensajes.Text = cadRecursos(84)
        Me.LabelX27.Text = cadRecursos(85)
        Me.LabelX37.Text = cadRecursos(86)
        Me.LabelX38.Text = cadRecursos(87)
        Me.LabelX39.Text = cadRecursos(88)

        Me.grpAlarmas.Text = cadRecursos(89)
        Me.LabelX18.Text = cadRecursos(90)
        Me.LabelX16.Text = cadRecursos(91)
        Me.LabelX17.Text = cadRecursos(92)
        Me.LabelX19.Text = cadRecursos(93)
        Me.LabelX20.Text = cadRecursos(94)
        Me.LabelX21.Text = cadRecursos(95)
        Me.LabelX22.Text = cadRecursos(96)
        Me.LabelX23.Text = cadRecursos(97)
        Me.LabelX24.Text = cadRecursos(98)
        Me.LabelX25.Text = cadRecursos(99)
        Me.LabelX26.Text = cadRecursos(100)
        Me.LabelX29.Text = cadRecursos(101)
        Me.LabelX30.Text = cadRecursos(102)

        Me.SuperTabItem2.Text = cadRecursos(103)

        Me.btnLeerSerialJSON.Text = cadRecursos(104)
        Me.btnEscribirJSON.Text = cadRecursos(105)
        Me.btnCancelar.Text = cadRecursos(106)
        Me.btnLeerFichero.Text = cadRecursos(107)
        Me.btnEscribirFichero.Text = cadRecursos(108)

        ' The log summary lists resource strings 210 to 224, one per line, each followed by a
        ' "___" placeholder.
        Me.lblResultadosLog.Text = cadRecursos(210) & "___" & vbNewLine &
                                    cadRecursos(211) & "___" & vbNewLine &
                                    cadRecursos(212) & "___" & vbNewLine &
                                    cadRecursos(213) & "___" & vbNewLine &
                                    cadRecursos(214) & "___" & vbNewLine &
                                    cadRecursos(215) & "___" & vbNewLine &
                                    cadRecursos(216) & "___" & vbNewLine &
                                    cadRecursos(217) & "___" & vbNewLine &
                                    cadRecursos(218) & "___" & vbNewLine &
                                    cadRecursos(219) & "___" & vbNewLine &
                                    cadRecursos(220) & "___" & vbNewLine &
                                    cadRecursos(221) & "___" & vbNewLine &
                                    cadRecursos(222) & "___" & vbNewLine &
                                    cadRecursos(223) & "___" & vbNewLine &
                                    cadRecursos(224) & "___"
    End Sub

    Public Sub CambiarIdiomaInterface()

        ' On Error Resume Next lets InicializarCombos still run when a control text fails, for
        ' example when an index lies beyond the end of a short language file.
        On Error Resume Next

        InicializarControles()
        InicializarCombos()

    End Sub

    Public Function Carga_Fichero_De_Lenguaje(nomFile As String) As Boolean

        Try

            ' The .lng file is read as UTF-16, one resource string per line, so the first line
            ' becomes cadRecursos(0).
            cadRecursos = IO.File.ReadAllLines(My.Application.Info.DirectoryPath() & "\lang\" & nomFile & ".lng", System.Text.Encoding.Unicode)

            If cadRecursos Is Nothing Then
                Return (False)
            Else
                ' A file of 20 lines or fewer returns False without refreshing the interface,
                ' although cadRecursos has already been replaced by its lines.
                If cadRecursos.Length <= 20 Then
                    Return (False)
                End If
            End If

            ' The new texts reach the controls only after the file passes the length check.
            CambiarIdiomaInterface()

            Return True


        Catch ex As Exception
            ' A missing or unreadable file returns False, which cmbIdioma_SelectedIndexChanged
            ' treats as fatal.
            Return False
        End Try

    End Function

    Public Function Abrir_Leer_Fichero(ruta_fichero As String) As String

        Dim Res As String

        Try

            ' Refresh repaints at once, so the wait cursor shows before the read blocks the UI
            ' thread.
            Cursor = Cursors.WaitCursor
            Refresh()

            Res = My.Computer.FileSystem.ReadAllText(ruta_fichero, System.Text.Encoding.UTF7)

            Cursor = Cursors.Default

            Return Res

        Catch ex As Exception

            Cursor = Cursors.Default

            ' Any read error restores the cursor and returns an empty string, so the caller cannot
            ' tell a failed read from an empty file.
            Return ""

        End Try

    End Function

    ''' <summary>
    ''' La funcion se encarga de retornar un array de Strings con los nombres de los ficheros que se encuentran en la ruta especificada
    ''' </summary>
    ''' <param name="Directorio">Ruta en la que buscar los ficheros</param>
    ''' <param name="Extension">Extension de los ficheros a buscar</param>
    ''' <param name="TodosSubdirectorios">Si es true, buscara los ficheros existentes tambien en los subdirectorios</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ExtraerNombresArchivos(Directorio As String, Extension As String, Optional TodosSubdirectorios As Boolean = False) As String()

        Try

            ' NamesFiles stays Nothing when no file matches. frmPrincipal_Load therefore treats an
            ' empty lang folder the same as a missing one.
            Dim NamesFiles As String() = Nothing
            Dim pos As Integer

            pos = 0

            If TodosSubdirectorios = True Then
                For Each FoundFile As String In My.Computer.FileSystem.GetFiles(Directorio, FileIO.SearchOption.SearchAllSubDirectories, Extension)
                    ' ReDim Preserve grows the array by one element per file, copying it each
                    ' time. pos is always the next free index.
                    ReDim Preserve NamesFiles(pos)

                    ' GetFileNameWithoutExtension already drops the folder, for example
                    ' lang\spanish.lng gives spanish. LastIndexOf then finds no backslash and
                    ' returns -1, so Substring(0) keeps the whole name.
                    FoundFile = IO.Path.GetFileNameWithoutExtension(FoundFile)
                    FoundFile = FoundFile.Substring(FoundFile.LastIndexOf("\") + 1)

                    NamesFiles(pos) = FoundFile
                    pos = pos + 1
                Next
            Else
                ' frmPrincipal_Load uses this top-level search, so language files in subfolders of
                ' lang are not listed.
                For Each FoundFile As String In My.Computer.FileSystem.GetFiles(Directorio, FileIO.SearchOption.SearchTopLevelOnly, Extension)
                    ReDim Preserve NamesFiles(pos)

                    FoundFile = IO.Path.GetFileNameWithoutExtension(FoundFile)
                    FoundFile = FoundFile.Substring(FoundFile.LastIndexOf("\") + 1)
                    NamesFiles(pos) = FoundFile
                    pos = pos + 1
                Next
            End If

            Return NamesFiles

        Catch ex As Exception
            ' Any error, such as a missing folder, returns Nothing instead of throwing to the
            ' caller.
            Return Nothing
        End Try

    End Function

#End Region

End Class
