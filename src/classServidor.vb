''' <summary>
''' Servidor TCP de la conexión GPRS. Escucha en ip:puerto, acepta la estación en segundo plano e
''' intercambia con ella tramas de texto terminadas en CRLF, igual que en la línea serie. Las tramas
''' recibidas se guardan en una cola de la que las saca LeerSocket.
''' </summary>
Public Class classServidor

    ' NuevaConexion se lanza desde el hilo del servidor; ConexionTerminada, en el hilo que llamó a
    ' Escuchar (el del formulario).
    Public Event NuevaConexion(IDTerminal As Net.IPEndPoint)
    Public Event ConexionTerminada()

    Public EstoyConectado As Boolean

    Private m_ip As String
    Private m_puerto As Integer
    Private m_servidor As Net.Sockets.TcpListener
    Private m_cliente As Net.Sockets.TcpClient
    Private m_lector As IO.StreamReader
    Private m_escritor As IO.StreamWriter
    Private m_tramas As New Collections.Concurrent.BlockingCollection(Of String)
    ' Marca el cierre pedido desde el programa, que no debe avisar con ConexionTerminada.
    Private m_cerrando As Boolean
    Private m_contexto As Threading.SynchronizationContext

    Public Sub New(ip As String, puerto As Integer)
        m_ip = ip
        m_puerto = puerto
    End Sub

    ''' <summary>
    ''' Abre el puerto y espera a la estación en otro hilo. Un error al abrir el puerto llega al
    ''' llamador.
    ''' </summary>
    Public Sub Escuchar()
        m_servidor = New Net.Sockets.TcpListener(Net.IPAddress.Parse(m_ip), m_puerto)
        m_servidor.Start()
        m_contexto = Threading.SynchronizationContext.Current
        Dim hilo As New Threading.Thread(AddressOf EsperarEstacion)
        hilo.IsBackground = True
        hilo.Start()
    End Sub

    Private Sub EsperarEstacion()
        Try
            m_cliente = m_servidor.AcceptTcpClient()
            ' Sólo se atiende una estación por servidor: el puerto se libera al aceptarla.
            m_servidor.Stop()
            m_lector = New IO.StreamReader(m_cliente.GetStream())
            m_escritor = New IO.StreamWriter(m_cliente.GetStream())
            m_escritor.AutoFlush = True
            EstoyConectado = True

            ' La lectura va en su propio hilo, así el manejador de NuevaConexion ya puede leer la
            ' clave con LeerSocket.
            Dim hilo As New Threading.Thread(AddressOf LeerEstacion)
            hilo.IsBackground = True
            hilo.Start()

            RaiseEvent NuevaConexion(CType(m_cliente.Client.RemoteEndPoint, Net.IPEndPoint))
        Catch ex As Exception
            ' CerrarServidor antes de llegar ninguna estación corta la espera.
            If Not m_cerrando Then Console.WriteLine("Error esperando la estación: " & ex.Message)
        End Try
    End Sub

    Private Sub LeerEstacion()
        Try
            Dim linea As String = m_lector.ReadLine()
            Do While linea IsNot Nothing
                m_tramas.Add(linea)
                linea = m_lector.ReadLine()
            Loop
        Catch ex As Exception
            If Not m_cerrando Then Console.WriteLine("Error leyendo de la estación: " & ex.Message)
        End Try
        ' La estación ya no está: se avisa sólo si el cierre no lo pidió el programa.
        EstoyConectado = False
        If Not m_cerrando Then m_contexto.Post(Sub(estado) RaiseEvent ConexionTerminada(), Nothing)
    End Sub

    ''' <summary>
    ''' Envía una trama a la estación terminada en CRLF.
    ''' </summary>
    Public Sub EnviarDatos(texto As String)
        Try
            m_escritor.Write(texto & vbCrLf)
        Catch ex As Exception
            Console.WriteLine("Error enviando a la estación: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Devuelve la siguiente trama recibida sin su CRLF, o "" si no llega ninguna en timeoutMs.
    ''' </summary>
    Public Function LeerSocket(timeoutMs As Integer) As String
        Dim trama As String = ""
        If m_tramas.TryTake(trama, timeoutMs) Then Return trama
        Return ""
    End Function

    Public Sub CerrarServidor()
        m_cerrando = True
        EstoyConectado = False
        Try
            m_servidor.Stop()
            ' Shutdown despierta al hilo que está leyendo; falla si la estación ya se fue.
            If m_cliente IsNot Nothing Then m_cliente.Client.Shutdown(Net.Sockets.SocketShutdown.Both)
        Catch ex As Exception
        End Try
        If m_cliente IsNot Nothing Then m_cliente.Close()
    End Sub

End Class
