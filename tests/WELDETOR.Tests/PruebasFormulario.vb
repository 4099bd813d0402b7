''' <summary>
''' La ventana principal tal como la abre el programa: textos del idioma, cambio de idioma,
''' destinatarios y sus códigos, validadores, casillas que bloquean grupos y ajustes guardados al cerrar.
''' </summary>
<Collection("Programa")>
Public Class PruebasFormulario

    ''' <summary>
    ''' The lang folder next to the test binaries; frmPrincipal_Load re-reads this folder in the
    ''' language test.
    ''' </summary>
    Private Shared ReadOnly CarpetaIdiomas As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "lang")

    Private Shared Function Lineas(idioma As String) As String()
        Return File.ReadAllLines(Path.Combine(CarpetaIdiomas, idioma & ".lng"), Text.Encoding.Unicode)
    End Function

    Private Shared Function Ajustes() As Global.WELDETOR.My.MySettings
        ' Tests call Reload on this instance before checking, so they see what was persisted and
        ' not values held in memory.
        Return Global.WELDETOR.My.MySettings.Default
    End Function

    ''' <summary>
    ''' Como el usuario: muestra la pestaña del control, entra en él, escribe (si se da texto) y pasa a
    ''' otro control; al salir el foco, el control se valida (Validating).
    ''' </summary>
    Private Shared Sub Escribir(nombre As String, Optional texto As String = Nothing)
        Programa.Ui(Sub()
                        Dim c As Control = Programa.Ctl(Of Control)(nombre)
                        Dim panel As Control = c
                        ' The walk assumes the control sits inside a SuperTabControlPanel;
                        ' otherwise it reaches a null Parent and throws.
                        Do Until TypeOf panel Is DevComponents.DotNetBar.SuperTabControlPanel
                            panel = panel.Parent
                        Loop
                        Dim pestañas As DevComponents.DotNetBar.SuperTabControl = CType(panel.Parent, DevComponents.DotNetBar.SuperTabControl)
                        ' The control's tab is selected first, because Focus returns False for a
                        ' control on a hidden tab.
                        pestañas.SelectedTabIndex = pestañas.Tabs.IndexOf(CType(panel, DevComponents.DotNetBar.SuperTabControlPanel).TabItem)
                        Assert.True(c.Focus(), nombre & " no toma el foco")
                        If texto IsNot Nothing Then c.Text = texto
                        ' Moving focus to another control raises Validating on the control being
                        ' left, which is how the validators run. btnLeerSerialJSON is only a focus
                        ' target.
                        Assert.True(Programa.Ctl(Of Control)("btnLeerSerialJSON").Focus())
                    End Sub)
    End Sub

    ''' <summary>Escribe y valida los nombres en txtNombreDestinatario1, 2, ...</summary>
    Private Shared Sub Destinatarios(ParamArray nombres() As String)
        For i As Integer = 0 To nombres.Length - 1
            ' Name i goes into box i+1, so the first name is recipient 1.
            Escribir("txtNombreDestinatario" & (i + 1), nombres(i))
        Next
    End Sub

    ''' <summary>Selecciona en el editor los tokens de esos nombres, en ese orden (como los elige el usuario).</summary>
    Private Shared Function Elegir(editor As String, ParamArray nombres() As String) As DevComponents.DotNetBar.Controls.TokenEditor
        Return Programa.Ui(Function()
                               Dim tke As DevComponents.DotNetBar.Controls.TokenEditor = Programa.Ctl(Of DevComponents.DotNetBar.Controls.TokenEditor)(editor)
                               tke.SelectedTokens.Clear()
                               For Each nombre As String In nombres
                                   ' Selection order sets the code order. First() throws if the
                                   ' name has not already become a token through validation.
                                   tke.SelectedTokens.Add(tke.Tokens.First(Function(t) t.Value = nombre))
                               Next
                               Return tke
                           End Function)
    End Function

    Private Shared Function Codificar(tke As DevComponents.DotNetBar.Controls.TokenEditor) As String
        ' Calls the form's private encoder on the UI thread and returns five two-digit slots,
        ' right-aligned. For example, recipient 3 then recipient 1 gives "0000000301".
        Return Programa.Ui(Function() CStr(Programa.Llamar("ObtenerDestinatariosAlarma", tke)))
    End Function

    Private Shared Function Decodificar(codigos As String, tke As DevComponents.DotNetBar.Controls.TokenEditor) As String()
        Return Programa.Ui(Function()
                               tke.SelectedTokens.Clear()
                               ' The selection is cleared first, so the result reflects only the
                               ' decoded codes.
                               Programa.Llamar("EstablecerDestinatariosAlarma", codigos, tke)
                               Return tke.SelectedTokens.Select(Function(t) t.Value).ToArray()
                           End Function)
    End Function

    ''' <summary>Deja la ventana sin destinatarios ni tokens, con el borrado del propio programa.</summary>
    Private Shared Sub Vaciar()
        ' The form is shared by all tests, so each test restores it with the program's own
        ' clearing routine.
        Programa.Ui(Sub() Programa.Llamar("BorrarInformacionFormulario"))
    End Sub

    <Fact>
    Public Sub ArrancaConLosTextosDelIdiomaYLosPuertos()
        Dim espanol As String() = Lineas("spanish")
        Programa.Ui(Sub()
                        Assert.Equal("spanish", Programa.Ctl(Of ComboBox)("cmbIdioma").SelectedItem)
                        Assert.Equal(espanol(0), Programa.Ctl(Of Control)("groupPanel2").Text)
                        Assert.Equal(espanol(65), Programa.Ctl(Of Control)("chkAllBandsMode").Text)
                        Assert.Equal(espanol.Skip(109).Take(3), Programa.Ctl(Of ComboBox)("cmbUnidadesGPS").Items.Cast(Of String))
                        Assert.Equal(espanol.Skip(116).Take(13), Programa.Ctl(Of ComboBox)("cmbMesAdelantoHora").Items.Cast(Of String))
                        Assert.Equal(espanol.Skip(116).Take(13), Programa.Ctl(Of ComboBox)("cmbMesAtrasoHora").Items.Cast(Of String))
                        Assert.Equal("Enero", Programa.Ctl(Of ComboBox)("cmbMesAdelantoHora").Items(1))
                        ' Requires at least one serial port on the machine running the tests.
                        Assert.NotEmpty(Programa.Ctl(Of ComboBox)("cmbListaPuertos").Items)
                    End Sub)
    End Sub

    <Fact>
    Public Sub CambiarIdiomaRecargaLosTextosYLoGuarda()
        Dim prueba As String() = Lineas("spanish")
        prueba(0) = "DESTINATARIOS (prueba)"
        File.WriteAllLines(Path.Combine(CarpetaIdiomas, "prueba.lng"), prueba, Text.Encoding.Unicode)
        Dim combos As String() = {"cmbUnidadesGPS", "cmbMesAtrasoHora", "cmbZonaHoraria"}
        ' Item counts are taken before the reload, so the final check shows the lists are refilled
        ' and not appended to.
        Dim entradas As Integer() = Programa.Ui(Function() combos.Select(Function(c) Programa.Ctl(Of ComboBox)(c).Items.Count).ToArray())
        Try
            ' Se vuelve a leer la carpeta lang\ como al arrancar, y el usuario elige el nuevo idioma.
            Programa.Ui(Sub() Programa.Llamar("frmPrincipal_Load", Programa.Form, EventArgs.Empty))
            ' Changing the selected item must both reload the texts and persist Idioma, which is
            ' checked after Reload.
            Programa.Ui(Sub() Programa.Ctl(Of ComboBox)("cmbIdioma").SelectedItem = "prueba")
            Assert.Equal("DESTINATARIOS (prueba)", Programa.Ui(Function() Programa.Ctl(Of Control)("groupPanel2").Text))
            Ajustes().Reload()
            Assert.Equal("prueba", Ajustes().Idioma)

            Programa.Ui(Sub() Programa.Ctl(Of ComboBox)("cmbIdioma").SelectedItem = "spanish")
            Assert.Equal(Lineas("spanish")(0), Programa.Ui(Function() Programa.Ctl(Of Control)("groupPanel2").Text))
            Ajustes().Reload()
            Assert.Equal("spanish", Ajustes().Idioma)
            ' Las listas se rellenan de nuevo, no se alargan
            Assert.Equal(entradas, Programa.Ui(Function() combos.Select(Function(c) Programa.Ctl(Of ComboBox)(c).Items.Count).ToArray()))
        Finally
            ' Restores Spanish, deletes the file and removes the combo item, so later tests see
            ' the original language list.
            Programa.Ui(Sub() Programa.Ctl(Of ComboBox)("cmbIdioma").SelectedItem = "spanish")
            File.Delete(Path.Combine(CarpetaIdiomas, "prueba.lng"))
            Programa.Ui(Sub() Programa.Ctl(Of ComboBox)("cmbIdioma").Items.Remove("prueba"))
        End Try
    End Sub

    <Fact>
    Public Sub DestinatarioEscritoEsTokenYSuSeleccionSeCodifica()
        Try
            ' Typed through Escribir so that Validating turns each name into a token; box 2 stays
            ' empty.
            Escribir("txtNombreDestinatario1", "Ana")
            Escribir("txtNombreDestinatario3", "Luis")
            Programa.Ui(Sub()
                            For Each grupo As String In {"grpAlarmas", "grpMensajes"}
                                Dim editores = Programa.Ctl(Of Control)(grupo).Controls.OfType(Of DevComponents.DotNetBar.Controls.TokenEditor).ToList()
                                Assert.NotEmpty(editores)
                                ' Every token editor in both groups must hold at least these two
                                ' names as tokens.
                                Assert.All(editores, Sub(tke) Assert.Subset(tke.Tokens.Select(Function(t) t.Value).ToHashSet(), New HashSet(Of String) From {"Ana", "Luis"}))
                            Next
                        End Sub)
            Dim editor = Elegir("tkeDestinatariosRoturaCadena", "Luis", "Ana")
            ' The box-3 name then the box-1 name: three empty slots followed by 03 and 01.
            Assert.Equal("0000000301", Codificar(editor))
            Assert.Equal({"Luis", "Ana"}, Decodificar("0000000301", editor))
        Finally
            Vaciar()
        End Try
    End Sub

    <Fact>
    Public Sub ValidadoresRechazanPinCortoYUnSextoDestinatario()
        Dim errores As ErrorProvider = Programa.Form.ErrorProvider1
        Try
            ' Two digits must leave the PIN error set; four digits must clear it again.
            Escribir("txtPIN", "12")
            Assert.Equal("Inserte un PIN de 4 dígitos", Programa.Ui(Function() errores.GetError(Programa.Ctl(Of Control)("txtPIN"))))
            Escribir("txtPIN", "1234")
            Assert.Equal("", Programa.Ui(Function() errores.GetError(Programa.Ctl(Of Control)("txtPIN"))))

            Destinatarios("A", "B", "C", "D", "E", "F")
            Dim editor = Elegir("tkeDestinatarioExterna1", "A", "B", "C", "D", "E", "F")
            ' With no text, Escribir just enters the editor and leaves it, which fires its
            ' Validating.
            Escribir(editor.Name)
            Assert.Equal("Solo se permiten 5 destinatarios", Programa.Ui(Function() errores.GetError(editor)))
            Elegir(editor.Name, "A", "B", "C", "D", "E")
            Escribir(editor.Name)
            Assert.Equal("", Programa.Ui(Function() errores.GetError(editor)))
        Finally
            Vaciar()
        End Try
    End Sub

    <Fact>
    Public Sub TodasLasBandasYGpsBloqueanYLiberanSusGrupos()
        Dim bandas As String() = {"chkEGSM_Mode", "chkDCS_Mode", "chkGSM850_Mode", "chkPCS_Mode", "chkEGSM_DCS_Mode", "chkGSM850_PCS_Mode", "chkEGSM_PCS_Mode"}
        Dim gps As String() = {"nudRadioBorneo", "cmbUnidadesGPS", "nudTiempoReenvioAlarmaRoturacadena", "nudVariacionDistanciaAlarma"}
        Dim cambioHora As String() = {"cmbMesAdelantoHora", "cmbMesAtrasoHora", "nudHoraCambioHora", "nudMinutoCambioHora", "cmbZonaHoraria"}
        ' Pulsar toggles both check boxes, so the two passes check both states. The assertions
        ' read the current state instead of assuming it.
        For vez As Integer = 1 To 2
            ' chkDCS_Mode is re-checked before each toggle, so the test sees all-bands mode clear
            ' it.
            Programa.Ui(Sub() Programa.Ctl(Of CheckBox)("chkDCS_Mode").Checked = True)
            Programa.Pulsar("chkAllBandsMode")
            Programa.Pulsar("chkGPS")
            Programa.Ui(Sub()
                            Dim todas As Boolean = Programa.Ctl(Of CheckBox)("chkAllBandsMode").Checked
                            Assert.All(bandas, Sub(b) Assert.Equal(Not todas, Programa.Ctl(Of CheckBox)(b).Enabled))
                            Assert.Equal(Not todas, Programa.Ctl(Of CheckBox)("chkDCS_Mode").Checked)
                            Dim conGps As Boolean = Programa.Ctl(Of CheckBox)("chkGPS").Checked
                            Assert.All(gps, Sub(c) Assert.Equal(conGps, Programa.Ctl(Of Control)(c).Enabled))
                            ' GPS enables its own group and disables the time-change group, and
                            ' the reverse when GPS is off.
                            Assert.All(cambioHora, Sub(c) Assert.Equal(Not conGps, Programa.Ctl(Of Control)(c).Enabled))
                        End Sub)
        Next
        Programa.Ui(Sub() Programa.Ctl(Of CheckBox)("chkDCS_Mode").Checked = False)
    End Sub

    ''' <summary>
    ''' Cerrar la ventana compartida acabaría el bucle de interfaz de las demás pruebas: se abre otra
    ''' frmPrincipal en el mismo hilo y se cierra como el usuario (Close), lo que pasa por su Closing.
    ''' </summary>
    <Fact>
    Public Sub CerrarGuardaLosAjustes()
        ' Originals are kept so the Finally block can restore them, because Close persists user
        ' settings.
        Dim antes As Object() = {Ajustes().PuertoCom, Ajustes().NumParametrosSimultaneos, Ajustes().TimeoutGPRS}
        Dim puerto As String = Nothing
        Try
            Programa.Ui(Sub()
                            ' A second frmPrincipal on the same UI thread; the default instance
                            ' must stay open for the other tests.
                            Dim ventana As New Global.WELDETOR.frmPrincipal
                            ventana.Show()
                            ventana.cmbListaPuertos.SelectedIndex = ventana.cmbListaPuertos.Items.Count - 1
                            puerto = CStr(ventana.cmbListaPuertos.SelectedItem)
                            ventana.nudElementosXlectura.Value = 7
                            ventana.nudTimeoutConexionGPRS.Value = 13
                            ' Close runs the Closing handler that saves the settings. A form shown
                            ' with Show is disposed on Close.
                            ventana.Close()
                            Assert.True(ventana.IsDisposed)
                        End Sub)
            Ajustes().Reload()
            Assert.Equal(puerto, Ajustes().PuertoCom)
            Assert.Equal(7, CInt(Ajustes().NumParametrosSimultaneos))
            Assert.Equal(13, Ajustes().TimeoutGPRS)
        Finally
            Ajustes().PuertoCom = antes(0)
            Ajustes().NumParametrosSimultaneos = antes(1)
            Ajustes().TimeoutGPRS = antes(2)
            Ajustes().Save()
        End Try
    End Sub

    <Fact>
    Public Sub CodigosDeDestinatarios_CincoComoMaximoYDesconocidosEnCero()
        Try
            ' Seven recipients; the seventh name sits in box 7.
            Destinatarios("A", "B", "C", "D", "E", "F", "Zoe")
            ' Zoe deja de ser destinatario, pero su token sigue en los editores
            Programa.Ui(Sub() Programa.Ctl(Of Control)("txtNombreDestinatario7").Text = "Eva")
            ' Six names are selected but only the first five are encoded (06 02 03 04 05); the
            ' last one is dropped.
            Dim editor = Elegir("tkeDestinatarioBateriaBaja", "F", "B", "C", "D", "E", "A")
            Assert.Equal("0602030405", Codificar(editor))
            Elegir(editor.Name, "Zoe", "B")
            ' The removed seventh name gives 00 and the box-2 name gives 02, right-aligned.
            Assert.Equal("0000000002", Codificar(editor))
            ' Decoding skips zero slots, so 00 06 00 02 00 yields only recipients 6 and 2, in that
            ' order.
            Assert.Equal({"F", "B"}, Decodificar("0006000200", editor))
        Finally
            Vaciar()
        End Try
    End Sub

    <Fact>
    Public Sub NombreRepetidoNoDuplicaSuToken()
        Try
            ' The second name differs only by surrounding spaces, so it must not add a second
            ' token.
            Destinatarios("Ana", " Ana ")
            Programa.Ui(Sub()
                            For Each editor As String In {"tkeDestinatariosRoturaCadena", "tkeDestinatarioAlarmaDiaNoche"}
                                ' Assert.Single with a predicate fails if the trimmed name matches
                                ' zero tokens or more than one.
                                Assert.Single(Programa.Ctl(Of DevComponents.DotNetBar.Controls.TokenEditor)(editor).Tokens, Function(t) t.Value.Trim() = "Ana")
                            Next
                        End Sub)
        Finally
            Vaciar()
        End Try
    End Sub

End Class
