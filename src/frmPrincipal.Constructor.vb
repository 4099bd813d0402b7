Partial Public Class frmPrincipal
    Inherits DevComponents.DotNetBar.OfficeForm

    'Requerido por el Diseñador de Windows Forms

    Private ListaParametros As New List(Of String)
    Public mvarProcesoCancelado As Boolean = False
    Public mvarIdioma As String = ""

    Private Smtp_Server As New System.Net.Mail.SmtpClient
    Private e_mail As New System.Net.Mail.MailMessage()

    Public mvarkeygprs As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skipped when called from the finalizer or when the designer created no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is still disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
