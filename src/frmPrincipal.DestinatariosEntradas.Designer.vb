Partial Class frmPrincipal
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim SuperTabColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabColorTable = New DevComponents.DotNetBar.Rendering.SuperTabColorTable()
        Dim SuperTabLinearGradientColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable = New DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable()
        '
        'txtNombreDestinatario7
        '
        Me.txtNombreDestinatario7.Border.Class = "TextBoxBorder"
        Me.txtNombreDestinatario7.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNombreDestinatario7, True)
        Me.txtNombreDestinatario7.Location = New System.Drawing.Point(107, 154)
        Me.txtNombreDestinatario7.Name = "txtNombreDestinatario7"
        Me.txtNombreDestinatario7.Size = New System.Drawing.Size(117, 20)
        Me.txtNombreDestinatario7.TabIndex = 55
        '
        'txtNombreDestinatario6
        '
        Me.txtNombreDestinatario6.Border.Class = "TextBoxBorder"
        Me.txtNombreDestinatario6.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNombreDestinatario6, True)
        Me.txtNombreDestinatario6.Location = New System.Drawing.Point(107, 133)
        Me.txtNombreDestinatario6.Name = "txtNombreDestinatario6"
        Me.txtNombreDestinatario6.Size = New System.Drawing.Size(117, 20)
        Me.txtNombreDestinatario6.TabIndex = 52
        '
        'txtNombreDestinatario5
        '
        Me.txtNombreDestinatario5.Border.Class = "TextBoxBorder"
        Me.txtNombreDestinatario5.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNombreDestinatario5, True)
        Me.txtNombreDestinatario5.Location = New System.Drawing.Point(107, 112)
        Me.txtNombreDestinatario5.Name = "txtNombreDestinatario5"
        Me.txtNombreDestinatario5.Size = New System.Drawing.Size(117, 20)
        Me.txtNombreDestinatario5.TabIndex = 49
        '
        'txtNombreDestinatario4
        '
        Me.txtNombreDestinatario4.Border.Class = "TextBoxBorder"
        Me.txtNombreDestinatario4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNombreDestinatario4, True)
        Me.txtNombreDestinatario4.Location = New System.Drawing.Point(107, 91)
        Me.txtNombreDestinatario4.Name = "txtNombreDestinatario4"
        Me.txtNombreDestinatario4.Size = New System.Drawing.Size(117, 20)
        Me.txtNombreDestinatario4.TabIndex = 46
        '
        'txtNombreDestinatario3
        '
        Me.txtNombreDestinatario3.Border.Class = "TextBoxBorder"
        Me.txtNombreDestinatario3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNombreDestinatario3, True)
        Me.txtNombreDestinatario3.Location = New System.Drawing.Point(107, 70)
        Me.txtNombreDestinatario3.Name = "txtNombreDestinatario3"
        Me.txtNombreDestinatario3.Size = New System.Drawing.Size(117, 20)
        Me.txtNombreDestinatario3.TabIndex = 43
        '
        'LabelX12
        '
        Me.LabelX12.AutoSize = True
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        Me.LabelX12.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(13, 285)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(48, 15)
        Me.LabelX12.TabIndex = 17
        Me.LabelX12.Text = "Modem 2"
        '
        'LabelX11
        '
        Me.LabelX11.AutoSize = True
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        Me.LabelX11.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(13, 220)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(76, 15)
        Me.LabelX11.TabIndex = 16
        Me.LabelX11.Text = "Destinatario 10"
        '
        'LabelX10
        '
        Me.LabelX10.AutoSize = True
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        Me.LabelX10.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(13, 264)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(48, 15)
        Me.LabelX10.TabIndex = 15
        Me.LabelX10.Text = "Modem 1"
        '
        'LabelX9
        '
        Me.LabelX9.AutoSize = True
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        Me.LabelX9.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(13, 199)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(70, 15)
        Me.LabelX9.TabIndex = 14
        Me.LabelX9.Text = "Destinatario 9"
        '
        'LabelX8
        '
        Me.LabelX8.AutoSize = True
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        Me.LabelX8.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(13, 178)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(70, 15)
        Me.LabelX8.TabIndex = 13
        Me.LabelX8.Text = "Destinatario 8"
        '
        'LabelX7
        '
        Me.LabelX7.AutoSize = True
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        Me.LabelX7.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(13, 157)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(70, 15)
        Me.LabelX7.TabIndex = 12
        Me.LabelX7.Text = "Destinatario 7"
        '
        'LabelX5
        '
        Me.LabelX5.AutoSize = True
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(13, 136)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(70, 15)
        Me.LabelX5.TabIndex = 11
        Me.LabelX5.Text = "Destinatario 6"
        '
        'LabelX4
        '
        Me.LabelX4.AutoSize = True
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        Me.LabelX4.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(13, 115)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(70, 15)
        Me.LabelX4.TabIndex = 10
        Me.LabelX4.Text = "Destinatario 5"
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(13, 94)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(70, 15)
        Me.LabelX3.TabIndex = 9
        Me.LabelX3.Text = "Destinatario 4"
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        Me.LabelX2.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(13, 73)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(70, 15)
        Me.LabelX2.TabIndex = 8
        Me.LabelX2.Text = "Destinatario 3"
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(13, 52)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(70, 15)
        Me.LabelX1.TabIndex = 7
        Me.LabelX1.Text = "Destinatario 2"
        '
        'LabelX15
        '
        Me.LabelX15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        Me.LabelX15.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(338, 7)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(289, 15)
        Me.LabelX15.TabIndex = 6
        Me.LabelX15.Text = "Descripción"
        Me.LabelX15.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX14
        '
        Me.LabelX14.BackColor = System.Drawing.Color.Transparent
        Me.LabelX14.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(222, 7)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(117, 15)
        Me.LabelX14.TabIndex = 6
        Me.LabelX14.Text = "Número"
        Me.LabelX14.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX13
        '
        Me.LabelX13.BackColor = System.Drawing.Color.Transparent
        Me.LabelX13.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Location = New System.Drawing.Point(113, 7)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(108, 15)
        Me.LabelX13.TabIndex = 6
        Me.LabelX13.Text = "Nombre"
        Me.LabelX13.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'labelX6
        '
        Me.labelX6.AutoSize = True
        Me.labelX6.BackColor = System.Drawing.Color.Transparent
        Me.labelX6.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.labelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.labelX6.Location = New System.Drawing.Point(13, 31)
        Me.labelX6.Name = "labelX6"
        Me.labelX6.Size = New System.Drawing.Size(70, 15)
        Me.labelX6.TabIndex = 6
        Me.labelX6.Text = "Destinatario 1"
        '
        'txtNombreDestinatario2
        '
        Me.txtNombreDestinatario2.Border.Class = "TextBoxBorder"
        Me.txtNombreDestinatario2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNombreDestinatario2, True)
        Me.txtNombreDestinatario2.Location = New System.Drawing.Point(107, 49)
        Me.txtNombreDestinatario2.Name = "txtNombreDestinatario2"
        Me.txtNombreDestinatario2.Size = New System.Drawing.Size(117, 20)
        Me.txtNombreDestinatario2.TabIndex = 40
        '
        'txtNombreDestinatario1
        '
        Me.txtNombreDestinatario1.Border.Class = "TextBoxBorder"
        Me.txtNombreDestinatario1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Resaltador.SetHighlightOnFocus(Me.txtNombreDestinatario1, True)
        Me.txtNombreDestinatario1.Location = New System.Drawing.Point(107, 28)
        Me.txtNombreDestinatario1.Name = "txtNombreDestinatario1"
        Me.txtNombreDestinatario1.Size = New System.Drawing.Size(117, 20)
        Me.txtNombreDestinatario1.TabIndex = 37
        '
        'SuperTabControl1
        '
        Me.SuperTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.Controls.Add(Me.stcIdentificacion)
        Me.SuperTabControl1.Controls.Add(Me.stcMensajes)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SuperTabControl1.Location = New System.Drawing.Point(5, 4)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.SuperTabControl1.Size = New System.Drawing.Size(979, 627)
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.TabIndex = 11
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem2, Me.SuperTabItem3})
        SuperTabLinearGradientColorTable1.AdaptiveGradient = New System.Nullable(Of Boolean)(False)
        SuperTabColorTable1.Background = SuperTabLinearGradientColorTable1
        Me.SuperTabControl1.TabStripColor = SuperTabColorTable1
        Me.SuperTabControl1.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.Office2010Attached
        Me.SuperTabControl1.Text = "SuperTabControl1"
        '
        'stcIdentificacion
        '
        Me.stcIdentificacion.Controls.Add(Me.GroupPanel7)
        Me.stcIdentificacion.Controls.Add(Me.GroupPanel6)
        Me.stcIdentificacion.Controls.Add(Me.GroupPanel8)
        Me.stcIdentificacion.Controls.Add(Me.Image1)
        Me.stcIdentificacion.Controls.Add(Me.GroupPanel5)
        Me.stcIdentificacion.Controls.Add(Me.GroupPanel4)
        Me.stcIdentificacion.Controls.Add(Me.groupPanel2)
        Me.stcIdentificacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stcIdentificacion.Location = New System.Drawing.Point(0, 25)
        Me.stcIdentificacion.Name = "stcIdentificacion"
        Me.stcIdentificacion.Size = New System.Drawing.Size(979, 602)
        Me.stcIdentificacion.TabIndex = 1
        Me.stcIdentificacion.TabItem = Me.SuperTabItem1
        '
        'GroupPanel7
        '
        Me.GroupPanel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel7.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel7.CanvasColor = System.Drawing.SystemColors.ControlDark
        Me.GroupPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel7.Controls.Add(Me.nudTiempoS1)
        Me.GroupPanel7.Controls.Add(Me.cmbTipoS1)
        Me.GroupPanel7.Controls.Add(Me.LabelX62)
        Me.GroupPanel7.Controls.Add(Me.LabelX63)
        Me.GroupPanel7.Controls.Add(Me.LabelX67)
        Me.GroupPanel7.Controls.Add(Me.LabelX68)
        Me.GroupPanel7.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel7.Location = New System.Drawing.Point(626, 162)
        Me.GroupPanel7.Name = "GroupPanel7"
        Me.GroupPanel7.Size = New System.Drawing.Size(329, 94)
        Me.GroupPanel7.Style.BackColorGradientAngle = 90
        Me.GroupPanel7.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel7.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderBottomWidth = 1
        Me.GroupPanel7.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel7.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderLeftWidth = 1
        Me.GroupPanel7.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderRightWidth = 1
        Me.GroupPanel7.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderTopWidth = 1
        Me.GroupPanel7.Style.CornerDiameter = 4
        Me.GroupPanel7.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel7.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel7.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel7.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel7.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel7.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel7.TabIndex = 221
        Me.GroupPanel7.Text = "SETUP SALIDAS"
        '
        'nudTiempoS1
        '
        Me.nudTiempoS1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nudTiempoS1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nudTiempoS1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudTiempoS1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Resaltador.SetHighlightOnFocus(Me.nudTiempoS1, True)
        Me.nudTiempoS1.Increment = 1.0R
        Me.nudTiempoS1.Location = New System.Drawing.Point(145, 29)
        Me.nudTiempoS1.MaxValue = 9999.9R
        Me.nudTiempoS1.MinValue = 0R
        Me.nudTiempoS1.Name = "nudTiempoS1"
        Me.nudTiempoS1.ShowUpDown = True
        Me.nudTiempoS1.Size = New System.Drawing.Size(84, 20)
        Me.nudTiempoS1.TabIndex = 18
        '
        'cmbTipoS1
        '
        Me.cmbTipoS1.DisplayMember = "Text"
        Me.cmbTipoS1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbTipoS1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoS1.FormattingEnabled = True
        Me.Resaltador.SetHighlightOnFocus(Me.cmbTipoS1, True)
        Me.cmbTipoS1.ItemHeight = 14
        Me.cmbTipoS1.Location = New System.Drawing.Point(71, 29)
        Me.cmbTipoS1.Name = "cmbTipoS1"
        Me.cmbTipoS1.Size = New System.Drawing.Size(68, 20)
        Me.cmbTipoS1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbTipoS1.TabIndex = 17
        '
        'LabelX62
        '
        Me.LabelX62.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX62.BackColor = System.Drawing.Color.Transparent
        Me.LabelX62.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX62.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX62.Location = New System.Drawing.Point(145, 7)
        Me.LabelX62.Name = "LabelX62"
        Me.LabelX62.Size = New System.Drawing.Size(74, 15)
        Me.LabelX62.TabIndex = 6
        Me.LabelX62.Text = "Tiempo"
        Me.LabelX62.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX63
        '
        Me.LabelX63.BackColor = System.Drawing.Color.Transparent
        Me.LabelX63.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX63.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX63.Location = New System.Drawing.Point(71, 7)
        Me.LabelX63.Name = "LabelX63"
        Me.LabelX63.Size = New System.Drawing.Size(68, 15)
        Me.LabelX63.TabIndex = 6
        Me.LabelX63.Text = "Tipo"
        Me.LabelX63.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX67
        '
        Me.LabelX67.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX67.AutoSize = True
        Me.LabelX67.BackColor = System.Drawing.Color.Transparent
        Me.LabelX67.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX67.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX67.Location = New System.Drawing.Point(235, 31)
        Me.LabelX67.Name = "LabelX67"
        Me.LabelX67.Size = New System.Drawing.Size(11, 15)
        Me.LabelX67.TabIndex = 6
        Me.LabelX67.Text = "s."
        '
        'LabelX68
        '
        Me.LabelX68.AutoSize = True
        Me.LabelX68.BackColor = System.Drawing.Color.Transparent
        Me.LabelX68.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX68.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX68.Location = New System.Drawing.Point(12, 31)
        Me.LabelX68.Name = "LabelX68"
        Me.LabelX68.Size = New System.Drawing.Size(42, 15)
        Me.LabelX68.TabIndex = 6
        Me.LabelX68.Text = "Salida 1"
        '
        'GroupPanel6
        '
        Me.GroupPanel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel6.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel6.CanvasColor = System.Drawing.SystemColors.ControlDark
        Me.GroupPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel6.Controls.Add(Me.LabelX76)
        Me.GroupPanel6.Controls.Add(Me.cmbFuncionalidadEx4)
        Me.GroupPanel6.Controls.Add(Me.cmbFuncionalidadEx3)
        Me.GroupPanel6.Controls.Add(Me.cmbFuncionalidadEx2)
        Me.GroupPanel6.Controls.Add(Me.cmbFuncionalidadEx1)
        Me.GroupPanel6.Controls.Add(Me.nudTiempoE4)
        Me.GroupPanel6.Controls.Add(Me.nudTiempoE3)
        Me.GroupPanel6.Controls.Add(Me.nudTiempoE2)
        Me.GroupPanel6.Controls.Add(Me.nudTiempoE1)
        Me.GroupPanel6.Controls.Add(Me.cmbTipoE4)
        Me.GroupPanel6.Controls.Add(Me.cmbTipoE3)
        Me.GroupPanel6.Controls.Add(Me.cmbTipoE2)
        Me.GroupPanel6.Controls.Add(Me.cmbTipoE1)
        Me.GroupPanel6.Controls.Add(Me.LabelX48)
        Me.GroupPanel6.Controls.Add(Me.LabelX46)
        Me.GroupPanel6.Controls.Add(Me.LabelX45)
        Me.GroupPanel6.Controls.Add(Me.LabelX54)
        Me.GroupPanel6.Controls.Add(Me.LabelX53)
        Me.GroupPanel6.Controls.Add(Me.LabelX58)
        Me.GroupPanel6.Controls.Add(Me.LabelX57)
        Me.GroupPanel6.Controls.Add(Me.LabelX56)
        Me.GroupPanel6.Controls.Add(Me.LabelX55)
        Me.GroupPanel6.Controls.Add(Me.LabelX42)
        Me.GroupPanel6.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel6.Location = New System.Drawing.Point(626, 8)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(329, 148)
        Me.GroupPanel6.Style.BackColorGradientAngle = 90
        Me.GroupPanel6.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel6.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderBottomWidth = 1
        Me.GroupPanel6.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel6.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderLeftWidth = 1
        Me.GroupPanel6.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderRightWidth = 1
        Me.GroupPanel6.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderTopWidth = 1
        Me.GroupPanel6.Style.CornerDiameter = 4
        Me.GroupPanel6.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel6.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel6.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel6.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel6.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel6.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel6.TabIndex = 222
        Me.GroupPanel6.Text = "SETUP ENTRADAS"
        '
        'LabelX76
        '
        Me.LabelX76.BackColor = System.Drawing.Color.Transparent
        Me.LabelX76.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX76.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX76.Location = New System.Drawing.Point(132, 7)
        Me.LabelX76.Name = "LabelX76"
        Me.LabelX76.Size = New System.Drawing.Size(109, 17)
        Me.LabelX76.TabIndex = 21
        Me.LabelX76.Text = "Funcionalidad"
        Me.LabelX76.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'cmbFuncionalidadEx4
        '
        Me.cmbFuncionalidadEx4.DisplayMember = "Text"
        Me.cmbFuncionalidadEx4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbFuncionalidadEx4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFuncionalidadEx4.FormattingEnabled = True
        Me.Resaltador.SetHighlightOnFocus(Me.cmbFuncionalidadEx4, True)
        Me.cmbFuncionalidadEx4.ItemHeight = 14
        Me.cmbFuncionalidadEx4.Location = New System.Drawing.Point(132, 90)
        Me.cmbFuncionalidadEx4.Name = "cmbFuncionalidadEx4"
        Me.cmbFuncionalidadEx4.Size = New System.Drawing.Size(109, 20)
        Me.cmbFuncionalidadEx4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbFuncionalidadEx4.TabIndex = 20
        '
        'cmbFuncionalidadEx3
        '
        Me.cmbFuncionalidadEx3.DisplayMember = "Text"
        Me.cmbFuncionalidadEx3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbFuncionalidadEx3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFuncionalidadEx3.FormattingEnabled = True
        Me.Resaltador.SetHighlightOnFocus(Me.cmbFuncionalidadEx3, True)
        Me.cmbFuncionalidadEx3.ItemHeight = 14
        Me.cmbFuncionalidadEx3.Location = New System.Drawing.Point(132, 70)
        Me.cmbFuncionalidadEx3.Name = "cmbFuncionalidadEx3"
        Me.cmbFuncionalidadEx3.Size = New System.Drawing.Size(109, 20)
        Me.cmbFuncionalidadEx3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbFuncionalidadEx3.TabIndex = 19
        '
        'cmbFuncionalidadEx2
        '
        Me.cmbFuncionalidadEx2.DisplayMember = "Text"
        Me.cmbFuncionalidadEx2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbFuncionalidadEx2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFuncionalidadEx2.FormattingEnabled = True
        Me.Resaltador.SetHighlightOnFocus(Me.cmbFuncionalidadEx2, True)
        Me.cmbFuncionalidadEx2.ItemHeight = 14
        Me.cmbFuncionalidadEx2.Location = New System.Drawing.Point(132, 50)
        Me.cmbFuncionalidadEx2.Name = "cmbFuncionalidadEx2"
        Me.cmbFuncionalidadEx2.Size = New System.Drawing.Size(109, 20)
        Me.cmbFuncionalidadEx2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbFuncionalidadEx2.TabIndex = 18
        '
        'cmbFuncionalidadEx1
        '
        Me.cmbFuncionalidadEx1.DisplayMember = "Text"
        Me.cmbFuncionalidadEx1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbFuncionalidadEx1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFuncionalidadEx1.FormattingEnabled = True
        Me.Resaltador.SetHighlightOnFocus(Me.cmbFuncionalidadEx1, True)
        Me.cmbFuncionalidadEx1.ItemHeight = 14
        Me.cmbFuncionalidadEx1.Location = New System.Drawing.Point(132, 30)
        Me.cmbFuncionalidadEx1.Name = "cmbFuncionalidadEx1"
        Me.cmbFuncionalidadEx1.Size = New System.Drawing.Size(109, 20)
        Me.cmbFuncionalidadEx1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbFuncionalidadEx1.TabIndex = 17
        '
        'nudTiempoE4
        '
        Me.nudTiempoE4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nudTiempoE4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nudTiempoE4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudTiempoE4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Resaltador.SetHighlightOnFocus(Me.nudTiempoE4, True)
        Me.nudTiempoE4.Increment = 1.0R
        Me.nudTiempoE4.Location = New System.Drawing.Point(244, 90)
        Me.nudTiempoE4.MaxValue = 99.9R
        Me.nudTiempoE4.MinValue = 0R
        Me.nudTiempoE4.Name = "nudTiempoE4"
        Me.nudTiempoE4.ShowUpDown = True
        Me.nudTiempoE4.Size = New System.Drawing.Size(68, 20)
        Me.nudTiempoE4.TabIndex = 16
        '
        'nudTiempoE3
        '
        Me.nudTiempoE3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nudTiempoE3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nudTiempoE3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudTiempoE3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Resaltador.SetHighlightOnFocus(Me.nudTiempoE3, True)
        Me.nudTiempoE3.Increment = 1.0R
        Me.nudTiempoE3.Location = New System.Drawing.Point(244, 70)
        Me.nudTiempoE3.MaxValue = 99.9R
        Me.nudTiempoE3.MinValue = 0R
        Me.nudTiempoE3.Name = "nudTiempoE3"
        Me.nudTiempoE3.ShowUpDown = True
        Me.nudTiempoE3.Size = New System.Drawing.Size(68, 20)
        Me.nudTiempoE3.TabIndex = 14
        '
        'nudTiempoE2
        '
        Me.nudTiempoE2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nudTiempoE2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nudTiempoE2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudTiempoE2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Resaltador.SetHighlightOnFocus(Me.nudTiempoE2, True)
        Me.nudTiempoE2.Increment = 1.0R
        Me.nudTiempoE2.Location = New System.Drawing.Point(244, 50)
        Me.nudTiempoE2.MaxValue = 99.9R
        Me.nudTiempoE2.MinValue = 0R
        Me.nudTiempoE2.Name = "nudTiempoE2"
        Me.nudTiempoE2.ShowUpDown = True
        Me.nudTiempoE2.Size = New System.Drawing.Size(68, 20)
        Me.nudTiempoE2.TabIndex = 12
        '
        'nudTiempoE1
        '
        Me.nudTiempoE1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nudTiempoE1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nudTiempoE1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nudTiempoE1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Resaltador.SetHighlightOnFocus(Me.nudTiempoE1, True)
        Me.nudTiempoE1.Increment = 1.0R
        Me.nudTiempoE1.Location = New System.Drawing.Point(244, 30)
        Me.nudTiempoE1.MaxValue = 99.9R
        Me.nudTiempoE1.MinValue = 0R
        Me.nudTiempoE1.Name = "nudTiempoE1"
        Me.nudTiempoE1.ShowUpDown = True
        Me.nudTiempoE1.Size = New System.Drawing.Size(68, 20)
        Me.nudTiempoE1.TabIndex = 10
        '
        'cmbTipoE4
        '
        Me.cmbTipoE4.DisplayMember = "Text"
        Me.cmbTipoE4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbTipoE4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoE4.FormattingEnabled = True
        Me.Resaltador.SetHighlightOnFocus(Me.cmbTipoE4, True)
        Me.cmbTipoE4.ItemHeight = 14
        Me.cmbTipoE4.Location = New System.Drawing.Point(61, 90)
        Me.cmbTipoE4.Name = "cmbTipoE4"
        Me.cmbTipoE4.Size = New System.Drawing.Size(68, 20)
        Me.cmbTipoE4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbTipoE4.TabIndex = 15
        '
        'cmbTipoE3
        '
        Me.cmbTipoE3.DisplayMember = "Text"
        Me.cmbTipoE3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbTipoE3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoE3.FormattingEnabled = True
        Me.Resaltador.SetHighlightOnFocus(Me.cmbTipoE3, True)
        Me.cmbTipoE3.ItemHeight = 14
        Me.cmbTipoE3.Location = New System.Drawing.Point(61, 70)
        Me.cmbTipoE3.Name = "cmbTipoE3"
        Me.cmbTipoE3.Size = New System.Drawing.Size(68, 20)
        Me.cmbTipoE3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbTipoE3.TabIndex = 13
        '
        'cmbTipoE2
        '
        Me.cmbTipoE2.DisplayMember = "Text"
        Me.cmbTipoE2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbTipoE2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoE2.FormattingEnabled = True
        Me.Resaltador.SetHighlightOnFocus(Me.cmbTipoE2, True)
        Me.cmbTipoE2.ItemHeight = 14
        Me.cmbTipoE2.Location = New System.Drawing.Point(61, 50)
        Me.cmbTipoE2.Name = "cmbTipoE2"
        Me.cmbTipoE2.Size = New System.Drawing.Size(68, 20)
        Me.cmbTipoE2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbTipoE2.TabIndex = 11
        '
        'cmbTipoE1
        '
        Me.cmbTipoE1.DisplayMember = "Text"
        Me.cmbTipoE1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbTipoE1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoE1.FormattingEnabled = True
        Me.Resaltador.SetHighlightOnFocus(Me.cmbTipoE1, True)
        Me.cmbTipoE1.ItemHeight = 14
        Me.cmbTipoE1.Location = New System.Drawing.Point(61, 30)
        Me.cmbTipoE1.Name = "cmbTipoE1"
        Me.cmbTipoE1.Size = New System.Drawing.Size(68, 20)
        Me.cmbTipoE1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbTipoE1.TabIndex = 9
        '
        'LabelX48
        '
        Me.LabelX48.AutoSize = True
        Me.LabelX48.BackColor = System.Drawing.Color.Transparent
        Me.LabelX48.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX48.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX48.Location = New System.Drawing.Point(2, 93)
        Me.LabelX48.Name = "LabelX48"
        Me.LabelX48.Size = New System.Drawing.Size(49, 15)
        Me.LabelX48.TabIndex = 6
        Me.LabelX48.Text = "Externa 4"
        '
        'LabelX46
        '
        Me.LabelX46.AutoSize = True
        Me.LabelX46.BackColor = System.Drawing.Color.Transparent
        Me.LabelX46.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX46.Location = New System.Drawing.Point(2, 73)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.Size = New System.Drawing.Size(49, 15)
        Me.LabelX46.TabIndex = 6
        Me.LabelX46.Text = "Externa 3"
        '
        'LabelX45
        '
        Me.LabelX45.AutoSize = True
        Me.LabelX45.BackColor = System.Drawing.Color.Transparent
        Me.LabelX45.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX45.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX45.Location = New System.Drawing.Point(2, 53)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.Size = New System.Drawing.Size(49, 15)
        Me.LabelX45.TabIndex = 6
        Me.LabelX45.Text = "Externa 2"
        '
        'LabelX54
        '
        Me.LabelX54.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX54.BackColor = System.Drawing.Color.Transparent
        Me.LabelX54.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX54.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX54.Location = New System.Drawing.Point(220, 8)
        Me.LabelX54.Name = "LabelX54"
        Me.LabelX54.Size = New System.Drawing.Size(74, 15)
        Me.LabelX54.TabIndex = 6
        Me.LabelX54.Text = "Tiempo"
        Me.LabelX54.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX53
        '
        Me.LabelX53.BackColor = System.Drawing.Color.Transparent
        Me.LabelX53.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX53.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX53.Location = New System.Drawing.Point(59, 7)
        Me.LabelX53.Name = "LabelX53"
        Me.LabelX53.Size = New System.Drawing.Size(68, 15)
        Me.LabelX53.TabIndex = 6
        Me.LabelX53.Text = "Tipo"
        Me.LabelX53.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX58
        '
        Me.LabelX58.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX58.AutoSize = True
        Me.LabelX58.BackColor = System.Drawing.Color.Transparent
        Me.LabelX58.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX58.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX58.Location = New System.Drawing.Point(313, 93)
        Me.LabelX58.Name = "LabelX58"
        Me.LabelX58.Size = New System.Drawing.Size(11, 15)
        Me.LabelX58.TabIndex = 6
        Me.LabelX58.Text = "s."
        '
        'LabelX57
        '
        Me.LabelX57.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX57.AutoSize = True
        Me.LabelX57.BackColor = System.Drawing.Color.Transparent
        Me.LabelX57.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX57.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX57.Location = New System.Drawing.Point(313, 73)
        Me.LabelX57.Name = "LabelX57"
        Me.LabelX57.Size = New System.Drawing.Size(11, 15)
        Me.LabelX57.TabIndex = 6
        Me.LabelX57.Text = "s."
        '
        'LabelX56
        '
        Me.LabelX56.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX56.AutoSize = True
        Me.LabelX56.BackColor = System.Drawing.Color.Transparent
        Me.LabelX56.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX56.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX56.Location = New System.Drawing.Point(313, 53)
        Me.LabelX56.Name = "LabelX56"
        Me.LabelX56.Size = New System.Drawing.Size(11, 15)
        Me.LabelX56.TabIndex = 6
        Me.LabelX56.Text = "s."
        '
        'LabelX55
        '
        Me.LabelX55.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX55.AutoSize = True
        Me.LabelX55.BackColor = System.Drawing.Color.Transparent
        Me.LabelX55.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX55.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX55.Location = New System.Drawing.Point(313, 33)
        Me.LabelX55.Name = "LabelX55"
        Me.LabelX55.Size = New System.Drawing.Size(11, 15)
        Me.LabelX55.TabIndex = 6
        Me.LabelX55.Text = "s."
        '
        'LabelX42
        '
        Me.LabelX42.AutoSize = True
        Me.LabelX42.BackColor = System.Drawing.Color.Transparent
        Me.LabelX42.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LabelX42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX42.Location = New System.Drawing.Point(2, 33)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(49, 15)
        Me.LabelX42.TabIndex = 6
        Me.LabelX42.Text = "Externa 1"
        '
        'GroupPanel8
        '
        Me.GroupPanel8.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
