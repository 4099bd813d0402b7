' Sets up, saves and clears the main form's input controls. InicializarCombos fills the dropdowns
' with resource strings, zeroes the numeric inputs, refreshes the serial port list and loads the
' connection settings from My.Settings. The Closing handler writes those same settings back, so a
' new persisted setting needs a matching line in both places. BorrarInformacionFormulario blanks
' the editors on two tab panels and their group panels. The recipient-name Validating handler
' copies each typed name into the token editors of the alarm and message groups.
Imports DevComponents.DotNetBar.SuperGrid.Style
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Partial Public Class frmPrincipal
    Inherits DevComponents.DotNetBar.OfficeForm

#Region "Constantes"
#End Region

#Region "Funciones-Procedimientos General"

    ''' <summary>
    ''' Each combo is cleared before it is filled, so calling this again does not duplicate entries.
    ''' All five input/output type combos get the same pair of resource strings, 112 and 113, and
    ''' all four extended-function combos get 114 and 115.
    ''' </summary>
    Public Sub InicializarCombos()
        Try
            'Identificacion
            Me.cmbUnidadesGPS.Items.Clear()
            Me.cmbUnidadesGPS.Items.Add(cadRecursos(109))
            Me.cmbUnidadesGPS.Items.Add(cadRecursos(110))
            Me.cmbUnidadesGPS.Items.Add(cadRecursos(111))
            'Configuración E/S
            Me.cmbTipoE1.Items.Clear()
            Me.cmbTipoE1.Items.Add(cadRecursos(112))
            Me.cmbTipoE1.Items.Add(cadRecursos(113))
            Me.cmbTipoE2.Items.Clear()
            Me.cmbTipoE2.Items.Add(cadRecursos(112))
            Me.cmbTipoE2.Items.Add(cadRecursos(113))
            Me.cmbTipoE3.Items.Clear()
            Me.cmbTipoE3.Items.Add(cadRecursos(112))
            Me.cmbTipoE3.Items.Add(cadRecursos(113))
            Me.cmbTipoE4.Items.Clear()
            Me.cmbTipoE4.Items.Add(cadRecursos(112))
            Me.cmbTipoE4.Items.Add(cadRecursos(113))
            Me.cmbTipoS1.Items.Clear()
            Me.cmbTipoS1.Items.Add(cadRecursos(112))
            Me.cmbTipoS1.Items.Add(cadRecursos(113))
            'Funcionalidad Extendida
            Me.cmbFuncionalidadEx1.Items.Clear()
            Me.cmbFuncionalidadEx1.Items.Add(cadRecursos(114))
            Me.cmbFuncionalidadEx1.Items.Add(cadRecursos(115))
            Me.cmbFuncionalidadEx2.Items.Clear()
            Me.cmbFuncionalidadEx2.Items.Add(cadRecursos(114))
            Me.cmbFuncionalidadEx2.Items.Add(cadRecursos(115))
            Me.cmbFuncionalidadEx3.Items.Clear()
            Me.cmbFuncionalidadEx3.Items.Add(cadRecursos(114))
            Me.cmbFuncionalidadEx3.Items.Add(cadRecursos(115))
            Me.cmbFuncionalidadEx4.Items.Clear()
            Me.cmbFuncionalidadEx4.Items.Add(cadRecursos(114))
            Me.cmbFuncionalidadEx4.Items.Add(cadRecursos(115))
            'Ajuste de hora y minuto
            Me.cmbMesAdelantoHora.Items.Clear()
            Me.cmbMesAtrasoHora.Items.Clear()
            ' Both month combos get the same thirteen resource strings, 116 through 128, in the
            ' same order, so a given index means the same entry in either list.
            Me.cmbMesAdelantoHora.Items.AddRange(New Object() {cadRecursos(116), cadRecursos(117), cadRecursos(118), cadRecursos(119), cadRecursos(120), cadRecursos(121), cadRecursos(122), cadRecursos(123), cadRecursos(124), cadRecursos(125), cadRecursos(126), cadRecursos(127), cadRecursos(128)})
            Me.cmbMesAtrasoHora.Items.AddRange(New Object() {cadRecursos(116), cadRecursos(117), cadRecursos(118), cadRecursos(119), cadRecursos(120), cadRecursos(121), cadRecursos(122), cadRecursos(123), cadRecursos(124), cadRecursos(125), cadRecursos(126), cadRecursos(127), cadRecursos(128)})
            'Mensajes

            InicializarCombosHorarios()

            ' Any exception from here on jumps to the catch and skips every remaining step,
            ' including the port list and the saved connection settings.
            Me.nudTiempoE1.Value = 0
            Me.nudTiempoE2.Value = 0
            Me.nudTiempoE3.Value = 0
            Me.nudTiempoE4.Value = 0

            Me.nudMaxMensajesDia.Value = 0
            Me.nudNumeroEstacion.Value = 0
            Me.nudPuertoGRPS.Value = 0
            Me.nudRadioBorneo.Value = 0
            Me.nudTiempoOFFGsm.Value = 0
            Me.nudTiempoONGsm.Value = 0
            Me.nudTiempoReenvioAlarmaRoturacadena.Value = 0
            Me.nudVariacionDistanciaAlarma.Value = 0
            Me.nudTiempoS1.Value = 0


            'COMBO DE PUERTOS EN LA PESTAÑA Conexion
            RellenarComboComs(cmbListaPuertos)
            ' The saved port is selected only if the refreshed list still contains it; otherwise
            ' the selection is left as it is.
            If cmbListaPuertos.Items.Contains(My.Settings.PuertoCom) Then _
            cmbListaPuertos.SelectedItem = My.Settings.PuertoCom

            nudElementosXlectura.Value = My.Settings.NumParametrosSimultaneos
            txtDireccionPasarelaGRPS.Value = My.Settings.DireccionPasarelaGPRS
            nudTimeoutConexionGPRS.Value = My.Settings.TimeoutGPRS
            ' The label shows the timeout value with ":00" appended, so a value of 5 is shown as
            ' "5:00".
            Me.lblTimeoutComunicaciones.Text = CStr(Me.nudTimeoutConexionGPRS.Value) & ":00"
            nudServerPort.Value = My.Settings.PuertoConexionGPRS
        Catch ex As Exception
            ' The error text is resource string 150 followed by the exception message, with
            ' resource string 129 as the title.
            MsgBox(cadRecursos(150) & ex.Message, MsgBoxStyle.Critical, cadRecursos(129))
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the port refresh step from InicializarCombos so the list can be rebuilt on demand,
    ''' and shows resource string 151 on failure.
    ''' </summary>
    Private Sub LnkRefrescarPuertos_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LnkRefrescarPuertos.LinkClicked
        Try
            RellenarComboComs(cmbListaPuertos)
            If cmbListaPuertos.Items.Contains(My.Settings.PuertoCom) Then _
            cmbListaPuertos.SelectedItem = My.Settings.PuertoCom

        Catch ex As Exception
            MsgBox(cadRecursos(151) & ex.Message, MsgBoxStyle.Critical, cadRecursos(129))
        End Try
    End Sub

    ''' <summary>
    ''' Saves five values, disconnects the GPRS client, drops both GPRS references and disposes the
    ''' form. The settings are saved before the disconnect, so an error during the disconnect does
    ''' not lose them. Any exception is swallowed, though, so a failing Save skips the disconnect.
    ''' </summary>
    Private Sub frmPrincipal_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Whatever item is selected is stored, including no selection when the list is empty.
            My.Settings.PuertoCom = cmbListaPuertos.SelectedItem
            My.Settings.NumParametrosSimultaneos = nudElementosXlectura.Value
            My.Settings.PuertoConexionGPRS = Me.nudServerPort.Value
            My.Settings.TimeoutGPRS = Me.nudTimeoutConexionGPRS.Value
            ' The address is saved from the control's Text, while InicializarCombos loads it
            ' through Value.
            My.Settings.DireccionPasarelaGPRS = Me.txtDireccionPasarelaGRPS.Text
            My.Settings.Save()
            ClienteGPRS.Desconectar()
            ServidorGPRS = Nothing
            ClienteGPRS = Nothing
            Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears the identification tab first and then the messages tab. An exception from either call
    ''' is swallowed.
    ''' </summary>
    Private Sub BorrarInformacionFormulario()

        Try
            BorrarSupertab(Me.stcIdentificacion)
            BorrarSupertab(Me.stcMensajes)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' On Error Resume Next lets a failing control be skipped without stopping the sweep. The
    ''' late-bound .text and .value calls rely on Option Strict being off. Only direct children are
    ''' checked, plus one level of GroupPanel through BorrarSuperPanel.
    ''' </summary>
    Private Sub BorrarSupertab(ByVal tab As DevComponents.DotNetBar.SuperTabControlPanel)
        On Error Resume Next
        For Each ele As Object In tab.Controls
            If TypeOf ele Is DevComponents.DotNetBar.Controls.TextBoxX Then
                ele.text = ""
            End If
            If TypeOf ele Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                ele.text = ""
            End If

            If TypeOf ele Is DevComponents.Editors.IpAddressInput Then
                ' IP address inputs are reset by setting their value to 0, the same way as the
                ' numeric inputs.
                ele.value = 0
            End If

            If TypeOf ele Is DevComponents.Editors.IntegerInput Then
                ele.value = 0
            End If

            If TypeOf ele Is DevComponents.Editors.DoubleInput Then
                ele.value = 0
            End If

            ' Selected tokens are cleared before the token list itself, so no selection refers to
            ' a removed token.
            If TypeOf ele Is DevComponents.DotNetBar.Controls.TokenEditor Then
                With CType(ele, DevComponents.DotNetBar.Controls.TokenEditor)
                    .SelectedTokens.Clear()
                    .Tokens.Clear()
                End With
            End If

            If TypeOf ele Is DevComponents.DotNetBar.Controls.GroupPanel Then
                BorrarSuperPanel(CType(ele, DevComponents.DotNetBar.Controls.GroupPanel))
            End If

        Next
    End Sub

    ''' <summary>
    ''' Applies the same resets as BorrarSupertab but has no GroupPanel branch, so panels nested
    ''' inside a group panel keep their contents. The panel named "pnlEmail" is skipped entirely.
    ''' </summary>
    Private Sub BorrarSuperPanel(ByVal panel As DevComponents.DotNetBar.Controls.GroupPanel)
        On Error Resume Next
        If panel.Name = "pnlEmail" Then Exit Sub
        For Each ele As Object In panel.Controls
            If TypeOf ele Is DevComponents.DotNetBar.Controls.TextBoxX Then
                ele.text = ""
            End If
            If TypeOf ele Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                ele.text = ""
            End If

            If TypeOf ele Is DevComponents.Editors.IpAddressInput Then
                ele.value = 0
            End If
            If TypeOf ele Is DevComponents.Editors.IntegerInput Then
                ele.value = 0
            End If

            If TypeOf ele Is DevComponents.Editors.DoubleInput Then
                ele.value = 0
            End If

            If TypeOf ele Is DevComponents.DotNetBar.Controls.TokenEditor Then
                With CType(ele, DevComponents.DotNetBar.Controls.TokenEditor)
                    .SelectedTokens.Clear()
                    .Tokens.Clear()
                End With
            End If
        Next
    End Sub

    ''' <summary>
    ''' One handler serves all twelve recipient name boxes. e.Cancel is never set, so validation
    ''' never keeps focus in the box, and the Boolean result is ignored.
    ''' </summary>
    Private Sub ValidarDestinatarios(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNombreDestinatario2.Validating, txtNombreDestinatario1.Validating, txtNombreDestinatario12.Validating, txtNombreDestinatario11.Validating, txtNombreDestinatario10.Validating, txtNombreDestinatario9.Validating, txtNombreDestinatario8.Validating, txtNombreDestinatario7.Validating, txtNombreDestinatario6.Validating, txtNombreDestinatario5.Validating, txtNombreDestinatario4.Validating, txtNombreDestinatario3.Validating
        Try
            RellenarTokenEditorDestinatarios(sender.text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Introduce los destinatarios en los controles que se rellerman a partir de esta lista
    ''' </summary>
    Private Function RellenarTokenEditorDestinatarios(ByVal Destinatario As String) As Boolean
        ' Adds the name as both value and text to each TokenEditor directly inside grpAlarmas and
        ' then grpMensajes. A control is skipped when an existing token's trimmed Value matches
        ' the trimmed name, so " Sala 1" counts as already present when "Sala 1" exists. An added
        ' token keeps the untrimmed name, and an empty name is added like any other. The function
        ' returns False on any exception, and tokens added before the failure remain.
        Try
            Dim tokenEditor As DevComponents.DotNetBar.Controls.TokenEditor
            Dim bExiste As Boolean
            For Each y As Object In Me.grpAlarmas.Controls
                ' The flag is reset for every control, so a match in one editor does not stop the
                ' name being added to the next.
                bExiste = False
                If TypeOf y Is DevComponents.DotNetBar.Controls.TokenEditor Then
                    tokenEditor = CType(y, DevComponents.DotNetBar.Controls.TokenEditor)
                    For i As Integer = 0 To tokenEditor.Tokens.Count - 1
                        If Trim(tokenEditor.Tokens(i).Value) = Trim(Destinatario) Then
                            bExiste = True
                            Exit For
                        End If
                    Next
                    If bExiste = False Then tokenEditor.Tokens.Add(New DevComponents.DotNetBar.Controls.EditToken(Destinatario, Destinatario))
                End If
            Next

            For Each y As Object In Me.grpMensajes.Controls
                bExiste = False
                If TypeOf y Is DevComponents.DotNetBar.Controls.TokenEditor Then
                    tokenEditor = CType(y, DevComponents.DotNetBar.Controls.TokenEditor)
                    For i As Integer = 0 To tokenEditor.Tokens.Count - 1
                        If Trim(tokenEditor.Tokens(i).Value) = Trim(Destinatario) Then
                            bExiste = True
                            Exit For
                        End If
                    Next
                    If bExiste = False Then tokenEditor.Tokens.Add(New DevComponents.DotNetBar.Controls.EditToken(Destinatario, Destinatario))
                End If
            Next
            ' Reaching this line means both groups were scanned without an exception.
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

#End Region

End Class
