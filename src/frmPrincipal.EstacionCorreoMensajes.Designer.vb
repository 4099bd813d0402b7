Partial Class frmPrincipal
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.GroupPanel4.Controls.Add(Me.LabelX90)
        Me.GroupPanel4.Controls.Add(Me.LabelX47)
        Me.GroupPanel4.Controls.Add(Me.txtVfirmware)
        Me.GroupPanel4.Controls.Add(Me.txtClaveAcceso)
        Me.GroupPanel4.Controls.Add(Me.txtNotas)
        Me.GroupPanel4.Controls.Add(Me.txtVhardware)
        Me.GroupPanel4.Controls.Add(Me.txtClaveAccesoCentroControl)
        Me.GroupPanel4.Controls.Add(Me.txtIdentificadorBaliza)
        Me.GroupPanel4.Controls.Add(Me.LabelX49)
        Me.GroupPanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel4.Location = New System.Drawing.Point(7, 99)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(289, 185)
        '
        '
        '
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderLeftWidth = 1
        Me.GroupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderRightWidth = 1
        Me.GroupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderTopWidth = 1
        Me.GroupPanel4.Style.CornerDiameter = 4
        Me.GroupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel4.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.TabIndex = 214
        Me.GroupPanel4.Text = "  IDENTIFICACIÓN  "
        '
        'nudNumeroEstacion
        '
        '
        '
        '
        Me.nudNumeroEstacion.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nudNumeroEstacion.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudNumeroEstacion.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Resaltador.SetHighlightOnFocus(Me.nudNumeroEstacion, True)
        Me.nudNumeroEstacion.Location = New System.Drawing.Point(78, 25)
        Me.nudNumeroEstacion.MaxValue = 999
        Me.nudNumeroEstacion.MinValue = 0
        Me.nudNumeroEstacion.Name = "nudNumeroEstacion"
        Me.nudNumeroEstacion.ShowUpDown = True
        Me.nudNumeroEstacion.Size = New System.Drawing.Size(107, 20)
        Me.nudNumeroEstacion.TabIndex = 3
        '
        'LabelX28
        '
        Me.LabelX28.AutoSize = True
        Me.LabelX28.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX28.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Location = New System.Drawing.Point(12, 28)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(58, 15)
        Me.LabelX28.TabIndex = 7
        Me.LabelX28.Text = "Nº estación"
        '
        'LabelX91
        '
        Me.LabelX91.AutoSize = True
        Me.LabelX91.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX91.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX91.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX91.Location = New System.Drawing.Point(193, 28)
        Me.LabelX91.Name = "LabelX91"
        Me.LabelX91.Size = New System.Drawing.Size(20, 15)
        Me.LabelX91.TabIndex = 7
        Me.LabelX91.Text = "Fw."
        '
        'LabelX43
        '
        Me.LabelX43.AutoSize = True
        Me.LabelX43.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX43.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.Location = New System.Drawing.Point(12, 70)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(123, 15)
        Me.LabelX43.TabIndex = 7
        Me.LabelX43.Text = "Clave de acceso usuario"
        '
        'LabelX90
        '
        Me.LabelX90.AutoSize = True
        Me.LabelX90.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX90.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX90.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX90.Location = New System.Drawing.Point(193, 8)
        Me.LabelX90.Name = "LabelX90"
        Me.LabelX90.Size = New System.Drawing.Size(21, 15)
        Me.LabelX90.TabIndex = 6
        Me.LabelX90.Text = "Hw."
        '
        'LabelX47
        '
        Me.LabelX47.AutoSize = True
        Me.LabelX47.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX47.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX47.Location = New System.Drawing.Point(12, 8)
        Me.LabelX47.Name = "LabelX47"
        Me.LabelX47.Size = New System.Drawing.Size(63, 15)
        Me.LabelX47.TabIndex = 6
        Me.LabelX47.Text = "Identificador"
        '
        'txtVfirmware
        '
        '
        '
        '
        Me.txtVfirmware.Border.Class = "TextBoxBorder"
        Me.txtVfirmware.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVfirmware.Location = New System.Drawing.Point(218, 25)
        Me.txtVfirmware.Name = "txtVfirmware"
        Me.txtVfirmware.Size = New System.Drawing.Size(58, 20)
        Me.txtVfirmware.TabIndex = 2
        '
        'txtClaveAcceso
        '
        '
        '
        '
        Me.txtClaveAcceso.Border.Class = "TextBoxBorder"
        Me.txtClaveAcceso.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtClaveAcceso, True)
        Me.txtClaveAcceso.Location = New System.Drawing.Point(168, 67)
        Me.txtClaveAcceso.MaxLength = 14
        Me.txtClaveAcceso.Name = "txtClaveAcceso"
        Me.txtClaveAcceso.Size = New System.Drawing.Size(108, 20)
        Me.txtClaveAcceso.TabIndex = 2
        '
        'txtNotas
        '
        '
        '
        '
        Me.txtNotas.Border.Class = "TextBoxBorder"
        Me.txtNotas.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNotas, True)
        Me.txtNotas.Location = New System.Drawing.Point(9, 91)
        Me.txtNotas.MaxLength = 56
        Me.txtNotas.Multiline = True
        Me.txtNotas.Name = "txtNotas"
        Me.txtNotas.Size = New System.Drawing.Size(267, 68)
        Me.txtNotas.TabIndex = 4
        '
        'txtVhardware
        '
        '
        '
        '
        Me.txtVhardware.Border.Class = "TextBoxBorder"
        Me.txtVhardware.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVhardware.Location = New System.Drawing.Point(218, 4)
        Me.txtVhardware.MaxLength = 14
        Me.txtVhardware.Name = "txtVhardware"
        Me.txtVhardware.Size = New System.Drawing.Size(58, 20)
        Me.txtVhardware.TabIndex = 1
        '
        'txtClaveAccesoCentroControl
        '
        '
        '
        '
        Me.txtClaveAccesoCentroControl.Border.Class = "TextBoxBorder"
        Me.txtClaveAccesoCentroControl.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtClaveAccesoCentroControl.Location = New System.Drawing.Point(168, 46)
        Me.txtClaveAccesoCentroControl.MaxLength = 14
        Me.txtClaveAccesoCentroControl.Name = "txtClaveAccesoCentroControl"
        Me.txtClaveAccesoCentroControl.Size = New System.Drawing.Size(108, 20)
        Me.txtClaveAccesoCentroControl.TabIndex = 19
        '
        'txtIdentificadorBaliza
        '
        '
        '
        '
        Me.txtIdentificadorBaliza.Border.Class = "TextBoxBorder"
        Me.txtIdentificadorBaliza.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtIdentificadorBaliza, True)
        Me.txtIdentificadorBaliza.Location = New System.Drawing.Point(78, 4)
        Me.txtIdentificadorBaliza.MaxLength = 14
        Me.txtIdentificadorBaliza.Name = "txtIdentificadorBaliza"
        Me.txtIdentificadorBaliza.Size = New System.Drawing.Size(107, 20)
        Me.txtIdentificadorBaliza.TabIndex = 1
        '
        'LabelX49
        '
        Me.LabelX49.AutoSize = True
        Me.LabelX49.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX49.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX49.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX49.Location = New System.Drawing.Point(12, 49)
        Me.LabelX49.Name = "LabelX49"
        Me.LabelX49.Size = New System.Drawing.Size(138, 15)
        Me.LabelX49.TabIndex = 7
        Me.LabelX49.Text = "Clave acceso centro control"
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.stcIdentificacion
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "  Identificación  "
        '
        'stcMensajes
        '
        Me.stcMensajes.Controls.Add(Me.pnlEmail)
        Me.stcMensajes.Controls.Add(Me.grpMensajes)
        Me.stcMensajes.Controls.Add(Me.grpAlarmas)
        Me.stcMensajes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stcMensajes.Location = New System.Drawing.Point(0, 25)
        Me.stcMensajes.Name = "stcMensajes"
        Me.stcMensajes.Size = New System.Drawing.Size(979, 602)
        Me.stcMensajes.TabIndex = 0
        Me.stcMensajes.TabItem = Me.SuperTabItem2
        '
        'pnlEmail
        '
        Me.pnlEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlEmail.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.pnlEmail.CanvasColor = System.Drawing.SystemColors.ControlDark
        Me.pnlEmail.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.pnlEmail.Controls.Add(Me.btnEnviarConfigXemail)
        Me.pnlEmail.Controls.Add(Me.nudPuertoSMTP)
        Me.pnlEmail.Controls.Add(Me.LabelX71)
        Me.pnlEmail.Controls.Add(Me.LabelX72)
        Me.pnlEmail.Controls.Add(Me.LabelX74)
        Me.pnlEmail.Controls.Add(Me.LabelX75)
        Me.pnlEmail.Controls.Add(Me.LabelX70)
        Me.pnlEmail.Controls.Add(Me.LabelX73)
        Me.pnlEmail.Controls.Add(Me.txtEmailFrom)
        Me.pnlEmail.Controls.Add(Me.txtDestinatarioEmail)
        Me.pnlEmail.Controls.Add(Me.txtFrom)
        Me.pnlEmail.Controls.Add(Me.txtSubject)
        Me.pnlEmail.Controls.Add(Me.txtServidorSMTP)
        Me.pnlEmail.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlEmail.Location = New System.Drawing.Point(8, 448)
        Me.pnlEmail.Name = "pnlEmail"
        Me.pnlEmail.Size = New System.Drawing.Size(966, 125)
        '
        '
        '
        Me.pnlEmail.Style.BackColorGradientAngle = 90
        Me.pnlEmail.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlEmail.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlEmail.Style.BorderBottomWidth = 1
        Me.pnlEmail.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlEmail.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlEmail.Style.BorderLeftWidth = 1
        Me.pnlEmail.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlEmail.Style.BorderRightWidth = 1
        Me.pnlEmail.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlEmail.Style.BorderTopWidth = 1
        Me.pnlEmail.Style.CornerDiameter = 4
        Me.pnlEmail.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnlEmail.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.pnlEmail.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlEmail.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.pnlEmail.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.pnlEmail.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pnlEmail.TabIndex = 13
        Me.pnlEmail.Text = "  ENVIAR CONFIGURACIÓN A DESTINATARIO  "
        Me.pnlEmail.Visible = True
        '
        'btnEnviarConfigXemail
        '
        Me.btnEnviarConfigXemail.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnEnviarConfigXemail.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnEnviarConfigXemail.Location = New System.Drawing.Point(838, 28)
        Me.btnEnviarConfigXemail.Name = "btnEnviarConfigXemail"
        Me.btnEnviarConfigXemail.Size = New System.Drawing.Size(107, 32)
        Me.btnEnviarConfigXemail.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnEnviarConfigXemail.TabIndex = 15
        Me.btnEnviarConfigXemail.Tag = "SEND"
        Me.btnEnviarConfigXemail.Text = "Enviar Email"
        '
        'nudPuertoSMTP
        '
        '
        '
        '
        Me.nudPuertoSMTP.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nudPuertoSMTP.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudPuertoSMTP.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Resaltador.SetHighlightOnFocus(Me.nudPuertoSMTP, True)
        Me.nudPuertoSMTP.Location = New System.Drawing.Point(328, 28)
        Me.nudPuertoSMTP.MaxValue = 999
        Me.nudPuertoSMTP.MinValue = 0
        Me.nudPuertoSMTP.Name = "nudPuertoSMTP"
        Me.nudPuertoSMTP.ShowUpDown = True
        Me.nudPuertoSMTP.Size = New System.Drawing.Size(51, 20)
        Me.nudPuertoSMTP.TabIndex = 8
        Me.nudPuertoSMTP.Value = 587
        '
        'LabelX71
        '
        Me.LabelX71.AutoSize = True
        Me.LabelX71.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX71.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX71.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX71.Location = New System.Drawing.Point(281, 31)
        Me.LabelX71.Name = "LabelX71"
        Me.LabelX71.Size = New System.Drawing.Size(41, 15)
        Me.LabelX71.TabIndex = 7
        Me.LabelX71.Text = "Puerto :"
        '
        'LabelX72
        '
        Me.LabelX72.AutoSize = True
        Me.LabelX72.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX72.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX72.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX72.Location = New System.Drawing.Point(12, 52)
        Me.LabelX72.Name = "LabelX72"
        Me.LabelX72.Size = New System.Drawing.Size(28, 15)
        Me.LabelX72.TabIndex = 6
        Me.LabelX72.Text = "From"
        '
        'LabelX74
        '
        Me.LabelX74.AutoSize = True
        Me.LabelX74.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX74.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX74.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX74.Location = New System.Drawing.Point(13, 83)
        Me.LabelX74.Name = "LabelX74"
        Me.LabelX74.Size = New System.Drawing.Size(55, 15)
        Me.LabelX74.TabIndex = 6
        Me.LabelX74.Text = "Email from"
        '
        'LabelX75
        '
        Me.LabelX75.AutoSize = True
        Me.LabelX75.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX75.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX75.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX75.Location = New System.Drawing.Point(411, 52)
        Me.LabelX75.Name = "LabelX75"
        Me.LabelX75.Size = New System.Drawing.Size(21, 15)
        Me.LabelX75.TabIndex = 6
        Me.LabelX75.Text = "To :"
        '
        'LabelX70
        '
        Me.LabelX70.AutoSize = True
        Me.LabelX70.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX70.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX70.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX70.Location = New System.Drawing.Point(411, 28)
        Me.LabelX70.Name = "LabelX70"
        Me.LabelX70.Size = New System.Drawing.Size(45, 15)
        Me.LabelX70.TabIndex = 6
        Me.LabelX70.Text = "Subject :"
        '
        'LabelX73
        '
        Me.LabelX73.AutoSize = True
        Me.LabelX73.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX73.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX73.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX73.Location = New System.Drawing.Point(13, 31)
        Me.LabelX73.Name = "LabelX73"
        Me.LabelX73.Size = New System.Drawing.Size(77, 15)
        Me.LabelX73.TabIndex = 6
        Me.LabelX73.Text = "Servidor SMTP"
        '
        'txtEmailFrom
        '
        '
        '
        '
        Me.txtEmailFrom.Border.Class = "TextBoxBorder"
        Me.txtEmailFrom.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtEmailFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtEmailFrom, True)
        Me.txtEmailFrom.Location = New System.Drawing.Point(111, 77)
        Me.txtEmailFrom.Name = "txtEmailFrom"
        Me.txtEmailFrom.Size = New System.Drawing.Size(268, 21)
        Me.txtEmailFrom.TabIndex = 4
        Me.txtEmailFrom.Text = "pruebas@correo.example"
        '
        'txtDestinatarioEmail
        '
        '
        '
        '
        Me.txtDestinatarioEmail.Border.Class = "TextBoxBorder"
        Me.txtDestinatarioEmail.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDestinatarioEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtDestinatarioEmail, True)
        Me.txtDestinatarioEmail.Location = New System.Drawing.Point(510, 49)
        Me.txtDestinatarioEmail.Name = "txtDestinatarioEmail"
        Me.txtDestinatarioEmail.Size = New System.Drawing.Size(160, 21)
        Me.txtDestinatarioEmail.TabIndex = 4
        Me.txtDestinatarioEmail.Text = "destinatario@correo.example"
        '
        'txtFrom
        '
        '
        '
        '
        Me.txtFrom.Border.Class = "TextBoxBorder"
        Me.txtFrom.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtFrom, True)
        Me.txtFrom.Location = New System.Drawing.Point(111, 54)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Size = New System.Drawing.Size(268, 21)
        Me.txtFrom.TabIndex = 4
        Me.txtFrom.Text = "Pruebas tellelio"
        '
        'txtSubject
        '
        '
        '
        '
        Me.txtSubject.Border.Class = "TextBoxBorder"
        Me.txtSubject.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSubject.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtSubject, True)
        Me.txtSubject.Location = New System.Drawing.Point(509, 25)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(268, 21)
        Me.txtSubject.TabIndex = 4
        Me.txtSubject.Text = "Prueba MFGSM desde programa"
        '
        'txtServidorSMTP
        '
        '
        '
        '
        Me.txtServidorSMTP.Border.Class = "TextBoxBorder"
        Me.txtServidorSMTP.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtServidorSMTP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtServidorSMTP, True)
        Me.txtServidorSMTP.Location = New System.Drawing.Point(112, 28)
        Me.txtServidorSMTP.Name = "txtServidorSMTP"
        Me.txtServidorSMTP.Size = New System.Drawing.Size(159, 21)
        Me.txtServidorSMTP.TabIndex = 3
        Me.txtServidorSMTP.Text = "smtp.gmail.com"
        '
        'grpMensajes
        '
        Me.grpMensajes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpMensajes.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.grpMensajes.CanvasColor = System.Drawing.SystemColors.ControlDark
        Me.grpMensajes.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.grpMensajes.Controls.Add(Me.LabelX27)
        Me.grpMensajes.Controls.Add(Me.chkNocheDiaCC2)
        Me.grpMensajes.Controls.Add(Me.chkNocheDiaCC1)
        Me.grpMensajes.Controls.Add(Me.tkeDestinatarioAlarmaNocheDia)
        Me.grpMensajes.Controls.Add(Me.chkDiaNocheCC2)
        Me.grpMensajes.Controls.Add(Me.chkDiaNocheCC1)
        Me.grpMensajes.Controls.Add(Me.tkeDestinatarioAlarmaDiaNoche)
        Me.grpMensajes.Controls.Add(Me.LabelX37)
        Me.grpMensajes.Controls.Add(Me.LabelX38)
        Me.grpMensajes.Controls.Add(Me.LabelX39)
        Me.grpMensajes.Controls.Add(Me.txtMensajepasoNocheDia)
        Me.grpMensajes.Controls.Add(Me.txtMensajepasoDiaNoche)
        Me.grpMensajes.DisabledBackColor = System.Drawing.Color.Empty
        Me.grpMensajes.Location = New System.Drawing.Point(8, 313)
        Me.grpMensajes.Name = "grpMensajes"
        Me.grpMensajes.Size = New System.Drawing.Size(966, 125)
        '
        '
        '
        Me.grpMensajes.Style.BackColorGradientAngle = 90
        Me.grpMensajes.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.grpMensajes.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.grpMensajes.Style.BorderBottomWidth = 1
        Me.grpMensajes.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.grpMensajes.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.grpMensajes.Style.BorderLeftWidth = 1
        Me.grpMensajes.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.grpMensajes.Style.BorderRightWidth = 1
        Me.grpMensajes.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.grpMensajes.Style.BorderTopWidth = 1
        Me.grpMensajes.Style.CornerDiameter = 4
        Me.grpMensajes.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.grpMensajes.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.grpMensajes.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.grpMensajes.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.grpMensajes.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.grpMensajes.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.grpMensajes.TabIndex = 13
        Me.grpMensajes.Text = "  MENSAJES  "
        '
        'LabelX27
        '
        Me.LabelX27.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX27.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Location = New System.Drawing.Point(318, 7)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(603, 15)
        Me.LabelX27.TabIndex = 69
        Me.LabelX27.Text = "Destinatarios"
        Me.LabelX27.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'chkNocheDiaCC2
        '
        Me.chkNocheDiaCC2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.chkNocheDiaCC2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkNocheDiaCC2.FocusCuesEnabled = False
        Me.chkNocheDiaCC2.Location = New System.Drawing.Point(944, 48)
        Me.chkNocheDiaCC2.Name = "chkNocheDiaCC2"
        Me.chkNocheDiaCC2.Size = New System.Drawing.Size(20, 23)
        Me.chkNocheDiaCC2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chkNocheDiaCC2.TabIndex = 43
        '
        'chkNocheDiaCC1
        '
        Me.chkNocheDiaCC1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.chkNocheDiaCC1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkNocheDiaCC1.FocusCuesEnabled = False
        Me.chkNocheDiaCC1.Location = New System.Drawing.Point(927, 49)
        Me.chkNocheDiaCC1.Name = "chkNocheDiaCC1"
        Me.chkNocheDiaCC1.Size = New System.Drawing.Size(18, 21)
        Me.chkNocheDiaCC1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chkNocheDiaCC1.TabIndex = 42
        '
        'tkeDestinatarioAlarmaNocheDia
        '
        Me.tkeDestinatarioAlarmaNocheDia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.tkeDestinatarioAlarmaNocheDia.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tkeDestinatarioAlarmaNocheDia.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tkeDestinatarioAlarmaNocheDia.DropDownButtonVisible = True
        Me.Resaltador.SetHighlightOnFocus(Me.tkeDestinatarioAlarmaNocheDia, True)
        Me.tkeDestinatarioAlarmaNocheDia.Location = New System.Drawing.Point(318, 49)
        Me.tkeDestinatarioAlarmaNocheDia.Name = "tkeDestinatarioAlarmaNocheDia"
        Me.tkeDestinatarioAlarmaNocheDia.Separators.Add(";")
        Me.tkeDestinatarioAlarmaNocheDia.Separators.Add(",")
        Me.tkeDestinatarioAlarmaNocheDia.Separators.Add("#")
        Me.tkeDestinatarioAlarmaNocheDia.Size = New System.Drawing.Size(603, 21)
        Me.tkeDestinatarioAlarmaNocheDia.TabIndex = 41
        '
        'SuperValidator1
        '
        Me.SuperValidator1.SetValidator1(Me.tkeDestinatarioAlarmaNocheDia, Me.CustomValidator)
        '
        'chkDiaNocheCC2
        '
        Me.chkDiaNocheCC2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.chkDiaNocheCC2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDiaNocheCC2.FocusCuesEnabled = False
        Me.chkDiaNocheCC2.Location = New System.Drawing.Point(944, 27)
        Me.chkDiaNocheCC2.Name = "chkDiaNocheCC2"
        Me.chkDiaNocheCC2.Size = New System.Drawing.Size(20, 23)
        Me.chkDiaNocheCC2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chkDiaNocheCC2.TabIndex = 40
        '
        'chkDiaNocheCC1
        '
        Me.chkDiaNocheCC1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.chkDiaNocheCC1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDiaNocheCC1.FocusCuesEnabled = False
        Me.chkDiaNocheCC1.Location = New System.Drawing.Point(927, 28)
        Me.chkDiaNocheCC1.Name = "chkDiaNocheCC1"
        Me.chkDiaNocheCC1.Size = New System.Drawing.Size(18, 21)
        Me.chkDiaNocheCC1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chkDiaNocheCC1.TabIndex = 39
        '
        'tkeDestinatarioAlarmaDiaNoche
        '
        Me.tkeDestinatarioAlarmaDiaNoche.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.tkeDestinatarioAlarmaDiaNoche.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tkeDestinatarioAlarmaDiaNoche.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tkeDestinatarioAlarmaDiaNoche.DropDownButtonVisible = True
        Me.Resaltador.SetHighlightOnFocus(Me.tkeDestinatarioAlarmaDiaNoche, True)
        Me.tkeDestinatarioAlarmaDiaNoche.Location = New System.Drawing.Point(318, 28)
        Me.tkeDestinatarioAlarmaDiaNoche.Name = "tkeDestinatarioAlarmaDiaNoche"
        Me.tkeDestinatarioAlarmaDiaNoche.Separators.Add(";")
        Me.tkeDestinatarioAlarmaDiaNoche.Separators.Add(",")
        Me.tkeDestinatarioAlarmaDiaNoche.Separators.Add("#")
        Me.tkeDestinatarioAlarmaDiaNoche.Size = New System.Drawing.Size(603, 21)
        Me.tkeDestinatarioAlarmaDiaNoche.TabIndex = 38
        '
        'SuperValidator1
        '
        Me.SuperValidator1.SetValidator1(Me.tkeDestinatarioAlarmaDiaNoche, Me.CustomValidator)
        '
        'LabelX37
        '
        Me.LabelX37.AutoSize = True
        Me.LabelX37.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX37.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.Location = New System.Drawing.Point(6, 52)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(78, 15)
        Me.LabelX37.TabIndex = 7
        Me.LabelX37.Text = "Paso noche/día"
        '
        'LabelX38
        '
        Me.LabelX38.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX38.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX38.Location = New System.Drawing.Point(112, 7)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(200, 15)
        Me.LabelX38.TabIndex = 6
        Me.LabelX38.Text = "Mensaje"
        Me.LabelX38.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX39
        '
        Me.LabelX39.AutoSize = True
        Me.LabelX39.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX39.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX39.Location = New System.Drawing.Point(6, 31)
        Me.LabelX39.Name = "LabelX39"
        Me.LabelX39.Size = New System.Drawing.Size(78, 15)
        Me.LabelX39.TabIndex = 6
        Me.LabelX39.Text = "Paso día/noche"
        '
        'txtMensajepasoNocheDia
        '
        '
        '
        '
        Me.txtMensajepasoNocheDia.Border.Class = "TextBoxBorder"
        Me.txtMensajepasoNocheDia.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajepasoNocheDia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajepasoNocheDia, True)
        Me.txtMensajepasoNocheDia.Location = New System.Drawing.Point(143, 49)
        Me.txtMensajepasoNocheDia.Name = "txtMensajepasoNocheDia"
        Me.txtMensajepasoNocheDia.Size = New System.Drawing.Size(169, 21)
        Me.txtMensajepasoNocheDia.TabIndex = 4
        '
        'txtMensajepasoDiaNoche
        '
        '
        '
        '
        Me.txtMensajepasoDiaNoche.Border.Class = "TextBoxBorder"
        Me.txtMensajepasoDiaNoche.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajepasoDiaNoche.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajepasoDiaNoche, True)
        Me.txtMensajepasoDiaNoche.Location = New System.Drawing.Point(143, 28)
        Me.txtMensajepasoDiaNoche.Name = "txtMensajepasoDiaNoche"
        Me.txtMensajepasoDiaNoche.Size = New System.Drawing.Size(169, 21)
        Me.txtMensajepasoDiaNoche.TabIndex = 3
        '
        'grpAlarmas
        '
        Me.grpAlarmas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpAlarmas.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.grpAlarmas.CanvasColor = System.Drawing.SystemColors.ControlDark
        Me.grpAlarmas.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.grpAlarmas.Controls.Add(Me.LabelX17)
        Me.grpAlarmas.Controls.Add(Me.LabelX19)
        Me.grpAlarmas.Controls.Add(Me.LabelX20)
        Me.grpAlarmas.Controls.Add(Me.LabelX21)
        Me.grpAlarmas.Controls.Add(Me.LabelX22)
        Me.grpAlarmas.Controls.Add(Me.LabelX23)
        Me.grpAlarmas.Controls.Add(Me.LabelX24)
        Me.grpAlarmas.Controls.Add(Me.LabelX25)
        Me.grpAlarmas.Controls.Add(Me.LabelX26)
        Me.grpAlarmas.Controls.Add(Me.LabelX30)
        Me.grpAlarmas.Controls.Add(Me.LabelX18)
        Me.grpAlarmas.Controls.Add(Me.chkExterna4CC2)
        Me.grpAlarmas.Controls.Add(Me.chkExterna4CC1)
        Me.grpAlarmas.Controls.Add(Me.tkeDestinatarioExterna4)
        Me.grpAlarmas.Controls.Add(Me.chkExterna3CC2)
        Me.grpAlarmas.Controls.Add(Me.chkExterna3CC1)
        Me.grpAlarmas.Controls.Add(Me.tkeDestinatarioExterna3)
        Me.grpAlarmas.Controls.Add(Me.chkExterna2CC2)
        Me.grpAlarmas.Controls.Add(Me.chkExterna2CC1)
        Me.grpAlarmas.Controls.Add(Me.tkeDestinatarioExterna2)
        Me.grpAlarmas.Controls.Add(Me.chkExterna1CC2)
        Me.grpAlarmas.Controls.Add(Me.chkExterna1CC1)
        Me.grpAlarmas.Controls.Add(Me.tkeDestinatarioExterna1)
        Me.grpAlarmas.Controls.Add(Me.chkDestelloErroneoCC2)
        Me.grpAlarmas.Controls.Add(Me.chkDestelloErroneoCC1)
        Me.grpAlarmas.Controls.Add(Me.tkeDestinatarioDestelloErroneo)
        Me.grpAlarmas.Controls.Add(Me.chkFalloDestelladorCC2)
        Me.grpAlarmas.Controls.Add(Me.chkFalloDestelladorCC1)
        Me.grpAlarmas.Controls.Add(Me.tkeDestinatarioFalloDestellador)
        Me.grpAlarmas.Controls.Add(Me.chkIntensidadCoronaCC2)
        Me.grpAlarmas.Controls.Add(Me.chkIntensidadCoronaCC1)
        Me.grpAlarmas.Controls.Add(Me.tkeDestinatarioIntensidadCorona)
        Me.grpAlarmas.Controls.Add(Me.chkLuzApagadaCC2)
        Me.grpAlarmas.Controls.Add(Me.chkLuzApagadaCC1)
        Me.grpAlarmas.Controls.Add(Me.tkeDestinatarioLuzApagada)
        Me.grpAlarmas.Controls.Add(Me.chkBateriaBajaCC2)
        Me.grpAlarmas.Controls.Add(Me.chkBateriaBajaCC1)
        Me.grpAlarmas.Controls.Add(Me.tkeDestinatarioBateriaBaja)
        Me.grpAlarmas.Controls.Add(Me.chkRoturaCadenaCC2)
        Me.grpAlarmas.Controls.Add(Me.chkRoturaCadenaCC1)
        Me.grpAlarmas.Controls.Add(Me.tkeDestinatariosRoturaCadena)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeExterna4INActivo)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeExterna3INActivo)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeExterna2INActivo)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeExterna1INActivo)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeDestelloErroneoINActivo)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeFalloDestelladorINActivo)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeIntensidadCoronaINActivo)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeLuzApagadaINActivo)
        Me.grpAlarmas.Controls.Add(Me.LabelX16)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeBateriabajaINActivo)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeRoturaCadenaINActivo)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeExterna4Activo)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeExterna3Activo)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeExterna2Activo)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeExterna1Activo)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeDestelloErroneoActivo)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeFalloDestelladorActivo)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeIntensidadCoronaActivo)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeLuzApagadaActivo)
        Me.grpAlarmas.Controls.Add(Me.LabelX29)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeBateriabajaActivo)
        Me.grpAlarmas.Controls.Add(Me.txtMensajeRoturaCadenaActivo)
        Me.grpAlarmas.DisabledBackColor = System.Drawing.Color.Empty
        Me.grpAlarmas.Location = New System.Drawing.Point(7, 5)
        Me.grpAlarmas.Name = "grpAlarmas"
        Me.grpAlarmas.Size = New System.Drawing.Size(967, 301)
        '
        '
        '
        Me.grpAlarmas.Style.BackColorGradientAngle = 90
        Me.grpAlarmas.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.grpAlarmas.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.grpAlarmas.Style.BorderBottomWidth = 1
        Me.grpAlarmas.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.grpAlarmas.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.grpAlarmas.Style.BorderLeftWidth = 1
        Me.grpAlarmas.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.grpAlarmas.Style.BorderRightWidth = 1
        Me.grpAlarmas.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.grpAlarmas.Style.BorderTopWidth = 1
        Me.grpAlarmas.Style.CornerDiameter = 4
        Me.grpAlarmas.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.grpAlarmas.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.grpAlarmas.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.grpAlarmas.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.grpAlarmas.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.grpAlarmas.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.grpAlarmas.TabIndex = 11
        Me.grpAlarmas.Text = "  ALARMAS  "
        '
        'LabelX17
        '
        Me.LabelX17.AutoSize = True
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX17.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(7, 220)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(49, 15)
        Me.LabelX17.TabIndex = 16
        Me.LabelX17.Text = "Externa 4"
        '
        'LabelX19
        '
        Me.LabelX19.AutoSize = True
        Me.LabelX19.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX19.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(7, 199)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(49, 15)
        Me.LabelX19.TabIndex = 14
        Me.LabelX19.Text = "Externa 3"
        '
        'LabelX20
        '
        Me.LabelX20.AutoSize = True
        Me.LabelX20.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX20.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Location = New System.Drawing.Point(7, 178)
    End Sub

End Class
