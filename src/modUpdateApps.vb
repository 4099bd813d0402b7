''' <summary>
''' Checks a remote text manifest for a newer release of the application, and downloads files from
''' the web. BuscarActualizaciones fetches the manifest and uses BuscarStrVector to find its PRODUCT
''' and VERSION lines. It compares that version part by part with the caller's numbers and returns
''' the changelog when the remote version is newer. Every failure path shows a cadRecursos message
''' and returns "". DescargarFicheroWeb stands alone and reports success as a Boolean.
''' </summary>
Module modUpdateApps
    Const STR_PRODUCT As String = "PRODUCT: "
    Const STR_VERSION As String = "VERSION: "
    Const STR_CHANGELOG As String = "CHANGELOG: "

    Public Function BuscarActualizaciones(ByVal URI As String, ByVal nombreapp As String, ByVal appversionmayor As Integer, ByVal appversionmenor As Integer, ByVal apprevision As Integer) As String
        Try
            Dim request As System.Net.WebRequest
            Dim response As System.Net.WebResponse
            Dim responseStream As System.IO.Stream
            Dim reader As System.IO.StreamReader

            Dim strChangelog As String = ""

            ' Create a new WebRequest object to the mentioned URL.

            request = System.Net.WebRequest.Create(URI)
            request.Credentials = System.Net.CredentialCache.DefaultCredentials

            ' Get the response.
            response = request.GetResponse()
            ' Display the status.
            Console.WriteLine(DirectCast(response, System.Net.HttpWebResponse).StatusDescription)
            ' Most non-success HTTP statuses make GetResponse throw instead, which lands in the
            ' Catch block; a non-HTTP response makes the DirectCast throw too.
            If Not Trim(DirectCast(response, System.Net.HttpWebResponse).StatusDescription) = "OK" Then
                MsgBox(cadRecursos(244), MsgBoxStyle.Information, "")
                response.Close()
                Return ""
            End If
            ' Get the stream containing content returned by the server.
            responseStream = response.GetResponseStream()
            ' Open the stream using a StreamReader for easy access.
            reader = New System.IO.StreamReader(responseStream, System.Text.Encoding.Unicode, False)
            ' Read the content.
            Dim responseFromServer As String = reader.ReadToEnd()
            ' Display the content.
            Console.WriteLine(responseFromServer)
            ' Clean up the streams.
            reader.Close()
            response.Close()

            Dim partes() As String
            partes = Split(responseFromServer, vbCrLf)
            Dim strProducto As String = ""
            ' The literal 0 is passed to a ByRef parameter, so the index written back is
            ' discarded.
            strProducto = BuscarStrVector(partes, STR_PRODUCT, 0)
            If Not strProducto.Length > 0 Then
                MsgBox(cadRecursos(245), MsgBoxStyle.Information, "")
                Return ""
            End If

            strProducto = strProducto.Replace(STR_PRODUCT, "").Trim
            If UCase(strProducto).Trim <> UCase(nombreapp).Trim Then
                MsgBox(cadRecursos(246), MsgBoxStyle.Information, "")
                Return ""
            End If

            Dim strVersionWeb As String = ""
            strVersionWeb = BuscarStrVector(partes, STR_VERSION, 0)
            strVersionWeb = strVersionWeb.Replace(STR_VERSION, "").Trim

            ' A missing VERSION line gives "", which splits into one part and falls into the Else
            ' branch below.
            partes = Split(strVersionWeb, ".")

            Dim actualizar As Boolean = False


            ' The comparison stops at the first differing part: web 2.1.0 against app 2.0.5 has
            ' equal majors, then 1 > 0, so actualizar becomes True. Equal versions leave it False,
            ' parts past the third are ignored, and a non-numeric part makes CInt throw.
            If partes.Length >= 3 Then
                If CInt(partes(0)) > appversionmayor Then
                    actualizar = True
                ElseIf CInt(partes(0)) = appversionmayor Then
                    If CInt(partes(1)) > appversionmenor Then
                        actualizar = True
                    ElseIf CInt(partes(1)) = appversionmenor Then
                        If CInt(partes(2)) > apprevision Then
                            actualizar = True
                        End If
                    End If
                End If
            Else
                MsgBox(cadRecursos(246), MsgBoxStyle.Information, "")
                Return ""
            End If



            If actualizar = False Then
                MsgBox(cadRecursos(246), MsgBoxStyle.Information)
                Return ""
            End If

            partes = Split(responseFromServer, STR_CHANGELOG)
            ' Keeps the text after the first CHANGELOG: tag up to position InStrRev-2, which drops
            ' one character before the last VERSION: tag; if either tag is missing, the indexing
            ' or Mid throws.
            strChangelog = Mid(partes(1), 1, InStrRev(partes(1), STR_VERSION) - 2)

            MsgBox(cadRecursos(247) & strVersionWeb & vbCrLf & "Changelog:" & vbCrLf & strChangelog, MsgBoxStyle.Information, "")
            Return strChangelog

        Catch ex As Exception
            MsgBox(cadRecursos(244), MsgBoxStyle.Information, "")
            Return ""
        End Try


    End Function

    ''' <summary>
    ''' Scans from posinicio for the first element that contains Tag anywhere, writes its index back
    ''' through posinicio, and returns "" when nothing matches.
    ''' </summary>
    Private Function BuscarStrVector(ByVal partes() As String, ByVal Tag As String, ByRef posinicio As Integer) As String
        Try
            For i As Integer = posinicio To partes.Length - 1
                If InStr(partes(i), Tag) > 0 Then
                    posinicio = i
                    Return partes(i)
                End If
            Next
            Return ""
        Catch ex As Exception
            Return ""
        End Try
    End Function
    Public Function DescargarFicheroWeb(ByVal URI As String, ByVal destino As String, ByVal overwrite As Boolean) As Boolean
        Try
            Dim miUri As New Uri(URI)

            ' Shows the progress UI and times out after 100000 milliseconds; with overwrite False,
            ' an existing destino throws, which ends in the message and False.
            My.Computer.Network.DownloadFile(miUri, destino, System.Net.CredentialCache.DefaultCredentials, True, 100000, overwrite)


            Return True
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical, "")
            Return False
        End Try
    End Function

End Module
