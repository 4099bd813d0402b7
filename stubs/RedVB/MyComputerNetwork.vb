' Stand-in for My.Computer.Network.DownloadFile of the Visual Basic runtime. Under Mono the runtime's
' own DownloadFile(uri, file, credentials, showUI, timeout, overwrite) fails with a
' NullReferenceException in its progress dialog, so My.Computer.Network is shadowed here by a class
' that downloads the file itself, with the same timeout and overwrite rule and no progress dialog.
' It is compiled into the program (see src/WELDETOR.vbproj); the calling code stays unchanged.
Namespace My

    Partial Friend Class MyComputer

        Private ReadOnly mvarRed As New RedDescargas

        Public Shadows ReadOnly Property Network() As RedDescargas
            Get
                Return mvarRed
            End Get
        End Property
    End Class

    Friend Class RedDescargas
        Inherits Global.Microsoft.VisualBasic.Devices.Network

        Public Shadows Sub DownloadFile(address As Uri, destinationFileName As String, networkCredentials As System.Net.ICredentials, showUI As Boolean, connectionTimeout As Integer, overwrite As Boolean)
            If IO.File.Exists(destinationFileName) AndAlso Not overwrite Then
                Throw New IO.IOException("El fichero ya existe: " & destinationFileName)
            End If
            Dim peticion As System.Net.WebRequest = System.Net.WebRequest.Create(address)
            peticion.Timeout = connectionTimeout
            peticion.Credentials = networkCredentials
            Using respuesta As System.Net.WebResponse = peticion.GetResponse(), origen As IO.Stream = respuesta.GetResponseStream(), destino As IO.Stream = IO.File.Create(destinationFileName)
                origen.CopyTo(destino)
            End Using
        End Sub
    End Class
End Namespace
