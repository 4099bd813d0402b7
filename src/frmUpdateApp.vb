''' <summary>
''' Handles the update check on this form: it asks BuscarActualizaciones about the running
''' application's name and version parts, and if the answer is not empty shows it and asks whether
''' to download. On confirmation a save dialog picks the destination, and the file at the second
''' address is downloaded there. Any exception is reported as a download error.
''' </summary>
Public Class frmUpdateApp
    ''' <summary>
    ''' Address passed to BuscarActualizaciones for the version check.
    ''' </summary>
    Public Const URI As String = "http://tellelio.com/status/programs/mfgsm/version.txt"
    ''' <summary>
    ''' Address of the file that is downloaded once the user confirms.
    ''' </summary>
    Public Const URI2 As String = "http://tellelio.com/status/programs/mfgsm/ejemplo.txt"


    Private Sub btnComprobarActualizaciones_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnComprobarActualizaciones.Click
        Try
            Dim changes As String
            changes = BuscarActualizaciones(URI, frmPrincipal.NomApp, frmPrincipal.Version, frmPrincipal.Version_menor, frmPrincipal.Version_revision)
            ' Only a non-empty result from BuscarActualizaciones leads to the confirmation prompt;
            ' an empty one ends silently.
            If changes.Length > 0 Then
                If MsgBox("¿Desea descargar la actualización con los siguientes cambios?" & vbCrLf & changes, MsgBoxStyle.YesNo, "Confirmar") = MsgBoxResult.Yes Then
                    sfdGuardarDescarga.CheckPathExists = True
                    sfdGuardarDescarga.AddExtension = True
                    sfdGuardarDescarga.CheckPathExists = True
                    ' Adds this extension when the chosen name has none, because AddExtension is
                    ' on.
                    sfdGuardarDescarga.DefaultExt = ".txt"
                    sfdGuardarDescarga.Title = "Seleccione la ruta de destino"
                    ' Cancelling the dialog skips the download without any message.
                    If sfdGuardarDescarga.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        DescargarFicheroWeb(URI2, sfdGuardarDescarga.FileName, True)
                    End If


                End If

            End If
        Catch ex As Exception
            MsgBox("Error de descarga: " & ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
    End Sub
End Class
