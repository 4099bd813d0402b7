' Mirrors the request message for replies. It adds a Resultado that stays ERROR_DESCONOCIDO until
' set, and an identifier fixed in the constructor. Data entries are appended one at a time with
' AddDato or dropped with LimpiarDatos. ToJSONString hands the whole object to Json.NET, and its
' read of Checksum triggers CalcularChecksum.
Imports Newtonsoft.Json

Public Class MensajeRespuesta

#Region "Variables privadas"
    ''' <summary>
    ''' This is only a private field with no property, so Json.NET's default settings leave it out
    ''' of ToJSONString output.
    ''' </summary>
    Private _MensajeID As String
    Private _Comando As Comandos = Comandos.LECTURA_MFGSM
    Private _Posicion As Integer = 0
    Private _Numparametros As Integer = 1
    Private _Datos As String()
    Private _Resultado As Resultados = Resultados.ERROR_DESCONOCIDO
    Private _Checksum As Integer = &HFF 'FF

#End Region

    Sub New()
        _MensajeID = "$WELDETOR"
    End Sub

#Region "Propiedades"
    Public Property Comando() As Comandos
        Get
            Return _Comando
        End Get
        Set(value As Comandos)
            _Comando = value
        End Set
    End Property

    Public Property PosicionInicio() As Integer
        Get
            Return _Posicion
        End Get
        Set(value As Integer)
            _Posicion = value
        End Set
    End Property


    Public Property NumParametros() As Integer
        Get
            Return _Numparametros
        End Get
        Set(value As Integer)
            _Numparametros = value
        End Set
    End Property


    Public Property Datos() As String()
        Get
            Return _Datos
        End Get
        Set(value As String())
            _Datos = value
        End Set
    End Property


    ''' <summary>
    ''' The first call creates a one-element array. After that, ReDim Preserve copies into an array
    ''' one slot longer; for example, Length 3 becomes 4 and the new entry lands at index 3.
    ''' </summary>
    Public Function AddDato(dato As String) As Boolean
        Try
            If _Datos Is Nothing Then
                ReDim _Datos(0)
                _Datos(0) = dato
            Else
                ReDim Preserve _Datos(_Datos.Length)
                _Datos(_Datos.Length - 1) = dato
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' After this, Datos returns Nothing, and the next AddDato starts again with a new one-element
    ''' array.
    ''' </summary>
    Public Function LimpiarDatos() As Boolean
        Try
            _Datos = Nothing
            Return True
        Catch ex As Exception
            _Datos = Nothing
            Return False
        End Try
    End Function


    Public Property Resultado() As Resultados
        Get
            Return _Resultado
        End Get
        Set(value As Resultados)
            _Resultado = value
        End Set
    End Property


    ''' <summary>
    ''' Each read overwrites _Checksum through CalcularChecksum, so a value from the setter does not
    ''' survive a later read, including the read made while serializing.
    ''' </summary>
    Public Property Checksum() As Integer
        Get
            CalcularChecksum()
            Return _Checksum
        End Get
        Set(value As Integer)
            _Checksum = value
        End Set
    End Property

    Public Function ChecksumHEX() As String
        Try
            CalcularChecksum()

            Return "FF"
        Catch ex As Exception
            Return "00"
        End Try

    End Function
#End Region

#Region "Funciones privadas"

    Private Sub CalcularChecksum()
        _Checksum = &H100
    End Sub


    ''' <summary>
    ''' Returns an empty string instead of throwing if Json.NET fails to serialize the object.
    ''' </summary>
    Public Function ToJSONString() As String
        Try
            Return JsonConvert.SerializeObject(Me)
        Catch ex As Exception
            Return ""
        End Try
    End Function

#End Region


End Class
