Partial Class frmPrincipal
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrincipal))
        Me.SuperTabControlPanel3.Controls.Add(Me.LnkRefrescarPuertos)
        Me.SuperTabControlPanel3.Controls.Add(Me.lnkComprobarUltimaVersionPrograma)
        Me.SuperTabControlPanel3.Controls.Add(Me.GroupPanel3)
        Me.SuperTabControlPanel3.Controls.Add(Me.GroupPanel1)
        Me.SuperTabControlPanel3.Controls.Add(Me.nudElementosXlectura)
        Me.SuperTabControlPanel3.Controls.Add(Me.cmbIdioma)
        Me.SuperTabControlPanel3.Controls.Add(Me.cmbListaPuertos)
        Me.SuperTabControlPanel3.Controls.Add(Me.LabelX66)
        Me.SuperTabControlPanel3.Controls.Add(Me.LabelX44)
        Me.SuperTabControlPanel3.Controls.Add(Me.LabelX65)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(979, 602)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem3
        '
        'LnkRefrescarPuertos
        '
        Me.LnkRefrescarPuertos.AutoSize = True
        Me.LnkRefrescarPuertos.BackColor = System.Drawing.Color.Transparent
        Me.LnkRefrescarPuertos.Location = New System.Drawing.Point(168, 26)
        Me.LnkRefrescarPuertos.Name = "LnkRefrescarPuertos"
        Me.LnkRefrescarPuertos.Size = New System.Drawing.Size(91, 13)
        Me.LnkRefrescarPuertos.TabIndex = 32
        Me.LnkRefrescarPuertos.TabStop = True
        Me.LnkRefrescarPuertos.Text = "Refrescar puertos"
        '
        'lnkComprobarUltimaVersionPrograma
        '
        Me.lnkComprobarUltimaVersionPrograma.AutoSize = True
        Me.lnkComprobarUltimaVersionPrograma.BackColor = System.Drawing.Color.Transparent
        Me.lnkComprobarUltimaVersionPrograma.Location = New System.Drawing.Point(7, 322)
        Me.lnkComprobarUltimaVersionPrograma.Name = "lnkComprobarUltimaVersionPrograma"
        Me.lnkComprobarUltimaVersionPrograma.Size = New System.Drawing.Size(134, 13)
        Me.lnkComprobarUltimaVersionPrograma.TabIndex = 31
        Me.lnkComprobarUltimaVersionPrograma.TabStop = True
        Me.lnkComprobarUltimaVersionPrograma.Text = "Comprobar actualizaciones"
        Me.lnkComprobarUltimaVersionPrograma.Visible = True
        '
        'GroupPanel3
        '
        Me.GroupPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.ControlDark
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.lblResultadosLog)
        Me.GroupPanel3.Controls.Add(Me.btnResetLogLocal)
        Me.GroupPanel3.Controls.Add(Me.btnLeerLogModoLocal)
        Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel3.Location = New System.Drawing.Point(578, 12)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(395, 340)
        '
        '
        '
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderTopWidth = 1
        Me.GroupPanel3.Style.CornerDiameter = 4
        Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.[Near]
        '
        '
        '
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 30
        Me.GroupPanel3.Text = "LOG DISPOSITIVO"
        '
        'lblResultadosLog
        '
        Me.lblResultadosLog.AutoSize = True
        Me.lblResultadosLog.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblResultadosLog.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.lblResultadosLog.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblResultadosLog.Location = New System.Drawing.Point(15, 26)
        Me.lblResultadosLog.Name = "lblResultadosLog"
        Me.lblResultadosLog.Size = New System.Drawing.Size(261, 189)
        Me.lblResultadosLog.TabIndex = 7
        Me.lblResultadosLog.Text = resources.GetString("lblResultadosLog.Text")
        '
        'btnResetLogLocal
        '
        Me.btnResetLogLocal.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnResetLogLocal.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnResetLogLocal.Location = New System.Drawing.Point(15, 273)
        Me.btnResetLogLocal.Name = "btnResetLogLocal"
        Me.btnResetLogLocal.Size = New System.Drawing.Size(126, 32)
        Me.btnResetLogLocal.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnResetLogLocal.TabIndex = 15
        Me.btnResetLogLocal.Tag = ""
        Me.btnResetLogLocal.Text = "Reset log dispositivo"
        '
        'btnLeerLogModoLocal
        '
        Me.btnLeerLogModoLocal.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnLeerLogModoLocal.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnLeerLogModoLocal.Location = New System.Drawing.Point(241, 273)
        Me.btnLeerLogModoLocal.Name = "btnLeerLogModoLocal"
        Me.btnLeerLogModoLocal.Size = New System.Drawing.Size(126, 32)
        Me.btnLeerLogModoLocal.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnLeerLogModoLocal.TabIndex = 15
        Me.btnLeerLogModoLocal.Tag = ""
        Me.btnLeerLogModoLocal.Text = "Leer log dispositivo"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.ControlDark
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.lblEstadoConexion)
        Me.GroupPanel1.Controls.Add(Me.txtDireccionPasarelaGRPS)
        Me.GroupPanel1.Controls.Add(Me.btnResetLogRemoto)
        Me.GroupPanel1.Controls.Add(Me.btnUploadConfigMF12)
        Me.GroupPanel1.Controls.Add(Me.btnLeerLogRemoto)
        Me.GroupPanel1.Controls.Add(Me.btnDownloadConfigMF12)
        Me.GroupPanel1.Controls.Add(Me.btnEscribirParametrosXgprs)
        Me.GroupPanel1.Controls.Add(Me.pboxEstadoConexionGPRS)
        Me.GroupPanel1.Controls.Add(Me.btnConectarPasarelaGPRS)
        Me.GroupPanel1.Controls.Add(Me.btnStartServerGPRS)
        Me.GroupPanel1.Controls.Add(Me.btnLeerParametrosXgprs)
        Me.GroupPanel1.Controls.Add(Me.nudTimeoutConexionGPRS)
        Me.GroupPanel1.Controls.Add(Me.lblIPpublica)
        Me.GroupPanel1.Controls.Add(Me.lblTimeoutComunicaciones)
        Me.GroupPanel1.Controls.Add(Me.LabelX88)
        Me.GroupPanel1.Controls.Add(Me.LabelX87)
        Me.GroupPanel1.Controls.Add(Me.nudServerPort)
        Me.GroupPanel1.Controls.Add(Me.LabelX84)
        Me.GroupPanel1.Controls.Add(Me.LabelX89)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(7, 358)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(966, 225)
        '
        '
        '
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.[Near]
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 29
        Me.GroupPanel1.Text = "  COMUNICACIONES GPRS    "
        '
        'lblEstadoConexion
        '
        Me.lblEstadoConexion.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblEstadoConexion.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblEstadoConexion.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblEstadoConexion.Location = New System.Drawing.Point(43, 3)
        Me.lblEstadoConexion.Name = "lblEstadoConexion"
        Me.lblEstadoConexion.Size = New System.Drawing.Size(300, 25)
        Me.lblEstadoConexion.TabIndex = 25
        Me.lblEstadoConexion.Text = "Estado conexión: Cerrado"
        '
        'txtDireccionPasarelaGRPS
        '
        Me.txtDireccionPasarelaGRPS.AutoOverwrite = True
        '
        '
        '
        Me.txtDireccionPasarelaGRPS.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.txtDireccionPasarelaGRPS.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDireccionPasarelaGRPS.ButtonClear.Visible = True
        Me.txtDireccionPasarelaGRPS.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.txtDireccionPasarelaGRPS.ButtonFreeText.Visible = True
        Me.txtDireccionPasarelaGRPS.Location = New System.Drawing.Point(129, 130)
        Me.txtDireccionPasarelaGRPS.Name = "txtDireccionPasarelaGRPS"
        Me.txtDireccionPasarelaGRPS.Size = New System.Drawing.Size(137, 20)
        Me.txtDireccionPasarelaGRPS.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.txtDireccionPasarelaGRPS.TabIndex = 24
        '
        'btnResetLogRemoto
        '
        Me.btnResetLogRemoto.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnResetLogRemoto.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnResetLogRemoto.Enabled = False
        Me.btnResetLogRemoto.Location = New System.Drawing.Point(586, 55)
        Me.btnResetLogRemoto.Name = "btnResetLogRemoto"
        Me.btnResetLogRemoto.Size = New System.Drawing.Size(173, 32)
        Me.btnResetLogRemoto.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnResetLogRemoto.TabIndex = 15
        Me.btnResetLogRemoto.Tag = ""
        Me.btnResetLogRemoto.Text = "Reset log por GPRS"
        '
        'btnUploadConfigMF12
        '
        Me.btnUploadConfigMF12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnUploadConfigMF12.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnUploadConfigMF12.Enabled = False
        Me.btnUploadConfigMF12.Location = New System.Drawing.Point(407, 55)
        Me.btnUploadConfigMF12.Name = "btnUploadConfigMF12"
        Me.btnUploadConfigMF12.Size = New System.Drawing.Size(173, 32)
        Me.btnUploadConfigMF12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnUploadConfigMF12.TabIndex = 15
        Me.btnUploadConfigMF12.Tag = ""
        Me.btnUploadConfigMF12.Text = "Subir configuración MF12 por GPRS"
        '
        'btnLeerLogRemoto
        '
        Me.btnLeerLogRemoto.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnLeerLogRemoto.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnLeerLogRemoto.Enabled = False
        Me.btnLeerLogRemoto.Location = New System.Drawing.Point(586, 11)
        Me.btnLeerLogRemoto.Name = "btnLeerLogRemoto"
        Me.btnLeerLogRemoto.Size = New System.Drawing.Size(173, 32)
        Me.btnLeerLogRemoto.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnLeerLogRemoto.TabIndex = 15
        Me.btnLeerLogRemoto.Tag = ""
        Me.btnLeerLogRemoto.Text = "Leer log por GPRS"
        '
        'btnDownloadConfigMF12
        '
        Me.btnDownloadConfigMF12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDownloadConfigMF12.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnDownloadConfigMF12.Enabled = False
        Me.btnDownloadConfigMF12.Location = New System.Drawing.Point(407, 11)
        Me.btnDownloadConfigMF12.Name = "btnDownloadConfigMF12"
        Me.btnDownloadConfigMF12.Size = New System.Drawing.Size(173, 32)
        Me.btnDownloadConfigMF12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDownloadConfigMF12.TabIndex = 15
        Me.btnDownloadConfigMF12.Tag = ""
        Me.btnDownloadConfigMF12.Text = "Extraer configuración MF12 por GPRS"
        '
        'btnEscribirParametrosXgprs
        '
        Me.btnEscribirParametrosXgprs.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnEscribirParametrosXgprs.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnEscribirParametrosXgprs.Enabled = False
        Me.btnEscribirParametrosXgprs.Location = New System.Drawing.Point(765, 55)
        Me.btnEscribirParametrosXgprs.Name = "btnEscribirParametrosXgprs"
        Me.btnEscribirParametrosXgprs.Size = New System.Drawing.Size(173, 32)
        Me.btnEscribirParametrosXgprs.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnEscribirParametrosXgprs.TabIndex = 15
        Me.btnEscribirParametrosXgprs.Tag = ""
        Me.btnEscribirParametrosXgprs.Text = "Escribir parámetros por GPRS"
        '
        'pboxEstadoConexionGPRS
        '
        Me.pboxEstadoConexionGPRS.BackgroundImage = My.Resources.Resources.rojo
        Me.pboxEstadoConexionGPRS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxEstadoConexionGPRS.Location = New System.Drawing.Point(12, 2)
        Me.pboxEstadoConexionGPRS.Name = "pboxEstadoConexionGPRS"
        Me.pboxEstadoConexionGPRS.Size = New System.Drawing.Size(25, 25)
        Me.pboxEstadoConexionGPRS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pboxEstadoConexionGPRS.TabIndex = 16
        Me.pboxEstadoConexionGPRS.TabStop = False
        '
        'btnConectarPasarelaGPRS
        '
        Me.btnConectarPasarelaGPRS.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnConectarPasarelaGPRS.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnConectarPasarelaGPRS.Location = New System.Drawing.Point(12, 158)
        Me.btnConectarPasarelaGPRS.Name = "btnConectarPasarelaGPRS"
        Me.btnConectarPasarelaGPRS.Size = New System.Drawing.Size(173, 32)
        Me.btnConectarPasarelaGPRS.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnConectarPasarelaGPRS.TabIndex = 15
        Me.btnConectarPasarelaGPRS.Tag = "START"
        Me.btnConectarPasarelaGPRS.Text = "Conectar a pasarela gprs"
        '
        'btnStartServerGPRS
        '
        Me.btnStartServerGPRS.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnStartServerGPRS.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnStartServerGPRS.Location = New System.Drawing.Point(218, 158)
        Me.btnStartServerGPRS.Name = "btnStartServerGPRS"
        Me.btnStartServerGPRS.Size = New System.Drawing.Size(173, 32)
        Me.btnStartServerGPRS.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnStartServerGPRS.TabIndex = 15
        Me.btnStartServerGPRS.Tag = "START"
        Me.btnStartServerGPRS.Text = "Recibir comunicaciones GPRS"
        '
        'btnLeerParametrosXgprs
        '
        Me.btnLeerParametrosXgprs.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnLeerParametrosXgprs.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnLeerParametrosXgprs.Enabled = False
        Me.btnLeerParametrosXgprs.Location = New System.Drawing.Point(765, 11)
        Me.btnLeerParametrosXgprs.Name = "btnLeerParametrosXgprs"
        Me.btnLeerParametrosXgprs.Size = New System.Drawing.Size(173, 32)
        Me.btnLeerParametrosXgprs.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnLeerParametrosXgprs.TabIndex = 15
        Me.btnLeerParametrosXgprs.Tag = ""
        Me.btnLeerParametrosXgprs.Text = "Leer parámetros por GPRS"
        '
        'nudTimeoutConexionGPRS
        '
        '
        '
        '
        Me.nudTimeoutConexionGPRS.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nudTimeoutConexionGPRS.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudTimeoutConexionGPRS.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.nudTimeoutConexionGPRS.Location = New System.Drawing.Point(215, 105)
        Me.nudTimeoutConexionGPRS.MaxValue = 60
        Me.nudTimeoutConexionGPRS.MinValue = 1
        Me.nudTimeoutConexionGPRS.Name = "nudTimeoutConexionGPRS"
        Me.nudTimeoutConexionGPRS.ShowUpDown = True
        Me.nudTimeoutConexionGPRS.Size = New System.Drawing.Size(51, 20)
        Me.nudTimeoutConexionGPRS.TabIndex = 8
        Me.nudTimeoutConexionGPRS.Value = 30
        '
        'lblIPpublica
        '
        Me.lblIPpublica.AutoSize = True
        Me.lblIPpublica.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblIPpublica.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.lblIPpublica.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblIPpublica.Location = New System.Drawing.Point(12, 33)
        Me.lblIPpublica.Name = "lblIPpublica"
        Me.lblIPpublica.Size = New System.Drawing.Size(60, 15)
        Me.lblIPpublica.TabIndex = 7
        Me.lblIPpublica.Text = "IP pública: "
        '
        'lblTimeoutComunicaciones
        '
        Me.lblTimeoutComunicaciones.AutoSize = True
        Me.lblTimeoutComunicaciones.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblTimeoutComunicaciones.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.lblTimeoutComunicaciones.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblTimeoutComunicaciones.Location = New System.Drawing.Point(103, 83)
        Me.lblTimeoutComunicaciones.Name = "lblTimeoutComunicaciones"
        Me.lblTimeoutComunicaciones.Size = New System.Drawing.Size(30, 15)
        Me.lblTimeoutComunicaciones.TabIndex = 7
        Me.lblTimeoutComunicaciones.Text = "30:00"
        '
        'LabelX88
        '
        Me.LabelX88.AutoSize = True
        Me.LabelX88.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX88.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.LabelX88.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX88.Location = New System.Drawing.Point(12, 83)
        Me.LabelX88.Name = "LabelX88"
        Me.LabelX88.Size = New System.Drawing.Size(85, 15)
        Me.LabelX88.TabIndex = 7
        Me.LabelX88.Text = "Tiempo restante:"
        '
        'LabelX87
        '
        Me.LabelX87.AutoSize = True
        Me.LabelX87.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX87.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.LabelX87.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX87.Location = New System.Drawing.Point(12, 108)
        Me.LabelX87.Name = "LabelX87"
        Me.LabelX87.Size = New System.Drawing.Size(76, 15)
        Me.LabelX87.TabIndex = 7
        Me.LabelX87.Text = "Timeout (min.):"
        '
        'nudServerPort
        '
        '
        '
        '
        Me.nudServerPort.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudServerPort.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Resaltador.SetHighlightOnFocus(Me.nudServerPort, True)
        Me.nudServerPort.Location = New System.Drawing.Point(64, 55)
        Me.nudServerPort.MaxValue = 65535
        Me.nudServerPort.MinValue = 0
        Me.nudServerPort.Name = "nudServerPort"
        Me.nudServerPort.ShowUpDown = True
        Me.nudServerPort.Size = New System.Drawing.Size(51, 20)
        Me.nudServerPort.TabIndex = 8
        Me.nudServerPort.Value = 8888
        '
        'LabelX84
        '
        Me.LabelX84.AutoSize = True
        Me.LabelX84.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX84.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.LabelX84.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX84.Location = New System.Drawing.Point(12, 58)
        Me.LabelX84.Name = "LabelX84"
        Me.LabelX84.Size = New System.Drawing.Size(41, 15)
        Me.LabelX84.TabIndex = 7
        Me.LabelX84.Text = "Puerto :"
        '
        'LabelX89
        '
        Me.LabelX89.AutoSize = True
        Me.LabelX89.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX89.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.LabelX89.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX89.Location = New System.Drawing.Point(12, 133)
        Me.LabelX89.Name = "LabelX89"
        Me.LabelX89.Size = New System.Drawing.Size(100, 15)
        Me.LabelX89.TabIndex = 6
        Me.LabelX89.Text = "Dirección pasarela :"
        '
        'nudElementosXlectura
        '
        '
        '
        '
        Me.nudElementosXlectura.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nudElementosXlectura.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudElementosXlectura.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.nudElementosXlectura.Location = New System.Drawing.Point(171, 48)
        Me.nudElementosXlectura.MaxValue = 30
        Me.nudElementosXlectura.MinValue = 1
        Me.nudElementosXlectura.Name = "nudElementosXlectura"
        Me.nudElementosXlectura.ShowUpDown = True
        Me.nudElementosXlectura.Size = New System.Drawing.Size(76, 20)
        Me.nudElementosXlectura.TabIndex = 28
        Me.nudElementosXlectura.Value = 10
        '
        'cmbIdioma
        '
        Me.cmbIdioma.DisplayMember = "Text"
        Me.cmbIdioma.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbIdioma.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIdioma.FormattingEnabled = True
        Me.cmbIdioma.ItemHeight = 14
        Me.cmbIdioma.Location = New System.Drawing.Point(70, 80)
        Me.cmbIdioma.Name = "cmbIdioma"
        Me.cmbIdioma.Size = New System.Drawing.Size(90, 20)
        Me.cmbIdioma.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbIdioma.TabIndex = 13
        '
        'cmbListaPuertos
        '
        Me.cmbListaPuertos.DisplayMember = "Text"
        Me.cmbListaPuertos.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbListaPuertos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbListaPuertos.FormattingEnabled = True
        Me.cmbListaPuertos.ItemHeight = 14
        Me.cmbListaPuertos.Location = New System.Drawing.Point(70, 22)
        Me.cmbListaPuertos.Name = "cmbListaPuertos"
        Me.cmbListaPuertos.Size = New System.Drawing.Size(90, 20)
        Me.cmbListaPuertos.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbListaPuertos.TabIndex = 13
        '
        'LabelX66
        '
        Me.LabelX66.AutoSize = True
        Me.LabelX66.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX66.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX66.Location = New System.Drawing.Point(7, 50)
        Me.LabelX66.Name = "LabelX66"
        Me.LabelX66.Size = New System.Drawing.Size(158, 15)
        Me.LabelX66.TabIndex = 12
        Me.LabelX66.Text = "Número de parámetros por r/w :"
        '
        'LabelX44
        '
        Me.LabelX44.AutoSize = True
        Me.LabelX44.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.Location = New System.Drawing.Point(7, 83)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(42, 15)
        Me.LabelX44.TabIndex = 12
        Me.LabelX44.Text = "Idioma :"
        '
        'LabelX65
        '
        Me.LabelX65.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX65.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX65.Location = New System.Drawing.Point(7, 21)
        Me.LabelX65.Name = "LabelX65"
        Me.LabelX65.Size = New System.Drawing.Size(47, 23)
        Me.LabelX65.TabIndex = 12
        Me.LabelX65.Text = "Puerto :"
        '
        'SuperTabItem3
        '
        Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel3
        Me.SuperTabItem3.GlobalItem = False
        Me.SuperTabItem3.Name = "SuperTabItem3"
        Me.SuperTabItem3.Text = "  Configuración  "
        '
        'Resaltador
        '
        Me.Resaltador.ContainerControl = Me
        '
        'SuperValidator1
        '
        Me.SuperValidator1.CancelValidatingOnControl = False
        Me.SuperValidator1.ContainerControl = Me
        Me.SuperValidator1.ErrorProvider = Me.ErrorProvider1
        Me.SuperValidator1.Highlighter = Me.Resaltador
        Me.SuperValidator1.ValidationType = DevComponents.DotNetBar.Validator.eValidationType.ValidatingEventPerControl
        '
        'CustomValidator
        '
        Me.CustomValidator.ErrorMessage = "Solo se permiten 5 destinatarios"
        Me.CustomValidator.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RegularExpressionValidator3
        '
        Me.RegularExpressionValidator3.ErrorMessage = "Inserte el número PUK de 8 dígitos"
        Me.RegularExpressionValidator3.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        Me.RegularExpressionValidator3.ValidationExpression = Nothing
        '
        'RegularExpressionValidator1
        '
        Me.RegularExpressionValidator1.ErrorMessage = "Inserte un PIN de 4 dígitos"
        Me.RegularExpressionValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        Me.RegularExpressionValidator1.ValidationExpression = "^\d{4}$"
        '
        'RequiredFieldValidator2
        '
        Me.RequiredFieldValidator2.ErrorMessage = "Inserte un PIN de 4 dígitos"
        Me.RequiredFieldValidator2.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        Me.ErrorProvider1.Icon = CType(resources.GetObject("ErrorProvider1.Icon"), System.Drawing.Icon)
        '
        'RequiredFieldValidator1
        '
        Me.RequiredFieldValidator1.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'btnLeerSerialJSON
        '
        Me.btnLeerSerialJSON.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnLeerSerialJSON.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLeerSerialJSON.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnLeerSerialJSON.Location = New System.Drawing.Point(878, 637)
        Me.btnLeerSerialJSON.Name = "btnLeerSerialJSON"
        Me.btnLeerSerialJSON.Size = New System.Drawing.Size(91, 32)
        Me.btnLeerSerialJSON.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnLeerSerialJSON.TabIndex = 12
        Me.btnLeerSerialJSON.Text = "Leer dispositivo"
        '
        'btnEscribirJSON
        '
        Me.btnEscribirJSON.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnEscribirJSON.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEscribirJSON.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnEscribirJSON.Location = New System.Drawing.Point(757, 637)
        Me.btnEscribirJSON.Name = "btnEscribirJSON"
        Me.btnEscribirJSON.Size = New System.Drawing.Size(91, 32)
        Me.btnEscribirJSON.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnEscribirJSON.TabIndex = 12
        Me.btnEscribirJSON.Text = "Escribir dispositivo"
        '
        'comActivo
        '
        Me.comActivo.ReadBufferSize = 10240
        Me.comActivo.WriteBufferSize = 4048
        '
        'pbarEstado
        '
        '
        '
        '
        Me.pbarEstado.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pbarEstado.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pbarEstado.Location = New System.Drawing.Point(0, 679)
        Me.pbarEstado.Name = "pbarEstado"
        Me.pbarEstado.Size = New System.Drawing.Size(985, 23)
        Me.pbarEstado.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pbarEstado.TabIndex = 13
        Me.pbarEstado.TextVisible = True
        Me.pbarEstado.Visible = False
        '
        'btnCancelar
        '
        Me.btnCancelar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnCancelar.Enabled = False
        Me.btnCancelar.Location = New System.Drawing.Point(636, 637)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(91, 32)
        Me.btnCancelar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnCancelar.TabIndex = 12
        Me.btnCancelar.Text = "Cancelar"
        '
        'btnPrueba
        '
        Me.btnPrueba.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPrueba.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrueba.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnPrueba.Location = New System.Drawing.Point(523, 637)
        Me.btnPrueba.Name = "btnPrueba"
        Me.btnPrueba.Size = New System.Drawing.Size(83, 32)
        Me.btnPrueba.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnPrueba.TabIndex = 14
        Me.btnPrueba.Text = "Prueba"
        Me.btnPrueba.Visible = False
        '
        'btnLeerFichero
        '
        Me.btnLeerFichero.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnLeerFichero.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLeerFichero.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnLeerFichero.Location = New System.Drawing.Point(118, 637)
        Me.btnLeerFichero.Name = "btnLeerFichero"
        Me.btnLeerFichero.Size = New System.Drawing.Size(83, 32)
        Me.btnLeerFichero.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnLeerFichero.TabIndex = 14
        Me.btnLeerFichero.Text = "Abrir fichero"
        '
        'btnEscribirFichero
        '
        Me.btnEscribirFichero.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnEscribirFichero.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEscribirFichero.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnEscribirFichero.Location = New System.Drawing.Point(5, 637)
        Me.btnEscribirFichero.Name = "btnEscribirFichero"
        Me.btnEscribirFichero.Size = New System.Drawing.Size(83, 32)
        Me.btnEscribirFichero.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnEscribirFichero.TabIndex = 14
        Me.btnEscribirFichero.Text = "Escribir fichero"
        '
        'sfdGuardarFichero
        '
        Me.sfdGuardarFichero.DefaultExt = "mfg"
        '
        'tmrConexionGPRS
        '
        Me.tmrConexionGPRS.Interval = 1000
        '
        'frmPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(985, 702)
        Me.Controls.Add(Me.btnEscribirFichero)
        Me.Controls.Add(Me.btnLeerFichero)
        Me.Controls.Add(Me.btnPrueba)
        Me.Controls.Add(Me.pbarEstado)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnEscribirJSON)
        Me.Controls.Add(Me.btnLeerSerialJSON)
        Me.Controls.Add(Me.SuperTabControl1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1001, 740)
        Me.Name = "frmPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WELDETOR05 v2"
        Me.groupPanel2.ResumeLayout(False)
        Me.groupPanel2.PerformLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.stcIdentificacion.ResumeLayout(False)
        Me.GroupPanel7.ResumeLayout(False)
        Me.GroupPanel7.PerformLayout()
        CType(Me.nudTiempoS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel6.ResumeLayout(False)
        Me.GroupPanel6.PerformLayout()
        CType(Me.nudTiempoE4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTiempoE3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTiempoE2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTiempoE1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel8.ResumeLayout(False)
        Me.GroupPanel8.PerformLayout()
        CType(Me.txtIPServerGPRS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTiempoONGsm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPuertoGRPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTiempoOFFGsm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMaxMensajesDia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel5.ResumeLayout(False)
        Me.GroupPanel5.PerformLayout()
        CType(Me.nudVariacionDistanciaAlarma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRadioBorneo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTiempoReenvioAlarmaRoturacadena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMinutoCambioHora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHoraCambioHora, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel4.PerformLayout()
        CType(Me.nudNumeroEstacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.stcMensajes.ResumeLayout(False)
        Me.pnlEmail.ResumeLayout(False)
        Me.pnlEmail.PerformLayout()
        CType(Me.nudPuertoSMTP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMensajes.ResumeLayout(False)
        Me.grpMensajes.PerformLayout()
        Me.grpAlarmas.ResumeLayout(False)
        Me.grpAlarmas.PerformLayout()
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.SuperTabControlPanel3.PerformLayout()
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel3.PerformLayout()
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        CType(Me.txtDireccionPasarelaGRPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxEstadoConexionGPRS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimeoutConexionGPRS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudServerPort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudElementosXlectura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
