Imports System.Reflection

''' <summary>
''' El programa como lo arranca My.Application: la instancia por defecto de frmPrincipal (la que
''' usa ModComunicaciones) mostrada en su propio hilo de interfaz. Las pruebas actúan sobre ella con
''' Ui(...). Un temporizador de ese hilo contesta los cuadros de mensaje (guardando su texto) y los
''' diálogos de ficheros, para que ninguno detenga una prueba.
''' </summary>
Public Class Programa

    Private Shared mvarForm As Global.WELDETOR.frmPrincipal
    ' Textos de los cuadros de mensaje mostrados, en orden.
    Public Shared ReadOnly Mensajes As New List(Of String)
    ' Respuestas para los próximos cuadros de mensaje (si no hay, se acepta).
    Public Shared ReadOnly Respuestas As New Queue(Of DialogResult)
    ' Rutas que se escriben en los próximos diálogos de ficheros (si no hay, se cancela).
    Public Shared ReadOnly Ficheros As New Queue(Of String)

    Private Shared ReadOnly Bloqueo As New Object

    Public Shared ReadOnly Property Form As Global.WELDETOR.frmPrincipal
        Get
            SyncLock GetType(Programa)
                If mvarForm Is Nothing Then Iniciar()
            End SyncLock
            Return mvarForm
        End Get
    End Property

    Private Shared Sub Iniciar()
        Dim listo As New ManualResetEvent(False)
        Dim hilo As New Thread(Sub()
                                   Dim f As Global.WELDETOR.frmPrincipal = Global.WELDETOR.My.MyProject.Forms.frmPrincipal
                                   Dim reloj As New System.Windows.Forms.Timer With {.Interval = 50}
                                   AddHandler reloj.Tick, AddressOf AtenderDialogos
                                   reloj.Start()
                                   AddHandler f.Shown, Sub()
                                                           mvarForm = f
                                                           listo.Set()
                                                       End Sub
                                   Application.Run(f)
                               End Sub)
        hilo.SetApartmentState(ApartmentState.STA)
        hilo.IsBackground = True
        hilo.Start()
        If Not listo.WaitOne(60000) Then Throw New TimeoutException("frmPrincipal no se ha mostrado")
    End Sub

    ' Carpeta raíz del repositorio (las pruebas corren en tests/WELDETOR.Tests/bin/Debug/net48).
    Public Shared ReadOnly Raiz As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", ".."))
    Private Shared ReadOnly Procesos As New List(Of Diagnostics.Process)
    Private Shared mvarWeb As Diagnostics.Process

    ''' <summary>Arranca un stand-in de stubs/ (mono stubs/NOMBRE/bin/Debug/net48/NOMBRE.exe args); se cierra al acabar.</summary>
    Public Shared Function Arrancar(nombre As String, ParamArray args() As String) As Diagnostics.Process
        Dim exe As String = Path.Combine(Raiz, "stubs", nombre, "bin", "Debug", "net48", nombre & ".exe")
        Dim info As New Diagnostics.ProcessStartInfo("mono", """" & exe & """ " & String.Join(" ", args.Select(Function(a) """" & a & """"))) With {.UseShellExecute = False, .WorkingDirectory = Raiz}
        info.EnvironmentVariables.Remove("LD_PRELOAD")
        Dim p As Diagnostics.Process = Diagnostics.Process.Start(info)
        SyncLock Procesos
            If Procesos.Count = 0 Then AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Procesos.ForEach(Sub(x) Parar(x))
            Procesos.Add(p)
        End SyncLock
        Return p
    End Function

    Public Shared Sub Parar(p As Diagnostics.Process)
        Try
            If Not p.HasExited Then p.Kill() : p.WaitForExit(5000)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' (Re)arranca el stand-in web en el puerto de http_proxy (tests/run.sh lo fija), sirviendo la
    ''' carpeta dada (por defecto stubs/Web/www).
    ''' </summary>
    Public Shared Sub IniciarWeb(Optional carpeta As String = Nothing)
        If mvarWeb IsNot Nothing Then Parar(mvarWeb)
        Dim puerto As Integer = New Uri(Environment.GetEnvironmentVariable("http_proxy")).Port
        mvarWeb = Arrancar("Web", CStr(puerto), If(carpeta, Path.Combine(Raiz, "stubs", "Web", "www")))
        EsperarPuerto(puerto)
    End Sub

    ''' <summary>Espera a que algo escuche en 127.0.0.1:puerto.</summary>
    Public Shared Sub EsperarPuerto(puerto As Integer)
        For i As Integer = 1 To 100
            Try
                Using c As New Net.Sockets.TcpClient("127.0.0.1", puerto)
                    Return
                End Using
            Catch ex As Exception
                Thread.Sleep(100)
            End Try
        Next
        Throw New TimeoutException("Nada escucha en el puerto " & puerto)
    End Sub

    ''' <summary>Ejecuta la acción en el hilo de la interfaz y espera a que acabe.</summary>
    Public Shared Sub Ui(accion As Action)
        Form.Invoke(accion)
    End Sub

    Public Shared Function Ui(Of T)(funcion As Func(Of T)) As T
        Return CType(Form.Invoke(funcion), T)
    End Function

    ''' <summary>Control del formulario por su nombre.</summary>
    Public Shared Function Ctl(Of T As Control)(nombre As String) As T
        Return CType(Form.Controls.Find(nombre, True).Single(), T)
    End Function

    ''' <summary>Método o campo privado del formulario.</summary>
    Public Shared Function Llamar(metodo As String, ParamArray args() As Object) As Object
        Return Form.GetType().GetMethod(metodo, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(Form, args)
    End Function

    ''' <summary>Pulsa un botón o enlace habilitado como lo haría el usuario, desde el hilo de interfaz.</summary>
    Public Shared Sub Pulsar(nombre As String)
        Ui(Sub()
               Dim c As Control = Ctl(Of Control)(nombre)
               If Not c.Enabled Then Throw New InvalidOperationException(nombre & " está deshabilitado")
               If TypeOf c Is LinkLabel Then
                   Dim enlace As LinkLabel = CType(c, LinkLabel)
                   GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(enlace, {New LinkLabelLinkClickedEventArgs(enlace.Links(0))})
               Else
                   GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
               End If
           End Sub)
    End Sub

    ''' <summary>Borra los mensajes vistos y las respuestas pendientes.</summary>
    Public Shared Sub Limpiar()
        SyncLock Bloqueo
            Mensajes.Clear()
            Respuestas.Clear()
            Ficheros.Clear()
        End SyncLock
    End Sub

    ''' <summary>Espera (procesando la interfaz) a que se cumpla la condición.</summary>
    Public Shared Function Esperar(condicion As Func(Of Boolean), Optional segundos As Integer = 30) As Boolean
        Dim limite As Date = Now.AddSeconds(segundos)
        Do
            If Ui(condicion) Then Return True
            Thread.Sleep(100)
        Loop While Now < limite
        Return False
    End Function

    Public Shared Function MensajesVistos() As String()
        SyncLock Bloqueo
            Return Mensajes.ToArray()
        End SyncLock
    End Function

    Private Shared Sub AtenderDialogos(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            Dim tipo As String = f.GetType().Name
            If tipo = "MessageBoxForm" Then
                Dim texto As String = CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                Dim respuesta As DialogResult = DialogResult.OK
                SyncLock Bloqueo
                    Mensajes.Add(texto)
                    Console.WriteLine("[MsgBox] " & texto)
                    If Respuestas.Count > 0 Then respuesta = Respuestas.Dequeue()
                End SyncLock
                f.DialogResult = respuesta
            ElseIf tipo = "DialogForm" AndAlso f.Visible Then
                Dim nombre As ComboBox = f.Controls.OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                Dim ruta As String = Nothing
                SyncLock Bloqueo
                    If Ficheros.Count > 0 Then ruta = Ficheros.Dequeue()
                End SyncLock
                If ruta Is Nothing OrElse nombre Is Nothing Then
                    f.DialogResult = DialogResult.Cancel
                Else
                    nombre.Text = ruta
                    Dim aceptar As Button = f.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Open" OrElse b.Text.Replace("&", "") = "Save")
                    aceptar.PerformClick()
                End If
            End If
        Next
    End Sub

End Class

<CollectionDefinition("Programa", DisableParallelization:=True)>
Public Class ColeccionPrograma
End Class
