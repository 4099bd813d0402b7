Partial Class frmPrincipal
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.groupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line()
        Me.txtDescripccionDestinatario12 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDescripccionDestinatario11 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDescripccionDestinatario10 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDescripccionDestinatario9 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDescripccionDestinatario8 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDescripccionDestinatario7 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDescripccionDestinatario6 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDescripccionDestinatario5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDescripccionDestinatario4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDescripccionDestinatario3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDescripccionDestinatario2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDescripccionDestinatario1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNumeroDestinatario12 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNumeroDestinatario11 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNumeroDestinatario10 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNumeroDestinatario9 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNumeroDestinatario8 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNumeroDestinatario7 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNumeroDestinatario6 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNumeroDestinatario5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNumeroDestinatario4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNumeroDestinatario3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNumeroDestinatario2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNumeroDestinatario1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNombreDestinatario12 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNombreDestinatario11 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNombreDestinatario10 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNombreDestinatario9 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNombreDestinatario8 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNombreDestinatario7 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNombreDestinatario6 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNombreDestinatario5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNombreDestinatario4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNombreDestinatario3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.labelX6 = New DevComponents.DotNetBar.LabelX()
        Me.txtNombreDestinatario2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNombreDestinatario1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.stcIdentificacion = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.GroupPanel7 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.nudTiempoS1 = New DevComponents.Editors.DoubleInput()
        Me.cmbTipoS1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX62 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX63 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX67 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX68 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel6 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX76 = New DevComponents.DotNetBar.LabelX()
        Me.cmbFuncionalidadEx4 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmbFuncionalidadEx3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmbFuncionalidadEx2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmbFuncionalidadEx1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.nudTiempoE4 = New DevComponents.Editors.DoubleInput()
        Me.nudTiempoE3 = New DevComponents.Editors.DoubleInput()
        Me.nudTiempoE2 = New DevComponents.Editors.DoubleInput()
        Me.nudTiempoE1 = New DevComponents.Editors.DoubleInput()
        Me.cmbTipoE4 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmbTipoE3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmbTipoE2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmbTipoE1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX48 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX46 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX45 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX54 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX53 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX58 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX57 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX56 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX55 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel8 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.txtIPServerGPRS = New DevComponents.Editors.IpAddressInput()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX50 = New DevComponents.DotNetBar.LabelX()
        Me.txtPuk = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX64 = New DevComponents.DotNetBar.LabelX()
        Me.txtAPN = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtUsuarioGPRS = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX61 = New DevComponents.DotNetBar.LabelX()
        Me.txtPasswordGPRS = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX60 = New DevComponents.DotNetBar.LabelX()
        Me.txtPIN = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX59 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.nudTiempoONGsm = New DevComponents.Editors.IntegerInput()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.nudPuertoGRPS = New DevComponents.Editors.IntegerInput()
        Me.chkAllBandsMode = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.nudTiempoOFFGsm = New DevComponents.Editors.IntegerInput()
        Me.chkEGSM_PCS_Mode = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.nudMaxMensajesDia = New DevComponents.Editors.IntegerInput()
        Me.chkGSM850_PCS_Mode = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkEGSM_Mode = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkEGSM_DCS_Mode = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDCS_Mode = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkGSM850_Mode = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkPCS_Mode = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX85 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX86 = New DevComponents.DotNetBar.LabelX()
        Me.nudVariacionDistanciaAlarma = New DevComponents.Editors.IntegerInput()
        Me.cmbMesAtrasoHora = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmbUnidadesGPS = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX82 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX52 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX80 = New DevComponents.DotNetBar.LabelX()
        Me.nudRadioBorneo = New DevComponents.Editors.IntegerInput()
        Me.cmbZonaHoraria = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmbMesAdelantoHora = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX78 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX83 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX40 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX77 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.chkGPS = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.nudTiempoReenvioAlarmaRoturacadena = New DevComponents.Editors.IntegerInput()
        Me.nudMinutoCambioHora = New DevComponents.Editors.IntegerInput()
        Me.nudHoraCambioHora = New DevComponents.Editors.IntegerInput()
        Me.LabelX51 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX81 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX79 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.nudNumeroEstacion = New DevComponents.Editors.IntegerInput()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX91 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX90 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX47 = New DevComponents.DotNetBar.LabelX()
        Me.txtVfirmware = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtClaveAcceso = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNotas = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtVhardware = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtClaveAccesoCentroControl = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtIdentificadorBaliza = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX49 = New DevComponents.DotNetBar.LabelX()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.stcMensajes = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.pnlEmail = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.btnEnviarConfigXemail = New DevComponents.DotNetBar.ButtonX()
        Me.nudPuertoSMTP = New DevComponents.Editors.IntegerInput()
        Me.LabelX71 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX72 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX74 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX75 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX70 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX73 = New DevComponents.DotNetBar.LabelX()
        Me.txtEmailFrom = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDestinatarioEmail = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtFrom = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtSubject = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtServidorSMTP = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.grpMensajes = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.chkNocheDiaCC2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkNocheDiaCC1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tkeDestinatarioAlarmaNocheDia = New DevComponents.DotNetBar.Controls.TokenEditor()
        Me.chkDiaNocheCC2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDiaNocheCC1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tkeDestinatarioAlarmaDiaNoche = New DevComponents.DotNetBar.Controls.TokenEditor()
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX()
        Me.txtMensajepasoNocheDia = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMensajepasoDiaNoche = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.grpAlarmas = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.chkExterna4CC2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkExterna4CC1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tkeDestinatarioExterna4 = New DevComponents.DotNetBar.Controls.TokenEditor()
        Me.chkExterna3CC2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkExterna3CC1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tkeDestinatarioExterna3 = New DevComponents.DotNetBar.Controls.TokenEditor()
        Me.chkExterna2CC2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkExterna2CC1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tkeDestinatarioExterna2 = New DevComponents.DotNetBar.Controls.TokenEditor()
        Me.chkExterna1CC2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkExterna1CC1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tkeDestinatarioExterna1 = New DevComponents.DotNetBar.Controls.TokenEditor()
        Me.chkDestelloErroneoCC2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDestelloErroneoCC1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tkeDestinatarioDestelloErroneo = New DevComponents.DotNetBar.Controls.TokenEditor()
        Me.chkFalloDestelladorCC2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkFalloDestelladorCC1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tkeDestinatarioFalloDestellador = New DevComponents.DotNetBar.Controls.TokenEditor()
        Me.chkIntensidadCoronaCC2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkIntensidadCoronaCC1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tkeDestinatarioIntensidadCorona = New DevComponents.DotNetBar.Controls.TokenEditor()
        Me.chkLuzApagadaCC2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkLuzApagadaCC1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tkeDestinatarioLuzApagada = New DevComponents.DotNetBar.Controls.TokenEditor()
        Me.chkBateriaBajaCC2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkBateriaBajaCC1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tkeDestinatarioBateriaBaja = New DevComponents.DotNetBar.Controls.TokenEditor()
        Me.chkRoturaCadenaCC2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkRoturaCadenaCC1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tkeDestinatariosRoturaCadena = New DevComponents.DotNetBar.Controls.TokenEditor()
        Me.txtMensajeExterna4INActivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMensajeExterna3INActivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMensajeExterna2INActivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMensajeExterna1INActivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMensajeDestelloErroneoINActivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMensajeFalloDestelladorINActivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMensajeIntensidadCoronaINActivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMensajeLuzApagadaINActivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.txtMensajeBateriabajaINActivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMensajeRoturaCadenaINActivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMensajeExterna4Activo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMensajeExterna3Activo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMensajeExterna2Activo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMensajeExterna1Activo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMensajeDestelloErroneoActivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMensajeFalloDestelladorActivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMensajeIntensidadCoronaActivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMensajeLuzApagadaActivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.txtMensajeBateriabajaActivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMensajeRoturaCadenaActivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.LnkRefrescarPuertos = New System.Windows.Forms.LinkLabel()
        Me.lnkComprobarUltimaVersionPrograma = New System.Windows.Forms.LinkLabel()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.lblResultadosLog = New DevComponents.DotNetBar.LabelX()
        Me.btnResetLogLocal = New DevComponents.DotNetBar.ButtonX()
        Me.btnLeerLogModoLocal = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.lblEstadoConexion = New DevComponents.DotNetBar.LabelX()
        Me.txtDireccionPasarelaGRPS = New DevComponents.Editors.IpAddressInput()
        Me.btnResetLogRemoto = New DevComponents.DotNetBar.ButtonX()
        Me.btnUploadConfigMF12 = New DevComponents.DotNetBar.ButtonX()
        Me.btnLeerLogRemoto = New DevComponents.DotNetBar.ButtonX()
        Me.btnDownloadConfigMF12 = New DevComponents.DotNetBar.ButtonX()
        Me.btnEscribirParametrosXgprs = New DevComponents.DotNetBar.ButtonX()
        Me.pboxEstadoConexionGPRS = New System.Windows.Forms.PictureBox()
        Me.btnConectarPasarelaGPRS = New DevComponents.DotNetBar.ButtonX()
        Me.btnStartServerGPRS = New DevComponents.DotNetBar.ButtonX()
        Me.btnLeerParametrosXgprs = New DevComponents.DotNetBar.ButtonX()
        Me.nudTimeoutConexionGPRS = New DevComponents.Editors.IntegerInput()
        Me.lblIPpublica = New DevComponents.DotNetBar.LabelX()
        Me.lblTimeoutComunicaciones = New DevComponents.DotNetBar.LabelX()
        Me.LabelX88 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX87 = New DevComponents.DotNetBar.LabelX()
        Me.nudServerPort = New DevComponents.Editors.IntegerInput()
        Me.LabelX84 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX89 = New DevComponents.DotNetBar.LabelX()
        Me.nudElementosXlectura = New DevComponents.Editors.IntegerInput()
        Me.cmbIdioma = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmbListaPuertos = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX66 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX65 = New DevComponents.DotNetBar.LabelX()
        Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem()
        Me.Resaltador = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.SuperValidator1 = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.CustomValidator = New DevComponents.DotNetBar.Validator.CustomValidator()
        Me.RegularExpressionValidator3 = New DevComponents.DotNetBar.Validator.RegularExpressionValidator()
        Me.RegularExpressionValidator1 = New DevComponents.DotNetBar.Validator.RegularExpressionValidator()
        Me.RequiredFieldValidator2 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Inserte un PIN de 4 dígitos")
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.btnLeerSerialJSON = New DevComponents.DotNetBar.ButtonX()
        Me.btnEscribirJSON = New DevComponents.DotNetBar.ButtonX()
        Me.comActivo = New System.IO.Ports.SerialPort(Me.components)
        Me.pbarEstado = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.btnCancelar = New DevComponents.DotNetBar.ButtonX()
        Me.btnPrueba = New DevComponents.DotNetBar.ButtonX()
        Me.btnLeerFichero = New DevComponents.DotNetBar.ButtonX()
        Me.btnEscribirFichero = New DevComponents.DotNetBar.ButtonX()
        Me.ofdAbrirFichero = New System.Windows.Forms.OpenFileDialog()
        Me.sfdGuardarFichero = New System.Windows.Forms.SaveFileDialog()
        Me.tmrConexionGPRS = New System.Windows.Forms.Timer(Me.components)
        Me.groupPanel2.SuspendLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.stcIdentificacion.SuspendLayout()
        Me.GroupPanel7.SuspendLayout()
        CType(Me.nudTiempoS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel6.SuspendLayout()
        CType(Me.nudTiempoE4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTiempoE3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTiempoE2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTiempoE1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel8.SuspendLayout()
        CType(Me.txtIPServerGPRS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTiempoONGsm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPuertoGRPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTiempoOFFGsm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxMensajesDia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel5.SuspendLayout()
        CType(Me.nudVariacionDistanciaAlarma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRadioBorneo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTiempoReenvioAlarmaRoturacadena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMinutoCambioHora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHoraCambioHora, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel4.SuspendLayout()
        CType(Me.nudNumeroEstacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.stcMensajes.SuspendLayout()
        Me.pnlEmail.SuspendLayout()
        CType(Me.nudPuertoSMTP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMensajes.SuspendLayout()
        Me.grpAlarmas.SuspendLayout()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        CType(Me.txtDireccionPasarelaGRPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxEstadoConexionGPRS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimeoutConexionGPRS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudServerPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudElementosXlectura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'groupPanel2
        '
        Me.groupPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupPanel2.BackColor = System.Drawing.Color.Transparent
        Me.groupPanel2.CanvasColor = System.Drawing.SystemColors.ControlDark
        Me.groupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.groupPanel2.Controls.Add(Me.Line1)
        Me.groupPanel2.Controls.Add(Me.txtDescripccionDestinatario12)
        Me.groupPanel2.Controls.Add(Me.txtDescripccionDestinatario11)
        Me.groupPanel2.Controls.Add(Me.txtDescripccionDestinatario10)
        Me.groupPanel2.Controls.Add(Me.txtDescripccionDestinatario9)
        Me.groupPanel2.Controls.Add(Me.txtDescripccionDestinatario8)
        Me.groupPanel2.Controls.Add(Me.txtDescripccionDestinatario7)
        Me.groupPanel2.Controls.Add(Me.txtDescripccionDestinatario6)
        Me.groupPanel2.Controls.Add(Me.txtDescripccionDestinatario5)
        Me.groupPanel2.Controls.Add(Me.txtDescripccionDestinatario4)
        Me.groupPanel2.Controls.Add(Me.txtDescripccionDestinatario3)
        Me.groupPanel2.Controls.Add(Me.txtDescripccionDestinatario2)
        Me.groupPanel2.Controls.Add(Me.txtDescripccionDestinatario1)
        Me.groupPanel2.Controls.Add(Me.txtNumeroDestinatario12)
        Me.groupPanel2.Controls.Add(Me.txtNumeroDestinatario11)
        Me.groupPanel2.Controls.Add(Me.txtNumeroDestinatario10)
        Me.groupPanel2.Controls.Add(Me.txtNumeroDestinatario9)
        Me.groupPanel2.Controls.Add(Me.txtNumeroDestinatario8)
        Me.groupPanel2.Controls.Add(Me.txtNumeroDestinatario7)
        Me.groupPanel2.Controls.Add(Me.txtNumeroDestinatario6)
        Me.groupPanel2.Controls.Add(Me.txtNumeroDestinatario5)
        Me.groupPanel2.Controls.Add(Me.txtNumeroDestinatario4)
        Me.groupPanel2.Controls.Add(Me.txtNumeroDestinatario3)
        Me.groupPanel2.Controls.Add(Me.txtNumeroDestinatario2)
        Me.groupPanel2.Controls.Add(Me.txtNumeroDestinatario1)
        Me.groupPanel2.Controls.Add(Me.txtNombreDestinatario12)
        Me.groupPanel2.Controls.Add(Me.txtNombreDestinatario11)
        Me.groupPanel2.Controls.Add(Me.txtNombreDestinatario10)
        Me.groupPanel2.Controls.Add(Me.txtNombreDestinatario9)
        Me.groupPanel2.Controls.Add(Me.txtNombreDestinatario8)
        Me.groupPanel2.Controls.Add(Me.txtNombreDestinatario7)
        Me.groupPanel2.Controls.Add(Me.txtNombreDestinatario6)
        Me.groupPanel2.Controls.Add(Me.txtNombreDestinatario5)
        Me.groupPanel2.Controls.Add(Me.txtNombreDestinatario4)
        Me.groupPanel2.Controls.Add(Me.txtNombreDestinatario3)
        Me.groupPanel2.Controls.Add(Me.LabelX12)
        Me.groupPanel2.Controls.Add(Me.LabelX11)
        Me.groupPanel2.Controls.Add(Me.LabelX10)
        Me.groupPanel2.Controls.Add(Me.LabelX9)
        Me.groupPanel2.Controls.Add(Me.LabelX8)
        Me.groupPanel2.Controls.Add(Me.LabelX7)
        Me.groupPanel2.Controls.Add(Me.LabelX5)
        Me.groupPanel2.Controls.Add(Me.LabelX4)
        Me.groupPanel2.Controls.Add(Me.LabelX3)
        Me.groupPanel2.Controls.Add(Me.LabelX2)
        Me.groupPanel2.Controls.Add(Me.LabelX1)
        Me.groupPanel2.Controls.Add(Me.LabelX15)
        Me.groupPanel2.Controls.Add(Me.LabelX14)
        Me.groupPanel2.Controls.Add(Me.LabelX13)
        Me.groupPanel2.Controls.Add(Me.labelX6)
        Me.groupPanel2.Controls.Add(Me.txtNombreDestinatario2)
        Me.groupPanel2.Controls.Add(Me.txtNombreDestinatario1)
        Me.groupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.groupPanel2.Location = New System.Drawing.Point(308, 261)
        Me.groupPanel2.Name = "groupPanel2"
        Me.groupPanel2.Size = New System.Drawing.Size(647, 337)
        Me.groupPanel2.Style.BackColorGradientAngle = 90
        Me.groupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.groupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.groupPanel2.Style.BorderBottomWidth = 1
        Me.groupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.groupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.groupPanel2.Style.BorderLeftWidth = 1
        Me.groupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.groupPanel2.Style.BorderRightWidth = 1
        Me.groupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.groupPanel2.Style.BorderTopWidth = 1
        Me.groupPanel2.Style.CornerDiameter = 4
        Me.groupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.groupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.groupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.groupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.groupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.groupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.groupPanel2.TabIndex = 10
        Me.groupPanel2.Text = "  DESTINATARIOS  "
        '
        'Line1
        '
        Me.Line1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Line1.Location = New System.Drawing.Point(14, 245)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(613, 8)
        Me.Line1.TabIndex = 73
        Me.Line1.Text = "Line1"
        Me.Line1.Thickness = 2
        '
        'txtDescripccionDestinatario12
        '
        Me.txtDescripccionDestinatario12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescripccionDestinatario12.Border.Class = "TextBoxBorder"
        Me.txtDescripccionDestinatario12.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtDescripccionDestinatario12, True)
        Me.txtDescripccionDestinatario12.Location = New System.Drawing.Point(338, 282)
        Me.txtDescripccionDestinatario12.Name = "txtDescripccionDestinatario12"
        Me.txtDescripccionDestinatario12.Size = New System.Drawing.Size(289, 20)
        Me.txtDescripccionDestinatario12.TabIndex = 72
        '
        'txtDescripccionDestinatario11
        '
        Me.txtDescripccionDestinatario11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescripccionDestinatario11.Border.Class = "TextBoxBorder"
        Me.txtDescripccionDestinatario11.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtDescripccionDestinatario11, True)
        Me.txtDescripccionDestinatario11.Location = New System.Drawing.Point(338, 261)
        Me.txtDescripccionDestinatario11.Name = "txtDescripccionDestinatario11"
        Me.txtDescripccionDestinatario11.Size = New System.Drawing.Size(289, 20)
        Me.txtDescripccionDestinatario11.TabIndex = 69
        '
        'txtDescripccionDestinatario10
        '
        Me.txtDescripccionDestinatario10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescripccionDestinatario10.Border.Class = "TextBoxBorder"
        Me.txtDescripccionDestinatario10.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtDescripccionDestinatario10, True)
        Me.txtDescripccionDestinatario10.Location = New System.Drawing.Point(338, 217)
        Me.txtDescripccionDestinatario10.Name = "txtDescripccionDestinatario10"
        Me.txtDescripccionDestinatario10.Size = New System.Drawing.Size(289, 20)
        Me.txtDescripccionDestinatario10.TabIndex = 66
        '
        'txtDescripccionDestinatario9
        '
        Me.txtDescripccionDestinatario9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescripccionDestinatario9.Border.Class = "TextBoxBorder"
        Me.txtDescripccionDestinatario9.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtDescripccionDestinatario9, True)
        Me.txtDescripccionDestinatario9.Location = New System.Drawing.Point(338, 196)
        Me.txtDescripccionDestinatario9.Name = "txtDescripccionDestinatario9"
        Me.txtDescripccionDestinatario9.Size = New System.Drawing.Size(289, 20)
        Me.txtDescripccionDestinatario9.TabIndex = 63
        '
        'txtDescripccionDestinatario8
        '
        Me.txtDescripccionDestinatario8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescripccionDestinatario8.Border.Class = "TextBoxBorder"
        Me.txtDescripccionDestinatario8.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtDescripccionDestinatario8, True)
        Me.txtDescripccionDestinatario8.Location = New System.Drawing.Point(338, 175)
        Me.txtDescripccionDestinatario8.Name = "txtDescripccionDestinatario8"
        Me.txtDescripccionDestinatario8.Size = New System.Drawing.Size(289, 20)
        Me.txtDescripccionDestinatario8.TabIndex = 60
        '
        'txtDescripccionDestinatario7
        '
        Me.txtDescripccionDestinatario7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescripccionDestinatario7.Border.Class = "TextBoxBorder"
        Me.txtDescripccionDestinatario7.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtDescripccionDestinatario7, True)
        Me.txtDescripccionDestinatario7.Location = New System.Drawing.Point(338, 154)
        Me.txtDescripccionDestinatario7.Name = "txtDescripccionDestinatario7"
        Me.txtDescripccionDestinatario7.Size = New System.Drawing.Size(289, 20)
        Me.txtDescripccionDestinatario7.TabIndex = 57
        '
        'txtDescripccionDestinatario6
        '
        Me.txtDescripccionDestinatario6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescripccionDestinatario6.Border.Class = "TextBoxBorder"
        Me.txtDescripccionDestinatario6.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtDescripccionDestinatario6, True)
        Me.txtDescripccionDestinatario6.Location = New System.Drawing.Point(338, 133)
        Me.txtDescripccionDestinatario6.Name = "txtDescripccionDestinatario6"
        Me.txtDescripccionDestinatario6.Size = New System.Drawing.Size(289, 20)
        Me.txtDescripccionDestinatario6.TabIndex = 54
        '
        'txtDescripccionDestinatario5
        '
        Me.txtDescripccionDestinatario5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescripccionDestinatario5.Border.Class = "TextBoxBorder"
        Me.txtDescripccionDestinatario5.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtDescripccionDestinatario5, True)
        Me.txtDescripccionDestinatario5.Location = New System.Drawing.Point(338, 112)
        Me.txtDescripccionDestinatario5.Name = "txtDescripccionDestinatario5"
        Me.txtDescripccionDestinatario5.Size = New System.Drawing.Size(289, 20)
        Me.txtDescripccionDestinatario5.TabIndex = 51
        '
        'txtDescripccionDestinatario4
        '
        Me.txtDescripccionDestinatario4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescripccionDestinatario4.Border.Class = "TextBoxBorder"
        Me.txtDescripccionDestinatario4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtDescripccionDestinatario4, True)
        Me.txtDescripccionDestinatario4.Location = New System.Drawing.Point(338, 91)
        Me.txtDescripccionDestinatario4.Name = "txtDescripccionDestinatario4"
        Me.txtDescripccionDestinatario4.Size = New System.Drawing.Size(289, 20)
        Me.txtDescripccionDestinatario4.TabIndex = 48
        '
        'txtDescripccionDestinatario3
        '
        Me.txtDescripccionDestinatario3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescripccionDestinatario3.Border.Class = "TextBoxBorder"
        Me.txtDescripccionDestinatario3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtDescripccionDestinatario3, True)
        Me.txtDescripccionDestinatario3.Location = New System.Drawing.Point(338, 70)
        Me.txtDescripccionDestinatario3.Name = "txtDescripccionDestinatario3"
        Me.txtDescripccionDestinatario3.Size = New System.Drawing.Size(289, 20)
        Me.txtDescripccionDestinatario3.TabIndex = 45
        '
        'txtDescripccionDestinatario2
        '
        Me.txtDescripccionDestinatario2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescripccionDestinatario2.Border.Class = "TextBoxBorder"
        Me.txtDescripccionDestinatario2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtDescripccionDestinatario2, True)
        Me.txtDescripccionDestinatario2.Location = New System.Drawing.Point(338, 49)
        Me.txtDescripccionDestinatario2.Name = "txtDescripccionDestinatario2"
        Me.txtDescripccionDestinatario2.Size = New System.Drawing.Size(289, 20)
        Me.txtDescripccionDestinatario2.TabIndex = 42
        '
        'txtDescripccionDestinatario1
        '
        Me.txtDescripccionDestinatario1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescripccionDestinatario1.Border.Class = "TextBoxBorder"
        Me.txtDescripccionDestinatario1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtDescripccionDestinatario1, True)
        Me.txtDescripccionDestinatario1.Location = New System.Drawing.Point(338, 28)
        Me.txtDescripccionDestinatario1.Name = "txtDescripccionDestinatario1"
        Me.txtDescripccionDestinatario1.Size = New System.Drawing.Size(289, 20)
        Me.txtDescripccionDestinatario1.TabIndex = 39
        '
        'txtNumeroDestinatario12
        '
        Me.txtNumeroDestinatario12.Border.Class = "TextBoxBorder"
        Me.txtNumeroDestinatario12.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNumeroDestinatario12, True)
        Me.txtNumeroDestinatario12.Location = New System.Drawing.Point(222, 282)
        Me.txtNumeroDestinatario12.Name = "txtNumeroDestinatario12"
        Me.txtNumeroDestinatario12.Size = New System.Drawing.Size(117, 20)
        Me.txtNumeroDestinatario12.TabIndex = 71
        '
        'txtNumeroDestinatario11
        '
        Me.txtNumeroDestinatario11.Border.Class = "TextBoxBorder"
        Me.txtNumeroDestinatario11.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNumeroDestinatario11, True)
        Me.txtNumeroDestinatario11.Location = New System.Drawing.Point(222, 261)
        Me.txtNumeroDestinatario11.Name = "txtNumeroDestinatario11"
        Me.txtNumeroDestinatario11.Size = New System.Drawing.Size(117, 20)
        Me.txtNumeroDestinatario11.TabIndex = 68
        '
        'txtNumeroDestinatario10
        '
        Me.txtNumeroDestinatario10.Border.Class = "TextBoxBorder"
        Me.txtNumeroDestinatario10.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNumeroDestinatario10, True)
        Me.txtNumeroDestinatario10.Location = New System.Drawing.Point(222, 217)
        Me.txtNumeroDestinatario10.Name = "txtNumeroDestinatario10"
        Me.txtNumeroDestinatario10.Size = New System.Drawing.Size(117, 20)
        Me.txtNumeroDestinatario10.TabIndex = 65
        '
        'txtNumeroDestinatario9
        '
        Me.txtNumeroDestinatario9.Border.Class = "TextBoxBorder"
        Me.txtNumeroDestinatario9.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNumeroDestinatario9, True)
        Me.txtNumeroDestinatario9.Location = New System.Drawing.Point(222, 196)
        Me.txtNumeroDestinatario9.Name = "txtNumeroDestinatario9"
        Me.txtNumeroDestinatario9.Size = New System.Drawing.Size(117, 20)
        Me.txtNumeroDestinatario9.TabIndex = 62
        '
        'txtNumeroDestinatario8
        '
        Me.txtNumeroDestinatario8.Border.Class = "TextBoxBorder"
        Me.txtNumeroDestinatario8.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNumeroDestinatario8, True)
        Me.txtNumeroDestinatario8.Location = New System.Drawing.Point(222, 175)
        Me.txtNumeroDestinatario8.Name = "txtNumeroDestinatario8"
        Me.txtNumeroDestinatario8.Size = New System.Drawing.Size(117, 20)
        Me.txtNumeroDestinatario8.TabIndex = 59
        '
        'txtNumeroDestinatario7
        '
        Me.txtNumeroDestinatario7.Border.Class = "TextBoxBorder"
        Me.txtNumeroDestinatario7.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNumeroDestinatario7, True)
        Me.txtNumeroDestinatario7.Location = New System.Drawing.Point(222, 154)
        Me.txtNumeroDestinatario7.Name = "txtNumeroDestinatario7"
        Me.txtNumeroDestinatario7.Size = New System.Drawing.Size(117, 20)
        Me.txtNumeroDestinatario7.TabIndex = 56
        '
        'txtNumeroDestinatario6
        '
        Me.txtNumeroDestinatario6.Border.Class = "TextBoxBorder"
        Me.txtNumeroDestinatario6.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNumeroDestinatario6, True)
        Me.txtNumeroDestinatario6.Location = New System.Drawing.Point(222, 133)
        Me.txtNumeroDestinatario6.Name = "txtNumeroDestinatario6"
        Me.txtNumeroDestinatario6.Size = New System.Drawing.Size(117, 20)
        Me.txtNumeroDestinatario6.TabIndex = 53
        '
        'txtNumeroDestinatario5
        '
        Me.txtNumeroDestinatario5.Border.Class = "TextBoxBorder"
        Me.txtNumeroDestinatario5.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNumeroDestinatario5, True)
        Me.txtNumeroDestinatario5.Location = New System.Drawing.Point(222, 112)
        Me.txtNumeroDestinatario5.Name = "txtNumeroDestinatario5"
        Me.txtNumeroDestinatario5.Size = New System.Drawing.Size(117, 20)
        Me.txtNumeroDestinatario5.TabIndex = 50
        '
        'txtNumeroDestinatario4
        '
        Me.txtNumeroDestinatario4.Border.Class = "TextBoxBorder"
        Me.txtNumeroDestinatario4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNumeroDestinatario4, True)
        Me.txtNumeroDestinatario4.Location = New System.Drawing.Point(222, 91)
        Me.txtNumeroDestinatario4.Name = "txtNumeroDestinatario4"
        Me.txtNumeroDestinatario4.Size = New System.Drawing.Size(117, 20)
        Me.txtNumeroDestinatario4.TabIndex = 47
        '
        'txtNumeroDestinatario3
        '
        Me.txtNumeroDestinatario3.Border.Class = "TextBoxBorder"
        Me.txtNumeroDestinatario3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNumeroDestinatario3, True)
        Me.txtNumeroDestinatario3.Location = New System.Drawing.Point(222, 70)
        Me.txtNumeroDestinatario3.Name = "txtNumeroDestinatario3"
        Me.txtNumeroDestinatario3.Size = New System.Drawing.Size(117, 20)
        Me.txtNumeroDestinatario3.TabIndex = 44
        '
        'txtNumeroDestinatario2
        '
        Me.txtNumeroDestinatario2.Border.Class = "TextBoxBorder"
        Me.txtNumeroDestinatario2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNumeroDestinatario2, True)
        Me.txtNumeroDestinatario2.Location = New System.Drawing.Point(222, 49)
        Me.txtNumeroDestinatario2.Name = "txtNumeroDestinatario2"
        Me.txtNumeroDestinatario2.Size = New System.Drawing.Size(117, 20)
        Me.txtNumeroDestinatario2.TabIndex = 41
        '
        'txtNumeroDestinatario1
        '
        Me.txtNumeroDestinatario1.Border.Class = "TextBoxBorder"
        Me.txtNumeroDestinatario1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNumeroDestinatario1, True)
        Me.txtNumeroDestinatario1.Location = New System.Drawing.Point(222, 28)
        Me.txtNumeroDestinatario1.Name = "txtNumeroDestinatario1"
        Me.txtNumeroDestinatario1.Size = New System.Drawing.Size(117, 20)
        Me.txtNumeroDestinatario1.TabIndex = 38
        '
        'txtNombreDestinatario12
        '
        Me.txtNombreDestinatario12.Border.Class = "TextBoxBorder"
        Me.txtNombreDestinatario12.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNombreDestinatario12, True)
        Me.txtNombreDestinatario12.Location = New System.Drawing.Point(107, 282)
        Me.txtNombreDestinatario12.Name = "txtNombreDestinatario12"
        Me.txtNombreDestinatario12.Size = New System.Drawing.Size(117, 20)
        Me.txtNombreDestinatario12.TabIndex = 70
        '
        'txtNombreDestinatario11
        '
        Me.txtNombreDestinatario11.Border.Class = "TextBoxBorder"
        Me.txtNombreDestinatario11.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNombreDestinatario11, True)
        Me.txtNombreDestinatario11.Location = New System.Drawing.Point(107, 261)
        Me.txtNombreDestinatario11.Name = "txtNombreDestinatario11"
        Me.txtNombreDestinatario11.Size = New System.Drawing.Size(117, 20)
        Me.txtNombreDestinatario11.TabIndex = 67
        '
        'txtNombreDestinatario10
        '
        Me.txtNombreDestinatario10.Border.Class = "TextBoxBorder"
        Me.txtNombreDestinatario10.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNombreDestinatario10, True)
        Me.txtNombreDestinatario10.Location = New System.Drawing.Point(107, 217)
        Me.txtNombreDestinatario10.Name = "txtNombreDestinatario10"
        Me.txtNombreDestinatario10.Size = New System.Drawing.Size(117, 20)
        Me.txtNombreDestinatario10.TabIndex = 64
        '
        'txtNombreDestinatario9
        '
        Me.txtNombreDestinatario9.Border.Class = "TextBoxBorder"
        Me.txtNombreDestinatario9.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNombreDestinatario9, True)
        Me.txtNombreDestinatario9.Location = New System.Drawing.Point(107, 196)
        Me.txtNombreDestinatario9.Name = "txtNombreDestinatario9"
        Me.txtNombreDestinatario9.Size = New System.Drawing.Size(117, 20)
        Me.txtNombreDestinatario9.TabIndex = 61
        '
        'txtNombreDestinatario8
        '
        Me.txtNombreDestinatario8.Border.Class = "TextBoxBorder"
        Me.txtNombreDestinatario8.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNombreDestinatario8, True)
        Me.txtNombreDestinatario8.Location = New System.Drawing.Point(107, 175)
        Me.txtNombreDestinatario8.Name = "txtNombreDestinatario8"
        Me.txtNombreDestinatario8.Size = New System.Drawing.Size(117, 20)
        Me.txtNombreDestinatario8.TabIndex = 58
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
