' STAND-IN: pasarela GPRS ("pasarela"), el servidor que une el programa con una estación remota.
' Escucha en 127.0.0.1:PUERTO. Cada conexión envía primero su clave en una línea: la primera con
' una clave es el programa, que espera; la siguiente con la misma clave es la estación. Al unirlas
' pasa la clave de la estación al programa y reenvía las líneas (CRLF) en los dos sentidos. Si la
' estación se va, avisa al programa con [MSG_INT:LOST_CON]; si se va el programa, cierra la
' estación. Cerrar la pasarela cierra el enlace con el programa.
'
' Uso: mono Pasarela.exe PUERTO
Module Pasarela

    Private Class Enlace
        Public Programa As StreamWriter
        Public Estacion As TcpClient
        Public EscritorEstacion As StreamWriter
    End Class

    ' Programas que esperan o están unidos, por su clave.
    Private m_enlaces As New Dictionary(Of String, Enlace)

    Function Main(args As String()) As Integer
        Try
            Dim servidor As New TcpListener(IPAddress.Loopback, CInt(args(0)))
            servidor.Start()
            Console.WriteLine("Pasarela GPRS escuchando en 127.0.0.1:" & args(0))
            Do
                Dim conexion As TcpClient = servidor.AcceptTcpClient()
                Dim hilo As New Thread(Sub() Atender(conexion))
                hilo.IsBackground = True
                hilo.Start()
            Loop
        Catch ex As Exception
            Console.WriteLine("Error: " & ex.Message)
            Return 1
        End Try
    End Function

    Private Sub Atender(conexion As TcpClient)
        Dim lector As New StreamReader(conexion.GetStream())
        Dim escritor As New StreamWriter(conexion.GetStream())
        escritor.AutoFlush = True
        Dim clave As String = Nothing
        Dim enlace As Enlace = Nothing
        Dim esEstacion As Boolean = False
        Try
            clave = lector.ReadLine()
            SyncLock m_enlaces
                If m_enlaces.TryGetValue(clave, enlace) Then
                    esEstacion = True
                    enlace.Estacion = conexion
                    enlace.EscritorEstacion = escritor
                Else
                    enlace = New Enlace With {.Programa = escritor}
                    m_enlaces(clave) = enlace
                End If
            End SyncLock
            If esEstacion Then
                Console.WriteLine("Estación unida con la clave " & clave)
                enlace.Programa.Write(clave & vbCrLf)
            Else
                Console.WriteLine("Programa esperando con la clave " & clave)
            End If

            Dim linea As String = lector.ReadLine()
            Do While linea IsNot Nothing
                If esEstacion Then
                    enlace.Programa.Write(linea & vbCrLf)
                ElseIf enlace.EscritorEstacion IsNot Nothing Then
                    enlace.EscritorEstacion.Write(linea & vbCrLf)
                End If
                linea = lector.ReadLine()
            Loop
        Catch ex As Exception
            ' Una conexión que se corta o se cierra termina igual que una que acaba.
        End Try

        conexion.Close()
        If enlace Is Nothing Then Exit Sub
        SyncLock m_enlaces
            Try
                If esEstacion Then
                    Console.WriteLine("Estación perdida, clave " & clave)
                    If enlace.Estacion Is conexion Then enlace.EscritorEstacion = Nothing
                    enlace.Programa.Write("[MSG_INT:LOST_CON]" & vbCrLf)
                Else
                    Console.WriteLine("Programa desconectado, clave " & clave)
                    m_enlaces.Remove(clave)
                    If enlace.Estacion IsNot Nothing Then enlace.Estacion.Close()
                End If
            Catch ex As Exception
            End Try
        End SyncLock
    End Sub

End Module
