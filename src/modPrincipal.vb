Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Security.Cryptography

Module modPrincipal
	Public cadRecursos(300) As String

    Public ClienteGPRSActual As Net.IPEndPoint


    Public mvarTipoConexionGPRS As ModPrincipal.TipoConexion

    Public Structure Peticion
        Public comando As Byte
        Public inicio As Integer
        Public longitud As Integer
        Public checksum As Integer

        Public Sub New(ByVal _comando As Byte, ByVal _inicio As Integer, ByVal _longitud As Integer)
            comando = _comando
            inicio = _inicio
            longitud = _longitud
        End Sub
    End Structure

    Public Enum TipoConexion As Integer

        ''' <summary>
        ''' Se establece un servidor GPRS
        ''' </summary>
        CONEXION_GPRS = 1

        ''' <summary>
        ''' Se establece conexion serial RS232 con WELDETOR GPRS
        ''' </summary>
        CONEXION_SERIAL = 0

        ''' <summary>
        ''' El WELDETOR establece server GPRS conectando con software 
        ''' </summary>
        CONEXION_CLIENTE_GPRS = 2

        ''' <summary>
        ''' El WELDETOR establece establece la conexion GPRS, por lo 
        ''' tanto software debe levantar servidor
        ''' </summary>
        CONEXION_SERVIDOR_GPRS = 3
    End Enum

End Module
