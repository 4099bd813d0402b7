Partial Class frmPrincipal
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrincipal))
        'GroupPanel8
        Me.GroupPanel8.CanvasColor = System.Drawing.SystemColors.ControlDark
        Me.GroupPanel8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel8.Controls.Add(Me.txtIPServerGPRS)
        Me.GroupPanel8.Controls.Add(Me.LabelX31)
        Me.GroupPanel8.Controls.Add(Me.LabelX50)
        Me.GroupPanel8.Controls.Add(Me.txtPuk)
        Me.GroupPanel8.Controls.Add(Me.LabelX64)
        Me.GroupPanel8.Controls.Add(Me.txtAPN)
        Me.GroupPanel8.Controls.Add(Me.txtUsuarioGPRS)
        Me.GroupPanel8.Controls.Add(Me.LabelX61)
        Me.GroupPanel8.Controls.Add(Me.txtPasswordGPRS)
        Me.GroupPanel8.Controls.Add(Me.LabelX60)
        Me.GroupPanel8.Controls.Add(Me.txtPIN)
        Me.GroupPanel8.Controls.Add(Me.LabelX59)
        Me.GroupPanel8.Controls.Add(Me.LabelX41)
        Me.GroupPanel8.Controls.Add(Me.LabelX36)
        Me.GroupPanel8.Controls.Add(Me.LabelX34)
        Me.GroupPanel8.Controls.Add(Me.nudTiempoONGsm)
        Me.GroupPanel8.Controls.Add(Me.LabelX33)
        Me.GroupPanel8.Controls.Add(Me.nudPuertoGRPS)
        Me.GroupPanel8.Controls.Add(Me.chkAllBandsMode)
        Me.GroupPanel8.Controls.Add(Me.nudTiempoOFFGsm)
        Me.GroupPanel8.Controls.Add(Me.chkEGSM_PCS_Mode)
        Me.GroupPanel8.Controls.Add(Me.nudMaxMensajesDia)
        Me.GroupPanel8.Controls.Add(Me.chkGSM850_PCS_Mode)
        Me.GroupPanel8.Controls.Add(Me.chkEGSM_Mode)
        Me.GroupPanel8.Controls.Add(Me.chkEGSM_DCS_Mode)
        Me.GroupPanel8.Controls.Add(Me.chkDCS_Mode)
        Me.GroupPanel8.Controls.Add(Me.chkGSM850_Mode)
        Me.GroupPanel8.Controls.Add(Me.chkPCS_Mode)
        Me.GroupPanel8.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel8.Location = New System.Drawing.Point(7, 290)
        Me.GroupPanel8.Name = "GroupPanel8"
        Me.GroupPanel8.Size = New System.Drawing.Size(289, 308)
        Me.GroupPanel8.Style.BackColorGradientAngle = 90
        Me.GroupPanel8.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel8.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderBottomWidth = 1
        Me.GroupPanel8.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel8.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderLeftWidth = 1
        Me.GroupPanel8.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderRightWidth = 1
        Me.GroupPanel8.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderTopWidth = 1
        Me.GroupPanel8.Style.CornerDiameter = 4
        Me.GroupPanel8.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel8.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel8.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel8.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel8.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel8.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel8.TabIndex = 220
        Me.GroupPanel8.Text = "  GSM  "
        'txtIPServerGPRS
        Me.txtIPServerGPRS.AutoOverwrite = True
        Me.txtIPServerGPRS.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.txtIPServerGPRS.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtIPServerGPRS.ButtonClear.Visible = True
        Me.txtIPServerGPRS.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.txtIPServerGPRS.ButtonFreeText.Visible = True
        Resaltador.SetHighlightOnFocus(Me.txtIPServerGPRS, True)
        Me.txtIPServerGPRS.Location = New System.Drawing.Point(114, 112)
        Me.txtIPServerGPRS.Name = "txtIPServerGPRS"
        Me.txtIPServerGPRS.Size = New System.Drawing.Size(137, 20)
        Me.txtIPServerGPRS.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.txtIPServerGPRS.TabIndex = 24
        'LabelX31
        Me.LabelX31.AutoSize = True
        Me.LabelX31.BackColor = System.Drawing.Color.Transparent
        Me.LabelX31.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.Location = New System.Drawing.Point(12, 179)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(86, 15)
        Me.LabelX31.TabIndex = 7
        Me.LabelX31.Text = "Máx. sms por día"
        'LabelX50
        Me.LabelX50.AutoSize = True
        Me.LabelX50.BackColor = System.Drawing.Color.Transparent
        Me.LabelX50.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX50.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX50.Location = New System.Drawing.Point(256, 137)
        Me.LabelX50.Name = "LabelX50"
        Me.LabelX50.Size = New System.Drawing.Size(23, 15)
        Me.LabelX50.TabIndex = 11
        Me.LabelX50.Text = "min."
        'txtPuk
        Me.txtPuk.Border.Class = "TextBoxBorder"
        Me.txtPuk.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Resaltador.SetHighlightOnFocus(Me.txtPuk, True)
        Me.txtPuk.Location = New System.Drawing.Point(114, 28)
        Me.txtPuk.MaxLength = 8
        Me.txtPuk.Name = "txtPuk"
        Me.txtPuk.Size = New System.Drawing.Size(137, 20)
        Me.txtPuk.TabIndex = 20
        Me.SuperValidator1.SetValidator1(Me.txtPuk, Me.RegularExpressionValidator3)
        'LabelX64
        Me.LabelX64.AutoSize = True
        Me.LabelX64.BackColor = System.Drawing.Color.Transparent
        Me.LabelX64.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX64.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX64.Location = New System.Drawing.Point(12, 158)
        Me.LabelX64.Name = "LabelX64"
        Me.LabelX64.Size = New System.Drawing.Size(69, 15)
        Me.LabelX64.TabIndex = 11
        Me.LabelX64.Text = "Puerto GPRS"
        'txtAPN
        Me.txtAPN.Border.Class = "TextBoxBorder"
        Me.txtAPN.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Resaltador.SetHighlightOnFocus(Me.txtAPN, True)
        Me.txtAPN.Location = New System.Drawing.Point(114, 49)
        Me.txtAPN.MaxLength = 28
        Me.txtAPN.Name = "txtAPN"
        Me.txtAPN.Size = New System.Drawing.Size(137, 20)
        Me.txtAPN.TabIndex = 21
        'txtUsuarioGPRS
        Me.txtUsuarioGPRS.Border.Class = "TextBoxBorder"
        Me.txtUsuarioGPRS.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Resaltador.SetHighlightOnFocus(Me.txtUsuarioGPRS, True)
        Me.txtUsuarioGPRS.Location = New System.Drawing.Point(114, 70)
        Me.txtUsuarioGPRS.MaxLength = 14
        Me.txtUsuarioGPRS.Name = "txtUsuarioGPRS"
        Me.txtUsuarioGPRS.Size = New System.Drawing.Size(137, 20)
        Me.txtUsuarioGPRS.TabIndex = 22
        'LabelX61
        Me.LabelX61.AutoSize = True
        Me.LabelX61.BackColor = System.Drawing.Color.Transparent
        Me.LabelX61.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX61.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX61.Location = New System.Drawing.Point(12, 115)
        Me.LabelX61.Name = "LabelX61"
        Me.LabelX61.Size = New System.Drawing.Size(89, 15)
        Me.LabelX61.TabIndex = 11
        Me.LabelX61.Text = "IP servidor GPRS"
        'txtPasswordGPRS
        Me.txtPasswordGPRS.Border.Class = "TextBoxBorder"
        Me.txtPasswordGPRS.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Resaltador.SetHighlightOnFocus(Me.txtPasswordGPRS, True)
        Me.txtPasswordGPRS.Location = New System.Drawing.Point(114, 91)
        Me.txtPasswordGPRS.MaxLength = 14
        Me.txtPasswordGPRS.Name = "txtPasswordGPRS"
        Me.txtPasswordGPRS.Size = New System.Drawing.Size(137, 20)
        Me.txtPasswordGPRS.TabIndex = 23
        'LabelX60
        Me.LabelX60.AutoSize = True
        Me.LabelX60.BackColor = System.Drawing.Color.Transparent
        Me.LabelX60.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX60.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX60.Location = New System.Drawing.Point(12, 94)
        Me.LabelX60.Name = "LabelX60"
        Me.LabelX60.Size = New System.Drawing.Size(85, 15)
        Me.LabelX60.TabIndex = 11
        Me.LabelX60.Text = "Password GPRS"
        'txtPIN
        Me.txtPIN.Border.Class = "TextBoxBorder"
        Me.txtPIN.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Resaltador.SetHighlightOnFocus(Me.txtPIN, True)
        Me.txtPIN.Location = New System.Drawing.Point(114, 7)
        Me.txtPIN.MaxLength = 4
        Me.txtPIN.Name = "txtPIN"
        Me.txtPIN.Size = New System.Drawing.Size(137, 20)
        Me.txtPIN.TabIndex = 19
        Me.SuperValidator1.SetValidator1(Me.txtPIN, Me.RegularExpressionValidator1)
        Me.SuperValidator1.SetValidator3(Me.txtPIN, Me.RequiredFieldValidator2)
        'LabelX59
        Me.LabelX59.AutoSize = True
        Me.LabelX59.BackColor = System.Drawing.Color.Transparent
        Me.LabelX59.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX59.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX59.Location = New System.Drawing.Point(12, 73)
        Me.LabelX59.Name = "LabelX59"
        Me.LabelX59.Size = New System.Drawing.Size(75, 15)
        Me.LabelX59.TabIndex = 11
        Me.LabelX59.Text = "Usuario GPRS"
        'LabelX41
        Me.LabelX41.AutoSize = True
        Me.LabelX41.BackColor = System.Drawing.Color.Transparent
        Me.LabelX41.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX41.Location = New System.Drawing.Point(12, 137)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(91, 15)
        Me.LabelX41.TabIndex = 7
        Me.LabelX41.Text = "T. ON - OFF GSM"
        'LabelX36
        Me.LabelX36.AutoSize = True
        Me.LabelX36.BackColor = System.Drawing.Color.Transparent
        Me.LabelX36.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX36.Location = New System.Drawing.Point(12, 52)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(25, 15)
        Me.LabelX36.TabIndex = 11
        Me.LabelX36.Text = "APN"
        'LabelX34
        Me.LabelX34.AutoSize = True
        Me.LabelX34.BackColor = System.Drawing.Color.Transparent
        Me.LabelX34.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Location = New System.Drawing.Point(12, 31)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(25, 15)
        Me.LabelX34.TabIndex = 11
        Me.LabelX34.Text = "PUK"
        'nudTiempoONGsm
        Me.nudTiempoONGsm.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nudTiempoONGsm.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudTiempoONGsm.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Resaltador.SetHighlightOnFocus(Me.nudTiempoONGsm, True)
        Me.nudTiempoONGsm.Location = New System.Drawing.Point(114, 134)
        Me.nudTiempoONGsm.MaxValue = 255
        Me.nudTiempoONGsm.MinValue = 0
        Me.nudTiempoONGsm.Name = "nudTiempoONGsm"
        Me.nudTiempoONGsm.ShowUpDown = True
        Me.nudTiempoONGsm.Size = New System.Drawing.Size(65, 20)
        Me.nudTiempoONGsm.TabIndex = 27
        'LabelX33
        Me.LabelX33.AutoSize = True
        Me.LabelX33.BackColor = System.Drawing.Color.Transparent
        Me.LabelX33.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Location = New System.Drawing.Point(12, 8)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(21, 15)
        Me.LabelX33.TabIndex = 11
        Me.LabelX33.Text = "PIN"
        'nudPuertoGRPS
        Me.nudPuertoGRPS.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nudPuertoGRPS.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudPuertoGRPS.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Resaltador.SetHighlightOnFocus(Me.nudPuertoGRPS, True)
        Me.nudPuertoGRPS.Location = New System.Drawing.Point(114, 155)
        Me.nudPuertoGRPS.MaxValue = 99999
        Me.nudPuertoGRPS.MinValue = 0
        Me.nudPuertoGRPS.Name = "nudPuertoGRPS"
        Me.nudPuertoGRPS.ShowUpDown = True
        Me.nudPuertoGRPS.Size = New System.Drawing.Size(137, 20)
        Me.nudPuertoGRPS.TabIndex = 25
        'chkAllBandsMode
        Me.chkAllBandsMode.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkAllBandsMode.EnableMarkup = False
        Me.chkAllBandsMode.FocusCuesEnabled = False
        Me.chkAllBandsMode.Location = New System.Drawing.Point(115, 260)
        Me.chkAllBandsMode.Name = "chkAllBandsMode"
        Me.chkAllBandsMode.Size = New System.Drawing.Size(164, 23)
        Me.chkAllBandsMode.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkAllBandsMode.TabIndex = 36
        Me.chkAllBandsMode.Text = "Todas las bandas"
        Me.chkAllBandsMode.Visible = False
        'nudTiempoOFFGsm
        Me.nudTiempoOFFGsm.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nudTiempoOFFGsm.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudTiempoOFFGsm.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Resaltador.SetHighlightOnFocus(Me.nudTiempoOFFGsm, True)
        Me.nudTiempoOFFGsm.Location = New System.Drawing.Point(186, 134)
        Me.nudTiempoOFFGsm.MaxValue = 255
        Me.nudTiempoOFFGsm.MinValue = 0
        Me.nudTiempoOFFGsm.Name = "nudTiempoOFFGsm"
        Me.nudTiempoOFFGsm.ShowUpDown = True
        Me.nudTiempoOFFGsm.Size = New System.Drawing.Size(65, 20)
        Me.nudTiempoOFFGsm.TabIndex = 28
        'chkEGSM_PCS_Mode
        Me.chkEGSM_PCS_Mode.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkEGSM_PCS_Mode.EnableMarkup = False
        Me.chkEGSM_PCS_Mode.FocusCuesEnabled = False
        Me.chkEGSM_PCS_Mode.Location = New System.Drawing.Point(115, 239)
        Me.chkEGSM_PCS_Mode.Name = "chkEGSM_PCS_Mode"
        Me.chkEGSM_PCS_Mode.Size = New System.Drawing.Size(164, 23)
        Me.chkEGSM_PCS_Mode.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkEGSM_PCS_Mode.TabIndex = 35
        Me.chkEGSM_PCS_Mode.Text = "GSM 900MHz + 1900MHz"
        Me.chkEGSM_PCS_Mode.Visible = False
        'nudMaxMensajesDia
        Me.nudMaxMensajesDia.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nudMaxMensajesDia.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudMaxMensajesDia.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Resaltador.SetHighlightOnFocus(Me.nudMaxMensajesDia, True)
        Me.nudMaxMensajesDia.Location = New System.Drawing.Point(114, 176)
        Me.nudMaxMensajesDia.MaxValue = 99
        Me.nudMaxMensajesDia.MinValue = 0
        Me.nudMaxMensajesDia.Name = "nudMaxMensajesDia"
        Me.nudMaxMensajesDia.ShowUpDown = True
        Me.nudMaxMensajesDia.Size = New System.Drawing.Size(137, 20)
        Me.nudMaxMensajesDia.TabIndex = 26
        'chkGSM850_PCS_Mode
        Me.chkGSM850_PCS_Mode.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkGSM850_PCS_Mode.EnableMarkup = False
        Me.chkGSM850_PCS_Mode.FocusCuesEnabled = False
        Me.chkGSM850_PCS_Mode.Location = New System.Drawing.Point(115, 218)
        Me.chkGSM850_PCS_Mode.Name = "chkGSM850_PCS_Mode"
        Me.chkGSM850_PCS_Mode.Size = New System.Drawing.Size(164, 23)
        Me.chkGSM850_PCS_Mode.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkGSM850_PCS_Mode.TabIndex = 34
        Me.chkGSM850_PCS_Mode.Text = "GSM 850 MHz + 1900 MHz"
        Me.chkGSM850_PCS_Mode.Visible = False
        'chkEGSM_Mode
        Me.chkEGSM_Mode.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkEGSM_Mode.EnableMarkup = False
        Me.chkEGSM_Mode.FocusCuesEnabled = False
        Me.chkEGSM_Mode.Location = New System.Drawing.Point(12, 197)
        Me.chkEGSM_Mode.Name = "chkEGSM_Mode"
        Me.chkEGSM_Mode.Size = New System.Drawing.Size(100, 23)
        Me.chkEGSM_Mode.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkEGSM_Mode.TabIndex = 29
        Me.chkEGSM_Mode.Text = "GSM 900 MHz"
        Me.chkEGSM_Mode.Visible = False
        'chkEGSM_DCS_Mode
        Me.chkEGSM_DCS_Mode.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkEGSM_DCS_Mode.EnableMarkup = False
        Me.chkEGSM_DCS_Mode.FocusCuesEnabled = False
        Me.chkEGSM_DCS_Mode.Location = New System.Drawing.Point(115, 197)
        Me.chkEGSM_DCS_Mode.Name = "chkEGSM_DCS_Mode"
        Me.chkEGSM_DCS_Mode.Size = New System.Drawing.Size(164, 23)
        Me.chkEGSM_DCS_Mode.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkEGSM_DCS_Mode.TabIndex = 33
        Me.chkEGSM_DCS_Mode.Text = "GSM 900 MHz + 1800 MHz"
        Me.chkEGSM_DCS_Mode.Visible = False
        'chkDCS_Mode
        Me.chkDCS_Mode.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDCS_Mode.EnableMarkup = False
        Me.chkDCS_Mode.FocusCuesEnabled = False
        Me.chkDCS_Mode.Location = New System.Drawing.Point(12, 218)
        Me.chkDCS_Mode.Name = "chkDCS_Mode"
        Me.chkDCS_Mode.Size = New System.Drawing.Size(100, 23)
        Me.chkDCS_Mode.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDCS_Mode.TabIndex = 30
        Me.chkDCS_Mode.Text = "GSM 1800 MHz"
        Me.chkDCS_Mode.Visible = False
        'chkGSM850_Mode
        Me.chkGSM850_Mode.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkGSM850_Mode.EnableMarkup = False
        Me.chkGSM850_Mode.FocusCuesEnabled = False
        Me.chkGSM850_Mode.Location = New System.Drawing.Point(12, 239)
        Me.chkGSM850_Mode.Name = "chkGSM850_Mode"
        Me.chkGSM850_Mode.Size = New System.Drawing.Size(100, 23)
        Me.chkGSM850_Mode.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkGSM850_Mode.TabIndex = 31
        Me.chkGSM850_Mode.Text = "GSM 800 MHz"
        Me.chkGSM850_Mode.Visible = False
        'chkPCS_Mode
        Me.chkPCS_Mode.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkPCS_Mode.EnableMarkup = False
        Me.chkPCS_Mode.FocusCuesEnabled = False
        Me.chkPCS_Mode.Location = New System.Drawing.Point(12, 260)
        Me.chkPCS_Mode.Name = "chkPCS_Mode"
        Me.chkPCS_Mode.Size = New System.Drawing.Size(100, 23)
        Me.chkPCS_Mode.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkPCS_Mode.TabIndex = 32
        Me.chkPCS_Mode.Text = "GSM 1900 MHz"
        Me.chkPCS_Mode.Visible = False
        'Image1
        Me.Image1.BackColor = System.Drawing.Color.Transparent
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(34, 8)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(227, 88)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.TabIndex = 219
        Me.Image1.TabStop = False
        'GroupPanel5
        Me.GroupPanel5.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.ControlDark
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.LabelX85)
        Me.GroupPanel5.Controls.Add(Me.LabelX86)
        Me.GroupPanel5.Controls.Add(Me.nudVariacionDistanciaAlarma)
        Me.GroupPanel5.Controls.Add(Me.cmbMesAtrasoHora)
        Me.GroupPanel5.Controls.Add(Me.cmbUnidadesGPS)
        Me.GroupPanel5.Controls.Add(Me.LabelX82)
        Me.GroupPanel5.Controls.Add(Me.LabelX52)
        Me.GroupPanel5.Controls.Add(Me.LabelX80)
        Me.GroupPanel5.Controls.Add(Me.nudRadioBorneo)
        Me.GroupPanel5.Controls.Add(Me.cmbZonaHoraria)
        Me.GroupPanel5.Controls.Add(Me.cmbMesAdelantoHora)
        Me.GroupPanel5.Controls.Add(Me.LabelX78)
        Me.GroupPanel5.Controls.Add(Me.LabelX83)
        Me.GroupPanel5.Controls.Add(Me.LabelX40)
        Me.GroupPanel5.Controls.Add(Me.LabelX77)
        Me.GroupPanel5.Controls.Add(Me.LabelX32)
        Me.GroupPanel5.Controls.Add(Me.LabelX35)
        Me.GroupPanel5.Controls.Add(Me.chkGPS)
        Me.GroupPanel5.Controls.Add(Me.nudTiempoReenvioAlarmaRoturacadena)
        Me.GroupPanel5.Controls.Add(Me.nudMinutoCambioHora)
        Me.GroupPanel5.Controls.Add(Me.nudHoraCambioHora)
        Me.GroupPanel5.Controls.Add(Me.LabelX51)
        Me.GroupPanel5.Controls.Add(Me.LabelX81)
        Me.GroupPanel5.Controls.Add(Me.LabelX79)
        Me.GroupPanel5.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel5.Location = New System.Drawing.Point(308, 8)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(312, 248)
        Me.GroupPanel5.Style.BackColorGradientAngle = 90
        Me.GroupPanel5.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderBottomWidth = 1
        Me.GroupPanel5.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel5.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderLeftWidth = 1
        Me.GroupPanel5.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderRightWidth = 1
        Me.GroupPanel5.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderTopWidth = 1
        Me.GroupPanel5.Style.CornerDiameter = 4
        Me.GroupPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel5.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel5.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.TabIndex = 218
        Me.GroupPanel5.Text = "  GPS  "
        'LabelX85
        Me.LabelX85.AutoSize = True
        Me.LabelX85.BackColor = System.Drawing.Color.Transparent
        Me.LabelX85.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX85.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX85.Location = New System.Drawing.Point(285, 98)
        Me.LabelX85.Name = "LabelX85"
        Me.LabelX85.Size = New System.Drawing.Size(15, 15)
        Me.LabelX85.TabIndex = 14
        Me.LabelX85.Text = "m."
        'LabelX86
        Me.LabelX86.AutoSize = True
        Me.LabelX86.BackColor = System.Drawing.Color.Transparent
        Me.LabelX86.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX86.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX86.Location = New System.Drawing.Point(7, 98)
        Me.LabelX86.Name = "LabelX86"
        Me.LabelX86.Size = New System.Drawing.Size(135, 15)
        Me.LabelX86.TabIndex = 12
        Me.LabelX86.Text = "Maxima variación distancia"
        'nudVariacionDistanciaAlarma
        Me.nudVariacionDistanciaAlarma.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nudVariacionDistanciaAlarma.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudVariacionDistanciaAlarma.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.nudVariacionDistanciaAlarma.Enabled = False
        Resaltador.SetHighlightOnFocus(Me.nudVariacionDistanciaAlarma, True)
        Me.nudVariacionDistanciaAlarma.Location = New System.Drawing.Point(232, 95)
        Me.nudVariacionDistanciaAlarma.MaxValue = 9999
        Me.nudVariacionDistanciaAlarma.MinValue = 0
        Me.nudVariacionDistanciaAlarma.Name = "nudVariacionDistanciaAlarma"
        Me.nudVariacionDistanciaAlarma.ShowUpDown = True
        Me.nudVariacionDistanciaAlarma.Size = New System.Drawing.Size(51, 20)
        Me.nudVariacionDistanciaAlarma.TabIndex = 13
        'cmbMesAtrasoHora
        Me.cmbMesAtrasoHora.DisplayMember = "Text"
        Me.cmbMesAtrasoHora.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbMesAtrasoHora.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMesAtrasoHora.FormattingEnabled = True
        Me.cmbMesAtrasoHora.ItemHeight = 14
        Me.cmbMesAtrasoHora.Location = New System.Drawing.Point(155, 138)
        Me.cmbMesAtrasoHora.Name = "cmbMesAtrasoHora"
        Me.cmbMesAtrasoHora.Size = New System.Drawing.Size(128, 20)
        Me.cmbMesAtrasoHora.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbMesAtrasoHora.TabIndex = 11
        'cmbUnidadesGPS
        Me.cmbUnidadesGPS.DisplayMember = "Text"
        Me.cmbUnidadesGPS.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbUnidadesGPS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUnidadesGPS.Enabled = False
        Me.cmbUnidadesGPS.FormattingEnabled = True
        Resaltador.SetHighlightOnFocus(Me.cmbUnidadesGPS, True)
        Me.cmbUnidadesGPS.ItemHeight = 14
        Me.cmbUnidadesGPS.Location = New System.Drawing.Point(129, 51)
        Me.cmbUnidadesGPS.Name = "cmbUnidadesGPS"
        Me.cmbUnidadesGPS.Size = New System.Drawing.Size(154, 20)
        Me.cmbUnidadesGPS.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbUnidadesGPS.TabIndex = 7
        'LabelX82
        Me.LabelX82.AutoSize = True
        Me.LabelX82.BackColor = System.Drawing.Color.Transparent
        Me.LabelX82.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX82.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX82.Location = New System.Drawing.Point(208, 162)
        Me.LabelX82.Name = "LabelX82"
        Me.LabelX82.Size = New System.Drawing.Size(12, 15)
        Me.LabelX82.TabIndex = 11
        Me.LabelX82.Text = "h."
        'LabelX52
        Me.LabelX52.AutoSize = True
        Me.LabelX52.BackColor = System.Drawing.Color.Transparent
        Me.LabelX52.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX52.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX52.Location = New System.Drawing.Point(285, 76)
        Me.LabelX52.Name = "LabelX52"
        Me.LabelX52.Size = New System.Drawing.Size(23, 15)
        Me.LabelX52.TabIndex = 11
        Me.LabelX52.Text = "min."
        'LabelX80
        Me.LabelX80.AutoSize = True
        Me.LabelX80.BackColor = System.Drawing.Color.Transparent
        Me.LabelX80.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX80.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX80.Location = New System.Drawing.Point(208, 183)
        Me.LabelX80.Name = "LabelX80"
        Me.LabelX80.Size = New System.Drawing.Size(23, 15)
        Me.LabelX80.TabIndex = 11
        Me.LabelX80.Text = "min."
        'nudRadioBorneo
        Me.nudRadioBorneo.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nudRadioBorneo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudRadioBorneo.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.nudRadioBorneo.Enabled = False
        Resaltador.SetHighlightOnFocus(Me.nudRadioBorneo, True)
        Me.nudRadioBorneo.Location = New System.Drawing.Point(130, 29)
        Me.nudRadioBorneo.MaxValue = 999
        Me.nudRadioBorneo.MinValue = 0
        Me.nudRadioBorneo.Name = "nudRadioBorneo"
        Me.nudRadioBorneo.ShowUpDown = True
        Me.nudRadioBorneo.Size = New System.Drawing.Size(51, 20)
        Me.nudRadioBorneo.TabIndex = 6
        'cmbZonaHoraria
        Me.cmbZonaHoraria.DisplayMember = "Text"
        Me.cmbZonaHoraria.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbZonaHoraria.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbZonaHoraria.FormattingEnabled = True
        Me.cmbZonaHoraria.ItemHeight = 14
        Me.cmbZonaHoraria.Location = New System.Drawing.Point(95, 202)
        Me.cmbZonaHoraria.Name = "cmbZonaHoraria"
        Me.cmbZonaHoraria.Size = New System.Drawing.Size(202, 20)
        Me.cmbZonaHoraria.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbZonaHoraria.TabIndex = 11
        'cmbMesAdelantoHora
        Me.cmbMesAdelantoHora.DisplayMember = "Text"
        Me.cmbMesAdelantoHora.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbMesAdelantoHora.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMesAdelantoHora.FormattingEnabled = True
        Resaltador.SetHighlightOnFocus(Me.cmbMesAdelantoHora, True)
        Me.cmbMesAdelantoHora.ItemHeight = 14
        Me.cmbMesAdelantoHora.Location = New System.Drawing.Point(155, 117)
        Me.cmbMesAdelantoHora.Name = "cmbMesAdelantoHora"
        Me.cmbMesAdelantoHora.Size = New System.Drawing.Size(128, 20)
        Me.cmbMesAdelantoHora.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbMesAdelantoHora.TabIndex = 11
        'LabelX78
        Me.LabelX78.AutoSize = True
        Me.LabelX78.BackColor = System.Drawing.Color.Transparent
        Me.LabelX78.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX78.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX78.Location = New System.Drawing.Point(7, 141)
        Me.LabelX78.Name = "LabelX78"
        Me.LabelX78.Size = New System.Drawing.Size(82, 15)
        Me.LabelX78.TabIndex = 10
        Me.LabelX78.Text = "Mes atraso hora"
        'LabelX83
        Me.LabelX83.AutoSize = True
        Me.LabelX83.BackColor = System.Drawing.Color.Transparent
        Me.LabelX83.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX83.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX83.Location = New System.Drawing.Point(7, 203)
        Me.LabelX83.Name = "LabelX83"
        Me.LabelX83.Size = New System.Drawing.Size(65, 15)
        Me.LabelX83.TabIndex = 10
        Me.LabelX83.Text = "Zona horaria"
        'LabelX40
        Me.LabelX40.AutoSize = True
        Me.LabelX40.BackColor = System.Drawing.Color.Transparent
        Me.LabelX40.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX40.Location = New System.Drawing.Point(183, 32)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.Size = New System.Drawing.Size(15, 15)
        Me.LabelX40.TabIndex = 7
        Me.LabelX40.Text = "m."
        'LabelX77
        Me.LabelX77.AutoSize = True
        Me.LabelX77.BackColor = System.Drawing.Color.Transparent
        Me.LabelX77.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX77.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX77.Location = New System.Drawing.Point(7, 120)
        Me.LabelX77.Name = "LabelX77"
        Me.LabelX77.Size = New System.Drawing.Size(93, 15)
        Me.LabelX77.TabIndex = 10
        Me.LabelX77.Text = "Mes adelanto hora"
        'LabelX32
        Me.LabelX32.AutoSize = True
        Me.LabelX32.BackColor = System.Drawing.Color.Transparent
        Me.LabelX32.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Location = New System.Drawing.Point(7, 32)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(84, 15)
        Me.LabelX32.TabIndex = 7
        Me.LabelX32.Text = "Radio de borneo"
        'LabelX35
        Me.LabelX35.AutoSize = True
        Me.LabelX35.BackColor = System.Drawing.Color.Transparent
        Me.LabelX35.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.Location = New System.Drawing.Point(7, 56)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(70, 15)
        Me.LabelX35.TabIndex = 6
        Me.LabelX35.Text = "Formato GPS"
        'chkGPS
        Me.chkGPS.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkGPS.FocusCuesEnabled = False
        Me.chkGPS.Location = New System.Drawing.Point(7, 4)
        Me.chkGPS.Name = "chkGPS"
        Me.chkGPS.Size = New System.Drawing.Size(100, 20)
        Me.chkGPS.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkGPS.TabIndex = 5
        Me.chkGPS.Text = "Módulo GPS"
        'nudTiempoReenvioAlarmaRoturacadena
        Me.nudTiempoReenvioAlarmaRoturacadena.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nudTiempoReenvioAlarmaRoturacadena.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudTiempoReenvioAlarmaRoturacadena.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.nudTiempoReenvioAlarmaRoturacadena.Enabled = False
        Resaltador.SetHighlightOnFocus(Me.nudTiempoReenvioAlarmaRoturacadena, True)
        Me.nudTiempoReenvioAlarmaRoturacadena.Location = New System.Drawing.Point(232, 73)
        Me.nudTiempoReenvioAlarmaRoturacadena.MaxValue = 255
        Me.nudTiempoReenvioAlarmaRoturacadena.MinValue = 0
        Me.nudTiempoReenvioAlarmaRoturacadena.Name = "nudTiempoReenvioAlarmaRoturacadena"
        Me.nudTiempoReenvioAlarmaRoturacadena.ShowUpDown = True
        Me.nudTiempoReenvioAlarmaRoturacadena.Size = New System.Drawing.Size(51, 20)
        Me.nudTiempoReenvioAlarmaRoturacadena.TabIndex = 8
        'nudMinutoCambioHora
        Me.nudMinutoCambioHora.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nudMinutoCambioHora.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudMinutoCambioHora.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.nudMinutoCambioHora.Location = New System.Drawing.Point(155, 180)
        Me.nudMinutoCambioHora.MaxValue = 59
        Me.nudMinutoCambioHora.MinValue = 0
        Me.nudMinutoCambioHora.Name = "nudMinutoCambioHora"
        Me.nudMinutoCambioHora.ShowUpDown = True
        Me.nudMinutoCambioHora.Size = New System.Drawing.Size(51, 20)
        Me.nudMinutoCambioHora.TabIndex = 8
        'nudHoraCambioHora
        Me.nudHoraCambioHora.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nudHoraCambioHora.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudHoraCambioHora.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.nudHoraCambioHora.Location = New System.Drawing.Point(155, 159)
        Me.nudHoraCambioHora.MaxValue = 23
        Me.nudHoraCambioHora.MinValue = 0
        Me.nudHoraCambioHora.Name = "nudHoraCambioHora"
        Me.nudHoraCambioHora.ShowUpDown = True
        Me.nudHoraCambioHora.Size = New System.Drawing.Size(51, 20)
        Me.nudHoraCambioHora.TabIndex = 8
        'LabelX51
        Me.LabelX51.AutoSize = True
        Me.LabelX51.BackColor = System.Drawing.Color.Transparent
        Me.LabelX51.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX51.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX51.Location = New System.Drawing.Point(7, 76)
        Me.LabelX51.Name = "LabelX51"
        Me.LabelX51.Size = New System.Drawing.Size(186, 15)
        Me.LabelX51.TabIndex = 7
        Me.LabelX51.Text = "Tiempo reenvío alarma rotura cadena"
        'LabelX81
        Me.LabelX81.AutoSize = True
        Me.LabelX81.BackColor = System.Drawing.Color.Transparent
        Me.LabelX81.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX81.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX81.Location = New System.Drawing.Point(7, 162)
        Me.LabelX81.Name = "LabelX81"
        Me.LabelX81.Size = New System.Drawing.Size(102, 15)
        Me.LabelX81.TabIndex = 7
        Me.LabelX81.Text = "Hora cambio horario"
        'LabelX79
        Me.LabelX79.AutoSize = True
        Me.LabelX79.BackColor = System.Drawing.Color.Transparent
        Me.LabelX79.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX79.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX79.Location = New System.Drawing.Point(7, 183)
        Me.LabelX79.Name = "LabelX79"
        Me.LabelX79.Size = New System.Drawing.Size(111, 15)
        Me.LabelX79.TabIndex = 7
        Me.LabelX79.Text = "Minuto cambio horario"
        'GroupPanel4
        Me.GroupPanel4.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.ControlDark
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.nudNumeroEstacion)
        Me.GroupPanel4.Controls.Add(Me.LabelX28)
        Me.GroupPanel4.Controls.Add(Me.LabelX91)
        Me.GroupPanel4.Controls.Add(Me.LabelX43)
    End Sub
End Class
