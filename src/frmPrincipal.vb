' Partial declaration of the main window, a DotNetBar OfficeForm marked as designer-generated,
' holding controls for GPRS server settings, parameter read/write, configuration upload/download,
' local and remote logs, language and port refresh. Alongside the controls it keeps public version
' constants and a shared GPRS timeout value that the rest of the form's partial class can read.
Imports System.IO.Ports
Imports DevComponents.Editors
Imports DevComponents.DotNetBar.SuperGrid
Imports System.Net.Mail
Imports System.Data.OleDb
Imports DevComponents.Schedule.Model

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPrincipal
    Inherits DevComponents.DotNetBar.OfficeForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls are declared WithEvents so that Handles clauses elsewhere in this partial class can
    ''' bind to their events; reassigning one of these fields moves those handlers to the new
    ''' instance.
    ''' </summary>
    Friend WithEvents nudHoraCambioHora As DevComponents.Editors.IntegerInput
    Friend WithEvents nudMinutoCambioHora As DevComponents.Editors.IntegerInput
    Friend WithEvents cmbZonaHoraria As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents btnStartServerGPRS As DevComponents.DotNetBar.ButtonX
    Friend WithEvents nudServerPort As DevComponents.Editors.IntegerInput
    Friend WithEvents nudTimeoutConexionGPRS As DevComponents.Editors.IntegerInput
    Friend WithEvents pboxEstadoConexionGPRS As System.Windows.Forms.PictureBox
    Friend WithEvents btnEscribirParametrosXgprs As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnLeerParametrosXgprs As DevComponents.DotNetBar.ButtonX
    Friend WithEvents tmrConexionGPRS As System.Windows.Forms.Timer
    Friend WithEvents btnUploadConfigMF12 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnDownloadConfigMF12 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents nudVariacionDistanciaAlarma As DevComponents.Editors.IntegerInput
    Friend WithEvents btnLeerLogModoLocal As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnLeerLogRemoto As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnResetLogRemoto As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnResetLogLocal As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnConectarPasarelaGPRS As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtDireccionPasarelaGRPS As DevComponents.Editors.IpAddressInput
    Friend WithEvents lnkComprobarUltimaVersionPrograma As System.Windows.Forms.LinkLabel
    Friend WithEvents LnkRefrescarPuertos As System.Windows.Forms.LinkLabel
    Friend WithEvents cmbIdioma As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX44 As DevComponents.DotNetBar.LabelX

#Region "Declaraciones"
    ''' <summary>
    ''' Const members are implicitly Shared, so other code can read this as
    ''' frmPrincipal.ULTIMO_PARAMETRO without a form instance.
    ''' </summary>
    Public Const ULTIMO_PARAMETRO As Integer = 119
    ''' <summary>
    ''' Major, minor and revision are kept as separate integers, so together these three read 3.4.0.
    ''' </summary>
    Public Const Version As Integer = 3
    Public Const Version_menor As Integer = 4
    Public Const Version_revision As Integer = 0
    ''' <summary>
    ''' The parentheses only group the literal, so the value is the plain string.
    ''' </summary>
    Public Const NomApp = ("WELDETOR05")
#End Region

#Region "Variables comunicaciones GPRS"
#End Region

#Region "Email"

#End Region

#Region "Variables para conexiones GPRS"
    ''' <summary>
    ''' As an unassigned TimeSpan field this starts at TimeSpan.Zero.
    ''' </summary>
    Public mvartmsTimeoutGPRS As TimeSpan 'Medida de prevención de agotamiento del tiempo de conexion.
#End Region

End Class
