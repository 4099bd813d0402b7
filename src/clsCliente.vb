''' <summary>
''' Cliente TCP de la pasarela GPRS. Tras Conectar, el programa envía su clave y la guarda en
''' m_keygprs; la pasarela une la conexión con la estación que llega con la misma clave y la
''' reenvía. Las tramas son líneas de texto terminadas en CRLF: la clave enlaza la estación, las
''' de la forma [MSG_INT:...] son avisos de la pasarela y el resto son respuestas de la estación,
''' que se guardan en una cola para LeerDatos.
''' </summary>
Public Class clsCliente

    ' Los tres eventos se lanzan desde el hilo de lectura, no desde el de la interfaz.
    Public Event ConexionConServidorEstablecida()
    Public Event ProcesarTramasInternas(Datos As String)
    Public Event ConexionTerminada()

    Public m_keygprs As String
    ' Enlace TCP con la pasarela abierto.
    Public EstoyConectadoServidoTCPIP As Boolean
    ' Hay una estación unida a través de la pasarela.
    Public EstoyConectadoGPRS As Boolean

    Private m_ip As String
    Private m_puerto As Integer
    Private m_cliente As Net.Sockets.TcpClient
    Private m_lector As IO.StreamReader
    Private m_escritor As IO.StreamWriter
    Private m_tramas As New Collections.Concurrent.BlockingCollection(Of String)
    ' Marca el cierre pedido desde el programa, que no debe avisar con ConexionTerminada.
    Private m_desconectando As Boolean

    Public Sub New(ip As String, puerto As Integer)
        m_ip = ip
        m_puerto = puerto
    End Sub

    ''' <summary>
    ''' Abre el enlace con la pasarela de forma síncrona. Si falla, EstoyConectadoServidoTCPIP
    ''' queda a False.
    ''' </summary>
    Public Sub Conectar()
        Try
            m_cliente = New Net.Sockets.TcpClient()
            m_cliente.Connect(m_ip, m_puerto)
            m_lector = New IO.StreamReader(m_cliente.GetStream())
            m_escritor = New IO.StreamWriter(m_cliente.GetStream())
            m_escritor.AutoFlush = True
            EstoyConectadoServidoTCPIP = True

            Dim hilo As New Threading.Thread(AddressOf LeerPasarela)
            hilo.IsBackground = True
            hilo.Start()
        Catch ex As Exception
            Console.WriteLine("Error conectando con la pasarela: " & ex.Message)
        End Try
    End Sub

    Private Sub LeerPasarela()
        Try
            Dim linea As String = m_lector.ReadLine()
            Do While linea IsNot Nothing
                If linea.StartsWith("[MSG_INT:") Then
                    If linea = "[MSG_INT:LOST_CON]" Then EstoyConectadoGPRS = False
                    RaiseEvent ProcesarTramasInternas(linea)
                ElseIf linea = m_keygprs Then
                    ' La pasarela reenvía la clave de la estación que se ha unido.
                    EstoyConectadoGPRS = True
                    RaiseEvent ConexionConServidorEstablecida()
                Else
                    m_tramas.Add(linea)
                End If
                linea = m_lector.ReadLine()
            Loop
        Catch ex As Exception
            If Not m_desconectando Then Console.WriteLine("Error leyendo de la pasarela: " & ex.Message)
        End Try
        ' La pasarela ha cerrado el enlace: se avisa sólo si no lo cerró el programa.
        EstoyConectadoServidoTCPIP = False
        EstoyConectadoGPRS = False
        If Not m_desconectando Then m_cliente.Close()
        If Not m_desconectando Then RaiseEvent ConexionTerminada()
    End Sub

    ''' <summary>
    ''' Envía una trama a la pasarela terminada en CRLF.
    ''' </summary>
    Public Sub EnviarDatos(texto As String)
        Try
            m_escritor.Write(texto & vbCrLf)
        Catch ex As Exception
            Console.WriteLine("Error enviando a la pasarela: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Devuelve la siguiente respuesta de la estación sin su CRLF, o "" si no llega ninguna en
    ''' timeoutMs.
    ''' </summary>
    Public Function LeerDatos(timeoutMs As Integer) As String
        Dim trama As String = ""
        If m_tramas.TryTake(trama, timeoutMs) Then Return trama
        Return ""
    End Function

    Public Sub Desconectar()
        m_desconectando = True
        EstoyConectadoServidoTCPIP = False
        EstoyConectadoGPRS = False
        If m_cliente Is Nothing Then Exit Sub
        Try
            ' Shutdown despierta al hilo que está leyendo; falla si la pasarela ya cerró.
            m_cliente.Client.Shutdown(Net.Sockets.SocketShutdown.Both)
        Catch ex As Exception
        End Try
        m_cliente.Close()
    End Sub

End Class
