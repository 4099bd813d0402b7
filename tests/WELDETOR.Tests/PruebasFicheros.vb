Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' Ficheros de configuración (Abrir fichero / Escribir fichero), comprobación de actualizaciones
''' contra el stand-in web y los dos formularios secundarios (frmUpdateApp, frmMain_pruebas).
''' </summary>
<Collection("Programa")>
Public Class PruebasFicheros

    ' La configuración de ejemplo de la estación, en el formato de los ficheros .mfg.
    Friend Shared ReadOnly Configuracion As String = Path.Combine(Programa.Raiz, "stubs", "Estacion", "parametros.mfg")
    ''' <summary>
    ''' Subfolder of the folder that IniciarWeb serves by default. Downloads are compared byte for
    ''' byte with the files under it.
    ''' </summary>
    Private Shared ReadOnly Www As String = Path.Combine(Programa.Raiz, "stubs", "Web", "www", "status", "programs")

    ' Valores que el usuario cambia en cada pestaña, en el orden en que se ponen (los nombres de
    ' los destinatarios antes que sus fichas en las alarmas; quitar "todas las bandas" antes de
    ' marcar bandas sueltas). El formato es el de Valor().
    Private Shared ReadOnly Cambios(,) As String = {
        {"txtNombreDestinatario6", "Ana Ruiz"}, {"txtNumeroDestinatario6", "633445566"},
        {"txtDescripccionDestinatario6", "Vigilante nocturno"}, {"txtNumeroDestinatario2", "611000111"},
        {"txtMensajeBateriabajaActivo", "Bateria muy baja"}, {"txtMensajepasoDiaNoche", "Anochece en el muelle"},
        {"tkeDestinatarioBateriaBaja", "Ana Ruiz,Juan Garcia"}, {"tkeDestinatarioExterna3", "Maria Lopez"},
        {"chkBateriaBajaCC1", "Unchecked"}, {"chkExterna3CC2", "Checked"},
        {"txtIdentificadorBaliza", "BZ-VLC-042"}, {"txtClaveAcceso", "7777"}, {"nudNumeroEstacion", "42"},
        {"nudMaxMensajesDia", "35"}, {"cmbUnidadesGPS", "2"}, {"chkGPS", "Unchecked"},
        {"cmbFuncionalidadEx1", "0"}, {"cmbFuncionalidadEx2", "1"}, {"nudRadioBorneo", "200"},
        {"nudTiempoE2", "3.5"}, {"cmbTipoE3", "0"}, {"cmbTipoE4", "1"},
        {"chkAllBandsMode", "Unchecked"}, {"chkDCS_Mode", "Checked"}, {"chkEGSM_PCS_Mode", "Checked"},
        {"txtPIN", "9876"}, {"nudTiempoONGsm", "45"}, {"cmbTipoS1", "0"}, {"nudTiempoS1", "12.3"},
        {"txtAPN", "orange.es"}, {"txtIPServerGPRS", "10.20.30.40"}, {"nudPuertoGRPS", "6001"},
        {"txtNotas", "Revisada por el tecnico de guardia en julio"},
        {"cmbMesAdelantoHora", "3"}, {"cmbMesAtrasoHora", "10"}, {"nudHoraCambioHora", "3"},
        {"nudMinutoCambioHora", "30"}, {"cmbZonaHoraria", "61"}, {"nudVariacionDistanciaAlarma", "75"},
        {"txtClaveAccesoCentroControl", "CC9999"}}

    ''' <summary>Abre un fichero con Abrir fichero: la ruta se escribe en el diálogo.</summary>
    Friend Shared Sub AbrirFichero(ruta As String)
        ' Queued before the click. The dialog timer in Programa dequeues the path and types it
        ' into the Open dialog; if the queue is empty, the dialog is cancelled.
        Programa.Ficheros.Enqueue(ruta)
        ' Pulsar runs OnClick inside Form.Invoke, and the modal dialog returns only once the timer
        ' answers it. So the file has been read by the time this call returns.
        Programa.Pulsar("btnLeerFichero")
    End Sub

    ''' <summary>El valor de un control como texto (casilla: CheckState; lista: índice; fichas: nombres).</summary>
    Private Shared Function Valor(nombre As String) As String
        ' The string format matches what Poner parses, so every Cambios value round-trips. A check
        ' box gives its CheckState name, a combo gives SelectedIndex (-1 when nothing is chosen),
        ' a token editor gives comma-joined token values, and anything else gives Text.
        Return Programa.Ui(Function()
                               Dim c As Control = Programa.Ctl(Of Control)(nombre)
                               If TypeOf c Is CheckBox Then Return CType(c, CheckBox).CheckState.ToString()
                               If TypeOf c Is ComboBox Then Return CStr(CType(c, ComboBox).SelectedIndex)
                               If TypeOf c Is DevComponents.DotNetBar.Controls.TokenEditor Then Return String.Join(",", CType(c, DevComponents.DotNetBar.Controls.TokenEditor).SelectedTokens.Select(Function(t) t.Value))
                               ' Value is read late-bound through CObj. CStr of a Decimal follows
                               ' the current culture, so the expectations "3.5" and "12.3" assume
                               ' a period as decimal separator.
                               If TypeOf c Is NumericUpDown OrElse TypeOf c Is DevComponents.Editors.IpAddressInput Then Return CStr(CObj(c).Value)
                               Return c.Text
                           End Function)
    End Function

    ''' <summary>Pone un valor como lo haría el usuario; al dejar el nombre de un destinatario se valida.</summary>
    Private Shared Sub Poner(nombre As String, valor As String)
        Programa.Ui(Sub()
                        Dim c As Control = Programa.Ctl(Of Control)(nombre)
                        If TypeOf c Is CheckBox Then
                            ' Enum.Parse accepts the names used in Cambios, such as "Checked" and
                            ' "Unchecked".
                            CType(c, CheckBox).CheckState = CType([Enum].Parse(GetType(CheckState), valor), CheckState)
                        ElseIf TypeOf c Is ComboBox Then
                            ' A value of "-1" clears the selection; the first test uses it to
                            ' leave cmbZonaHoraria empty.
                            CType(c, ComboBox).SelectedIndex = CInt(valor)
                        ElseIf TypeOf c Is DevComponents.DotNetBar.Controls.TokenEditor Then
                            Dim fichas As DevComponents.DotNetBar.Controls.TokenEditor = CType(c, DevComponents.DotNetBar.Controls.TokenEditor)
                            ' The editor is cleared first so it ends with exactly the listed
                            ' tokens. First() throws when a name has no token, so the recipient
                            ' names must be set before the alarm lists that use them.
                            fichas.SelectedTokens.Clear()
                            For Each destinatario As String In valor.Split(","c)
                                fichas.SelectedTokens.Add(fichas.Tokens.First(Function(t) t.Value = destinatario))
                            Next
                        ElseIf TypeOf c Is NumericUpDown OrElse TypeOf c Is DevComponents.Editors.IpAddressInput Then
                            ' Late-bound assignment of the string; it is converted to the
                            ' control's value type at run time.
                            CObj(c).Value = valor
                        Else
                            c.Text = valor
                            ' OnValidating is raised only for the recipient name boxes. The
                            ' Cambios order puts these names before the editors that need their
                            ' tokens.
                            If nombre.StartsWith("txtNombreDestinatario") Then GetType(Control).GetMethod("OnValidating", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {New CancelEventArgs()})
                        End If
                    End Sub)
    End Sub

    Private Shared Function Temporal(nombre As String) As String
        ' Each call creates its own GUID folder, so files from different tests never collide. The
        ' folders are not removed.
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "weldetor-pruebas-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        Return Path.Combine(carpeta, nombre)
    End Function

    <Fact>
    Public Sub EscribirYAbrirFicheroConservaLosValoresDeCadaPestana()
        Programa.Limpiar()
        AbrirFichero(Configuracion)
        ' The sample's identifier proves the load took effect before anything is changed.
        Assert.Equal("BZ-ZGZ-017", Valor("txtIdentificadorBaliza"))
        For i As Integer = 0 To Cambios.GetLength(0) - 1
            ' Changes are applied in array order, because later entries depend on earlier ones, as
            ' the Cambios comment says.
            Poner(Cambios(i, 0), Cambios(i, 1))
        Next
        Dim guardado As String = Temporal("config.mfg")
        Programa.Ficheros.Enqueue(guardado)
        ' The queued path is typed into the Save dialog by the timer when Write is clicked.
        Programa.Pulsar("btnEscribirFichero")
        Assert.Equal({"Fichero guardado correctamente."}, Programa.MensajesVistos())

        ' Otra configuración en el formulario, y vuelta a la guardada.
        AbrirFichero(Configuracion)
        ' Reloading the sample resets the form, so the checks after reopening the saved file
        ' cannot pass on leftover values.
        Assert.Equal("BZ-ZGZ-017", Valor("txtIdentificadorBaliza"))
        AbrirFichero(guardado)
        For i As Integer = 0 To Cambios.GetLength(0) - 1
            ' The control name is on both sides, so a failure shows which control differs.
            Assert.Equal(Cambios(i, 0) & "=" & Cambios(i, 1), Cambios(i, 0) & "=" & Valor(Cambios(i, 0)))
        Next
        ' Opening files adds no message boxes; the save confirmation is still the only one.
        Assert.Equal({"Fichero guardado correctamente."}, Programa.MensajesVistos())

        ' Sin zona horaria elegida su sitio (117) queda en NULL, y la variación de distancia y la clave siguen en el suyo.
        Poner("cmbZonaHoraria", "-1")
        Dim sinZona As String = Temporal("sin-zona.mfg")
        Programa.Ficheros.Enqueue(sinZona)
        Programa.Pulsar("btnEscribirFichero")
        ' Skip(117) starts at the line with index 117. With no zone chosen that line is "NULL",
        ' followed by the distance 75 and the key CC9999 set earlier. The three-element comparison
        ' also requires the file to end there.
        Assert.Equal({"NULL", "75", "CC9999"}, File.ReadAllLines(sinZona).Skip(117).Select(Function(l) l.Trim()))
    End Sub

    <Fact>
    Public Sub AbrirFicheroVacioAvisaYConservaElFormulario()
        Programa.Limpiar()
        AbrirFichero(Configuracion)
        ' Takes a snapshot of every control in Cambios after the sample loads, to compare after
        ' the empty file is rejected.
        Dim antes() As String = Enumerable.Range(0, Cambios.GetLength(0)).Select(Function(i) Valor(Cambios(i, 0))).ToArray()
        Dim vacio As String = Temporal("vacio.mfg")
        File.WriteAllText(vacio, "")
        AbrirFichero(vacio)
        Assert.Equal({"El fichero está vacío."}, Programa.MensajesVistos())
        Assert.Equal(antes, Enumerable.Range(0, Cambios.GetLength(0)).Select(Function(i) Valor(Cambios(i, 0))).ToArray())
    End Sub

    ''' <summary>Carpeta para el stand-in web con WELDETOR05/version.txt como lo publica el servidor: UTF-16 con BOM, líneas CRLF.</summary>
    Private Shared Function CarpetaWeb(ParamArray lineas() As String) As String
        ' Temporal creates a fresh folder. Only its directory is used; the file x is never
        ' written.
        Dim carpeta As String = Path.GetDirectoryName(Temporal("x"))
        Dim programa As String = Path.Combine(carpeta, "status", "programs", "WELDETOR05")
        Directory.CreateDirectory(programa)
        ' With no lines, the folder exists without version.txt, which is the not-found case.
        ' Encoding.Unicode writes UTF-16 with a BOM.
        If lineas.Length > 0 Then File.WriteAllText(Path.Combine(programa, "version.txt"), String.Join(vbCrLf, lineas) & vbCrLf, Text.Encoding.Unicode)
        Return carpeta
    End Function

    <Fact>
    Public Sub ComprobarActualizacionesDescargaLaVersionNueva()
        Programa.Limpiar()
        ' Restarts the web server on the default folder so custom folders from other tests do not
        ' linger.
        Programa.IniciarWeb()
        Dim destino As String = Temporal("WELDETOR-nuevo.exe")
        ' The two answers are taken in order: OK for the first message box and Yes for the second.
        ' The queued file name then goes into the Save dialog.
        Programa.Respuestas.Enqueue(DialogResult.OK)
        Programa.Respuestas.Enqueue(DialogResult.Yes)
        Programa.Ficheros.Enqueue(destino)
        Programa.Pulsar("lnkComprobarUltimaVersionPrograma")
        Dim mensajes() As String = Programa.MensajesVistos()
        Assert.Equal(2, mensajes.Length)
        Assert.StartsWith("Nueva versión disponible: 3.5.0", mensajes(0))
        Assert.Contains("- Mejoras en la conexión GPRS y en el envío por e-mail.", mensajes(0))
        Assert.StartsWith("Hay una nueva versión del programa. ¿Desea descargarla?", mensajes(1))
        Assert.Contains("- Comprobación de actualizaciones desde la pestaña Conexión.", mensajes(1))
        ' The downloaded file must equal the published WELDETOR.exe byte for byte.
        Assert.Equal(File.ReadAllBytes(Path.Combine(Www, "WELDETOR05", "WELDETOR.exe")), File.ReadAllBytes(destino))
    End Sub

    <Fact>
    Public Sub ComprobarActualizacionesSinVersionNuevaNoDescarga()
        ' El programa es la 3.4.0: la misma, una anterior u otro producto no son actualización (246);
        ' sin línea PRODUCT la información no vale (245); sin fichero (404) no se ha podido consultar (244).
        Dim casos(,) As String = {
            {"PRODUCT: WELDETOR05", "VERSION: 3.4.0", "No hay actualizaciones disponibles."},
            {"PRODUCT: WELDETOR05", "VERSION: 3.3.9", "No hay actualizaciones disponibles."},
            {"PRODUCT: WELDETOR05", "VERSION: 2.9.9", "No hay actualizaciones disponibles."},
            {"PRODUCT: OTRO", "VERSION: 3.5.0", "No hay actualizaciones disponibles."},
            {"", "VERSION: 3.5.0", "La información de la versión no es válida."}}
        Try
            For i As Integer = 0 To casos.GetLength(0) - 1
                Programa.Limpiar()
                ' Each case serves a version.txt with a PRODUCT line (empty in the last case), a
                ' CHANGELOG line and a VERSION line, in that order.
                Programa.IniciarWeb(CarpetaWeb(casos(i, 0), "CHANGELOG: - Cambio.", casos(i, 1)))
                Programa.Pulsar("lnkComprobarUltimaVersionPrograma")
                Assert.Equal({casos(i, 2)}, Programa.MensajesVistos())
            Next
            Programa.Limpiar()
            ' With no arguments, CarpetaWeb writes no version.txt, so the request finds no file.
            Programa.IniciarWeb(CarpetaWeb())
            Programa.Pulsar("lnkComprobarUltimaVersionPrograma")
            Assert.Equal({"No se ha podido consultar la versión disponible."}, Programa.MensajesVistos())
        Finally
            ' Brings back the default server for later tests, even when an assertion fails.
            Programa.IniciarWeb()
        End Try
    End Sub

    <Fact>
    Public Sub FrmUpdateAppComprobarActualizacionDescargaElEjemplo()
        Programa.Limpiar()
        Programa.IniciarWeb()
        Dim destino As String = Temporal("ejemplo.txt")
        Programa.Respuestas.Enqueue(DialogResult.OK)
        Programa.Respuestas.Enqueue(DialogResult.Yes)
        Programa.Ficheros.Enqueue(destino)
        Programa.Pulsar("btnPrueba")
        ' btnPrueba opens frmUpdateApp without blocking. Single() asserts that exactly one
        ' instance is open.
        Dim f As Form = Programa.Ui(Function() Application.OpenForms.OfType(Of frmUpdateApp)().Single())
        Try
            ' OnClick is called through reflection because the button is on the secondary form,
            ' and Ctl only searches frmPrincipal.
            Programa.Ui(Sub() GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.Controls("btnComprobarActualizaciones"), {EventArgs.Empty}))
            Dim mensajes() As String = Programa.MensajesVistos()
            Assert.Equal(2, mensajes.Length)
            Assert.StartsWith("Nueva versión disponible: 3.5.0", mensajes(0))
            Assert.StartsWith("¿Desea descargar la actualización con los siguientes cambios?", mensajes(1))
            Assert.Equal(File.ReadAllBytes(Path.Combine(Www, "mfgsm", "ejemplo.txt")), File.ReadAllBytes(destino))
        Finally
            ' Closed in Finally so no frmUpdateApp is left open for later tests.
            Programa.Ui(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub FormulariosSecundariosSeConstruyenYMuestran()
        Programa.Ui(Sub()
                        ' Both forms are created on the UI thread that runs the message loop.
                        ' Using disposes them even if an assertion throws.
                        Using pruebas As New frmMain_pruebas, actualizar As New frmUpdateApp
                            pruebas.Show()
                            actualizar.Show()
                            Assert.True(pruebas.Visible AndAlso actualizar.Visible)
                            Assert.NotNull(pruebas.Image1.Image)
                            Assert.Equal("Comprobar actualización", actualizar.Controls("btnComprobarActualizaciones").Text)
                            pruebas.Close()
                            actualizar.Close()
                        End Using
                    End Sub)
    End Sub

End Class
