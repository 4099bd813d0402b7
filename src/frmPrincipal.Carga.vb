' Runs the main form's startup: it tints the window, builds the title from the name and version
' values, and fills the language combo box from the language files, ending the program if none are
' found. It also makes the form paint double-buffered by adding an extended window style when the
' window is created. The WithEvents control fields and the two GPRS fields let handlers elsewhere
' in the partial class attach through Handles clauses.
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Threading
Imports DevComponents.DotNetBar

Partial Public Class frmPrincipal
    Inherits DevComponents.DotNetBar.OfficeForm

    Private WithEvents LabelX80 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX81 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX79 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX83 As DevComponents.DotNetBar.LabelX
    Private WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Private WithEvents LabelX84 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX89 As DevComponents.DotNetBar.LabelX
    Private WithEvents lblTimeoutComunicaciones As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX88 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX87 As DevComponents.DotNetBar.LabelX
    Private WithEvents lblIPpublica As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX85 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX86 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX91 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX90 As DevComponents.DotNetBar.LabelX
    Private WithEvents txtVfirmware As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents txtVhardware As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents txtClaveAccesoCentroControl As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Private WithEvents lblResultadosLog As DevComponents.DotNetBar.LabelX
    Private WithEvents lblEstadoConexion As DevComponents.DotNetBar.LabelX


    Private Sub frmPrincipal_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Propiedades generales de la ventana
        Me.BackColor = Color.FromArgb(194, 217, 247)

        ' The integer parts join into the title "WELDETOR05 3.4.0 4G".
        Me.Text = NomApp & " " & Version & "." & Version_menor & "." & Version_revision & " 4G"
        ' With no saved language setting, the default is "spanish", which only gets selected if
        ' one of the listed file names equals that text.
        mvarIdioma = My.Settings.Idioma
        If mvarIdioma = "" Then mvarIdioma = "spanish"
        Dim vf() As String = ExtraerNombresArchivos(My.Application.Info.DirectoryPath & "\lang\", "*.lng", False)
        cmbIdioma.Items.Clear()
        ' If ExtraerNombresArchivos returns Nothing, the user is shown an error and the
        ' application stops, so no later code ever sees an empty language list from this path.
        If vf Is Nothing = False Then
            For i As Integer = 0 To vf.Length - 1
                cmbIdioma.Items.Add(vf(i))
            Next
            ' The saved language is matched against the items just added, so this must come after
            ' the loop.
            cmbIdioma.SelectedItem = mvarIdioma

        Else
            ' End terminates the whole process immediately, skipping any remaining Load code and
            ' form closing events.
            MsgBox("No se encuentra la carpeta con los ficheros de idiomas. Reinstale la aplicación", MsgBoxStyle.Critical, "Falta carpeta de recursos")
            End
        End If


    End Sub

    Protected Overloads Overrides ReadOnly Property CreateParams() As CreateParams

        Get

            ' ---------------------------
            '    WS_EX_COMPOSITED (&H2000000): Paints all descendants of a window in bottom-to-top painting
            'order using double-buffering. This bit cannot be used if the window has a class style of either 
            'CS_OWNDC or CS_CLASSDC. Windows 2000:  This style is not supported.
            '-------------------------------

            Const WS_EX_COMPOSITED As Integer = &H2000000

            Dim cp As CreateParams = MyBase.CreateParams

            ' Or-ing in the flag keeps every extended style the base form already requested.
            cp.ExStyle = cp.ExStyle Or WS_EX_COMPOSITED

            Return cp

        End Get

    End Property


#Region "Servidor GPRS"

    ''' <summary>
    ''' WithEvents fields re-bind their Handles methods whenever a new instance is assigned.
    ''' </summary>
    Public WithEvents ServidorGPRS As classServidor

    Public WithEvents ClienteGPRS As clsCliente

#End Region

End Class
