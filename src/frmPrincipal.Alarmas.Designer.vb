Partial Class frmPrincipal
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(49, 15)
        Me.LabelX20.TabIndex = 13
        Me.LabelX20.Text = "Externa 2"
        '
        'LabelX21
        '
        Me.LabelX21.AutoSize = True
        Me.LabelX21.BackColor = System.Drawing.Color.Transparent
        Me.LabelX21.BackgroundStyle.BackColorSchemePart = CType(51, DevComponents.DotNetBar.eColorSchemePart)
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Location = New System.Drawing.Point(7, 157)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(49, 15)
        Me.LabelX21.TabIndex = 12
        Me.LabelX21.Text = "Externa 1"
        '
        'LabelX22
        '
        Me.LabelX22.AutoSize = True
        Me.LabelX22.BackColor = System.Drawing.Color.Transparent
        Me.LabelX22.BackgroundStyle.BackColorSchemePart = CType(51, DevComponents.DotNetBar.eColorSchemePart)
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Location = New System.Drawing.Point(7, 136)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(83, 15)
        Me.LabelX22.TabIndex = 11
        Me.LabelX22.Text = "Destello erróneo"
        '
        'LabelX23
        '
        Me.LabelX23.AutoSize = True
        Me.LabelX23.BackColor = System.Drawing.Color.Transparent
        Me.LabelX23.BackgroundStyle.BackColorSchemePart = CType(51, DevComponents.DotNetBar.eColorSchemePart)
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(7, 115)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(83, 15)
        Me.LabelX23.TabIndex = 10
        Me.LabelX23.Text = "Fallo destellador"
        '
        'LabelX24
        '
        Me.LabelX24.AutoSize = True
        Me.LabelX24.BackColor = System.Drawing.Color.Transparent
        Me.LabelX24.BackgroundStyle.BackColorSchemePart = CType(51, DevComponents.DotNetBar.eColorSchemePart)
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Location = New System.Drawing.Point(7, 94)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(90, 15)
        Me.LabelX24.TabIndex = 9
        Me.LabelX24.Text = "Intensidad corona"
        '
        'LabelX25
        '
        Me.LabelX25.AutoSize = True
        Me.LabelX25.BackColor = System.Drawing.Color.Transparent
        Me.LabelX25.BackgroundStyle.BackColorSchemePart = CType(51, DevComponents.DotNetBar.eColorSchemePart)
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Location = New System.Drawing.Point(7, 73)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(66, 15)
        Me.LabelX25.TabIndex = 8
        Me.LabelX25.Text = "Luz apagada"
        '
        'LabelX26
        '
        Me.LabelX26.AutoSize = True
        Me.LabelX26.BackColor = System.Drawing.Color.Transparent
        Me.LabelX26.BackgroundStyle.BackColorSchemePart = CType(51, DevComponents.DotNetBar.eColorSchemePart)
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Location = New System.Drawing.Point(7, 52)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(61, 15)
        Me.LabelX26.TabIndex = 7
        Me.LabelX26.Text = "Batería baja"
        '
        'LabelX30
        '
        Me.LabelX30.AutoSize = True
        Me.LabelX30.BackColor = System.Drawing.Color.Transparent
        Me.LabelX30.BackgroundStyle.BackColorSchemePart = CType(51, DevComponents.DotNetBar.eColorSchemePart)
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Location = New System.Drawing.Point(7, 31)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(75, 15)
        Me.LabelX30.TabIndex = 6
        Me.LabelX30.Text = "Rotura cadena"
        '
        'LabelX18
        '
        Me.LabelX18.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.LabelX18.BackColor = System.Drawing.Color.Transparent
        Me.LabelX18.BackgroundStyle.BackColorSchemePart = CType(51, DevComponents.DotNetBar.eColorSchemePart)
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Location = New System.Drawing.Point(510, 7)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(411, 15)
        Me.LabelX18.TabIndex = 68
        Me.LabelX18.Text = "Destinatarios"
        Me.LabelX18.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'chkExterna4CC2
        '
        Me.chkExterna4CC2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkExterna4CC2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkExterna4CC2.FocusCuesEnabled = False
        Me.chkExterna4CC2.Location = New System.Drawing.Point(944, 216)
        Me.chkExterna4CC2.Name = "chkExterna4CC2"
        Me.chkExterna4CC2.Size = New System.Drawing.Size(20, 23)
        Me.chkExterna4CC2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkExterna4CC2.TabIndex = 67
        '
        'chkExterna4CC1
        '
        Me.chkExterna4CC1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkExterna4CC1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkExterna4CC1.FocusCuesEnabled = False
        Me.chkExterna4CC1.Location = New System.Drawing.Point(927, 217)
        Me.chkExterna4CC1.Name = "chkExterna4CC1"
        Me.chkExterna4CC1.Size = New System.Drawing.Size(18, 21)
        Me.chkExterna4CC1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkExterna4CC1.TabIndex = 66
        '
        'tkeDestinatarioExterna4
        '
        Me.tkeDestinatarioExterna4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tkeDestinatarioExterna4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tkeDestinatarioExterna4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tkeDestinatarioExterna4.DropDownButtonVisible = True
        Me.Resaltador.SetHighlightOnFocus(Me.tkeDestinatarioExterna4, True)
        Me.tkeDestinatarioExterna4.Location = New System.Drawing.Point(510, 217)
        Me.tkeDestinatarioExterna4.Name = "tkeDestinatarioExterna4"
        Me.tkeDestinatarioExterna4.Separators.Add(";")
        Me.tkeDestinatarioExterna4.Separators.Add(",")
        Me.tkeDestinatarioExterna4.Separators.Add("#")
        Me.tkeDestinatarioExterna4.Size = New System.Drawing.Size(411, 21)
        Me.tkeDestinatarioExterna4.TabIndex = 65
        Me.SuperValidator1.SetValidator1(Me.tkeDestinatarioExterna4, Me.CustomValidator)
        '
        'chkExterna3CC2
        '
        Me.chkExterna3CC2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkExterna3CC2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkExterna3CC2.FocusCuesEnabled = False
        Me.chkExterna3CC2.Location = New System.Drawing.Point(944, 195)
        Me.chkExterna3CC2.Name = "chkExterna3CC2"
        Me.chkExterna3CC2.Size = New System.Drawing.Size(20, 23)
        Me.chkExterna3CC2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkExterna3CC2.TabIndex = 64
        '
        'chkExterna3CC1
        '
        Me.chkExterna3CC1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkExterna3CC1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkExterna3CC1.FocusCuesEnabled = False
        Me.chkExterna3CC1.Location = New System.Drawing.Point(927, 196)
        Me.chkExterna3CC1.Name = "chkExterna3CC1"
        Me.chkExterna3CC1.Size = New System.Drawing.Size(18, 21)
        Me.chkExterna3CC1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkExterna3CC1.TabIndex = 63
        '
        'tkeDestinatarioExterna3
        '
        Me.tkeDestinatarioExterna3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tkeDestinatarioExterna3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tkeDestinatarioExterna3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tkeDestinatarioExterna3.DropDownButtonVisible = True
        Me.Resaltador.SetHighlightOnFocus(Me.tkeDestinatarioExterna3, True)
        Me.tkeDestinatarioExterna3.Location = New System.Drawing.Point(510, 196)
        Me.tkeDestinatarioExterna3.Name = "tkeDestinatarioExterna3"
        Me.tkeDestinatarioExterna3.Separators.Add(";")
        Me.tkeDestinatarioExterna3.Separators.Add(",")
        Me.tkeDestinatarioExterna3.Separators.Add("#")
        Me.tkeDestinatarioExterna3.Size = New System.Drawing.Size(411, 21)
        Me.tkeDestinatarioExterna3.TabIndex = 62
        Me.SuperValidator1.SetValidator1(Me.tkeDestinatarioExterna3, Me.CustomValidator)
        '
        'chkExterna2CC2
        '
        Me.chkExterna2CC2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkExterna2CC2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkExterna2CC2.FocusCuesEnabled = False
        Me.chkExterna2CC2.Location = New System.Drawing.Point(944, 174)
        Me.chkExterna2CC2.Name = "chkExterna2CC2"
        Me.chkExterna2CC2.Size = New System.Drawing.Size(20, 23)
        Me.chkExterna2CC2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkExterna2CC2.TabIndex = 61
        '
        'chkExterna2CC1
        '
        Me.chkExterna2CC1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkExterna2CC1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkExterna2CC1.FocusCuesEnabled = False
        Me.chkExterna2CC1.Location = New System.Drawing.Point(927, 175)
        Me.chkExterna2CC1.Name = "chkExterna2CC1"
        Me.chkExterna2CC1.Size = New System.Drawing.Size(18, 21)
        Me.chkExterna2CC1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkExterna2CC1.TabIndex = 60
        '
        'tkeDestinatarioExterna2
        '
        Me.tkeDestinatarioExterna2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tkeDestinatarioExterna2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tkeDestinatarioExterna2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tkeDestinatarioExterna2.DropDownButtonVisible = True
        Me.Resaltador.SetHighlightOnFocus(Me.tkeDestinatarioExterna2, True)
        Me.tkeDestinatarioExterna2.Location = New System.Drawing.Point(510, 175)
        Me.tkeDestinatarioExterna2.Name = "tkeDestinatarioExterna2"
        Me.tkeDestinatarioExterna2.Separators.Add(";")
        Me.tkeDestinatarioExterna2.Separators.Add(",")
        Me.tkeDestinatarioExterna2.Separators.Add("#")
        Me.tkeDestinatarioExterna2.Size = New System.Drawing.Size(411, 21)
        Me.tkeDestinatarioExterna2.TabIndex = 59
        Me.SuperValidator1.SetValidator1(Me.tkeDestinatarioExterna2, Me.CustomValidator)
        '
        'chkExterna1CC2
        '
        Me.chkExterna1CC2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkExterna1CC2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkExterna1CC2.FocusCuesEnabled = False
        Me.chkExterna1CC2.Location = New System.Drawing.Point(944, 153)
        Me.chkExterna1CC2.Name = "chkExterna1CC2"
        Me.chkExterna1CC2.Size = New System.Drawing.Size(20, 23)
        Me.chkExterna1CC2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkExterna1CC2.TabIndex = 58
        '
        'chkExterna1CC1
        '
        Me.chkExterna1CC1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkExterna1CC1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkExterna1CC1.FocusCuesEnabled = False
        Me.chkExterna1CC1.Location = New System.Drawing.Point(927, 154)
        Me.chkExterna1CC1.Name = "chkExterna1CC1"
        Me.chkExterna1CC1.Size = New System.Drawing.Size(18, 21)
        Me.chkExterna1CC1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkExterna1CC1.TabIndex = 57
        '
        'tkeDestinatarioExterna1
        '
        Me.tkeDestinatarioExterna1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tkeDestinatarioExterna1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tkeDestinatarioExterna1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tkeDestinatarioExterna1.DropDownButtonVisible = True
        Me.Resaltador.SetHighlightOnFocus(Me.tkeDestinatarioExterna1, True)
        Me.tkeDestinatarioExterna1.Location = New System.Drawing.Point(510, 154)
        Me.tkeDestinatarioExterna1.Name = "tkeDestinatarioExterna1"
        Me.tkeDestinatarioExterna1.Separators.Add(";")
        Me.tkeDestinatarioExterna1.Separators.Add(",")
        Me.tkeDestinatarioExterna1.Separators.Add("#")
        Me.tkeDestinatarioExterna1.Size = New System.Drawing.Size(411, 21)
        Me.tkeDestinatarioExterna1.TabIndex = 56
        Me.SuperValidator1.SetValidator1(Me.tkeDestinatarioExterna1, Me.CustomValidator)
        '
        'chkDestelloErroneoCC2
        '
        Me.chkDestelloErroneoCC2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkDestelloErroneoCC2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDestelloErroneoCC2.FocusCuesEnabled = False
        Me.chkDestelloErroneoCC2.Location = New System.Drawing.Point(944, 132)
        Me.chkDestelloErroneoCC2.Name = "chkDestelloErroneoCC2"
        Me.chkDestelloErroneoCC2.Size = New System.Drawing.Size(20, 23)
        Me.chkDestelloErroneoCC2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkDestelloErroneoCC2.TabIndex = 55
        '
        'chkDestelloErroneoCC1
        '
        Me.chkDestelloErroneoCC1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkDestelloErroneoCC1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDestelloErroneoCC1.FocusCuesEnabled = False
        Me.chkDestelloErroneoCC1.Location = New System.Drawing.Point(927, 133)
        Me.chkDestelloErroneoCC1.Name = "chkDestelloErroneoCC1"
        Me.chkDestelloErroneoCC1.Size = New System.Drawing.Size(18, 21)
        Me.chkDestelloErroneoCC1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkDestelloErroneoCC1.TabIndex = 54
        '
        'tkeDestinatarioDestelloErroneo
        '
        Me.tkeDestinatarioDestelloErroneo.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tkeDestinatarioDestelloErroneo.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tkeDestinatarioDestelloErroneo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tkeDestinatarioDestelloErroneo.DropDownButtonVisible = True
        Me.Resaltador.SetHighlightOnFocus(Me.tkeDestinatarioDestelloErroneo, True)
        Me.tkeDestinatarioDestelloErroneo.Location = New System.Drawing.Point(510, 133)
        Me.tkeDestinatarioDestelloErroneo.Name = "tkeDestinatarioDestelloErroneo"
        Me.tkeDestinatarioDestelloErroneo.Separators.Add(";")
        Me.tkeDestinatarioDestelloErroneo.Separators.Add(",")
        Me.tkeDestinatarioDestelloErroneo.Separators.Add("#")
        Me.tkeDestinatarioDestelloErroneo.Size = New System.Drawing.Size(411, 21)
        Me.tkeDestinatarioDestelloErroneo.TabIndex = 53
        Me.SuperValidator1.SetValidator1(Me.tkeDestinatarioDestelloErroneo, Me.CustomValidator)
        '
        'chkFalloDestelladorCC2
        '
        Me.chkFalloDestelladorCC2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkFalloDestelladorCC2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkFalloDestelladorCC2.FocusCuesEnabled = False
        Me.chkFalloDestelladorCC2.Location = New System.Drawing.Point(944, 111)
        Me.chkFalloDestelladorCC2.Name = "chkFalloDestelladorCC2"
        Me.chkFalloDestelladorCC2.Size = New System.Drawing.Size(20, 23)
        Me.chkFalloDestelladorCC2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkFalloDestelladorCC2.TabIndex = 52
        '
        'chkFalloDestelladorCC1
        '
        Me.chkFalloDestelladorCC1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkFalloDestelladorCC1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkFalloDestelladorCC1.FocusCuesEnabled = False
        Me.chkFalloDestelladorCC1.Location = New System.Drawing.Point(927, 112)
        Me.chkFalloDestelladorCC1.Name = "chkFalloDestelladorCC1"
        Me.chkFalloDestelladorCC1.Size = New System.Drawing.Size(18, 21)
        Me.chkFalloDestelladorCC1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkFalloDestelladorCC1.TabIndex = 51
        '
        'tkeDestinatarioFalloDestellador
        '
        Me.tkeDestinatarioFalloDestellador.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tkeDestinatarioFalloDestellador.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tkeDestinatarioFalloDestellador.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tkeDestinatarioFalloDestellador.DropDownButtonVisible = True
        Me.Resaltador.SetHighlightOnFocus(Me.tkeDestinatarioFalloDestellador, True)
        Me.tkeDestinatarioFalloDestellador.Location = New System.Drawing.Point(510, 112)
        Me.tkeDestinatarioFalloDestellador.Name = "tkeDestinatarioFalloDestellador"
        Me.tkeDestinatarioFalloDestellador.Separators.Add(";")
        Me.tkeDestinatarioFalloDestellador.Separators.Add(",")
        Me.tkeDestinatarioFalloDestellador.Separators.Add("#")
        Me.tkeDestinatarioFalloDestellador.Size = New System.Drawing.Size(411, 21)
        Me.tkeDestinatarioFalloDestellador.TabIndex = 50
        Me.SuperValidator1.SetValidator1(Me.tkeDestinatarioFalloDestellador, Me.CustomValidator)
        '
        'chkIntensidadCoronaCC2
        '
        Me.chkIntensidadCoronaCC2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkIntensidadCoronaCC2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkIntensidadCoronaCC2.FocusCuesEnabled = False
        Me.chkIntensidadCoronaCC2.Location = New System.Drawing.Point(944, 90)
        Me.chkIntensidadCoronaCC2.Name = "chkIntensidadCoronaCC2"
        Me.chkIntensidadCoronaCC2.Size = New System.Drawing.Size(20, 23)
        Me.chkIntensidadCoronaCC2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkIntensidadCoronaCC2.TabIndex = 49
        '
        'chkIntensidadCoronaCC1
        '
        Me.chkIntensidadCoronaCC1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkIntensidadCoronaCC1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkIntensidadCoronaCC1.FocusCuesEnabled = False
        Me.chkIntensidadCoronaCC1.Location = New System.Drawing.Point(927, 91)
        Me.chkIntensidadCoronaCC1.Name = "chkIntensidadCoronaCC1"
        Me.chkIntensidadCoronaCC1.Size = New System.Drawing.Size(18, 21)
        Me.chkIntensidadCoronaCC1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkIntensidadCoronaCC1.TabIndex = 48
        '
        'tkeDestinatarioIntensidadCorona
        '
        Me.tkeDestinatarioIntensidadCorona.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tkeDestinatarioIntensidadCorona.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tkeDestinatarioIntensidadCorona.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tkeDestinatarioIntensidadCorona.DropDownButtonVisible = True
        Me.Resaltador.SetHighlightOnFocus(Me.tkeDestinatarioIntensidadCorona, True)
        Me.tkeDestinatarioIntensidadCorona.Location = New System.Drawing.Point(510, 91)
        Me.tkeDestinatarioIntensidadCorona.Name = "tkeDestinatarioIntensidadCorona"
        Me.tkeDestinatarioIntensidadCorona.Separators.Add(";")
        Me.tkeDestinatarioIntensidadCorona.Separators.Add(",")
        Me.tkeDestinatarioIntensidadCorona.Separators.Add("#")
        Me.tkeDestinatarioIntensidadCorona.Size = New System.Drawing.Size(411, 21)
        Me.tkeDestinatarioIntensidadCorona.TabIndex = 47
        Me.SuperValidator1.SetValidator1(Me.tkeDestinatarioIntensidadCorona, Me.CustomValidator)
        '
        'chkLuzApagadaCC2
        '
        Me.chkLuzApagadaCC2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkLuzApagadaCC2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkLuzApagadaCC2.FocusCuesEnabled = False
        Me.chkLuzApagadaCC2.Location = New System.Drawing.Point(944, 69)
        Me.chkLuzApagadaCC2.Name = "chkLuzApagadaCC2"
        Me.chkLuzApagadaCC2.Size = New System.Drawing.Size(20, 23)
        Me.chkLuzApagadaCC2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkLuzApagadaCC2.TabIndex = 46
        '
        'chkLuzApagadaCC1
        '
        Me.chkLuzApagadaCC1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkLuzApagadaCC1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkLuzApagadaCC1.FocusCuesEnabled = False
        Me.chkLuzApagadaCC1.Location = New System.Drawing.Point(927, 70)
        Me.chkLuzApagadaCC1.Name = "chkLuzApagadaCC1"
        Me.chkLuzApagadaCC1.Size = New System.Drawing.Size(18, 21)
        Me.chkLuzApagadaCC1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkLuzApagadaCC1.TabIndex = 45
        '
        'tkeDestinatarioLuzApagada
        '
        Me.tkeDestinatarioLuzApagada.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tkeDestinatarioLuzApagada.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tkeDestinatarioLuzApagada.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tkeDestinatarioLuzApagada.DropDownButtonVisible = True
        Me.Resaltador.SetHighlightOnFocus(Me.tkeDestinatarioLuzApagada, True)
        Me.tkeDestinatarioLuzApagada.Location = New System.Drawing.Point(510, 70)
        Me.tkeDestinatarioLuzApagada.Name = "tkeDestinatarioLuzApagada"
        Me.tkeDestinatarioLuzApagada.Separators.Add(";")
        Me.tkeDestinatarioLuzApagada.Separators.Add(",")
        Me.tkeDestinatarioLuzApagada.Separators.Add("#")
        Me.tkeDestinatarioLuzApagada.Size = New System.Drawing.Size(411, 21)
        Me.tkeDestinatarioLuzApagada.TabIndex = 44
        Me.SuperValidator1.SetValidator1(Me.tkeDestinatarioLuzApagada, Me.CustomValidator)
        '
        'chkBateriaBajaCC2
        '
        Me.chkBateriaBajaCC2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkBateriaBajaCC2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkBateriaBajaCC2.FocusCuesEnabled = False
        Me.chkBateriaBajaCC2.Location = New System.Drawing.Point(944, 48)
        Me.chkBateriaBajaCC2.Name = "chkBateriaBajaCC2"
        Me.chkBateriaBajaCC2.Size = New System.Drawing.Size(20, 23)
        Me.chkBateriaBajaCC2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkBateriaBajaCC2.TabIndex = 43
        '
        'chkBateriaBajaCC1
        '
        Me.chkBateriaBajaCC1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkBateriaBajaCC1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkBateriaBajaCC1.FocusCuesEnabled = False
        Me.chkBateriaBajaCC1.Location = New System.Drawing.Point(927, 49)
        Me.chkBateriaBajaCC1.Name = "chkBateriaBajaCC1"
        Me.chkBateriaBajaCC1.Size = New System.Drawing.Size(18, 21)
        Me.chkBateriaBajaCC1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkBateriaBajaCC1.TabIndex = 42
        '
        'tkeDestinatarioBateriaBaja
        '
        Me.tkeDestinatarioBateriaBaja.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tkeDestinatarioBateriaBaja.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tkeDestinatarioBateriaBaja.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tkeDestinatarioBateriaBaja.DropDownButtonVisible = True
        Me.Resaltador.SetHighlightOnFocus(Me.tkeDestinatarioBateriaBaja, True)
        Me.tkeDestinatarioBateriaBaja.Location = New System.Drawing.Point(510, 49)
        Me.tkeDestinatarioBateriaBaja.Name = "tkeDestinatarioBateriaBaja"
        Me.tkeDestinatarioBateriaBaja.Separators.Add(";")
        Me.tkeDestinatarioBateriaBaja.Separators.Add(",")
        Me.tkeDestinatarioBateriaBaja.Separators.Add("#")
        Me.tkeDestinatarioBateriaBaja.Size = New System.Drawing.Size(411, 21)
        Me.tkeDestinatarioBateriaBaja.TabIndex = 41
        Me.SuperValidator1.SetValidator1(Me.tkeDestinatarioBateriaBaja, Me.CustomValidator)
        '
        'chkRoturaCadenaCC2
        '
        Me.chkRoturaCadenaCC2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkRoturaCadenaCC2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkRoturaCadenaCC2.FocusCuesEnabled = False
        Me.chkRoturaCadenaCC2.Location = New System.Drawing.Point(944, 27)
        Me.chkRoturaCadenaCC2.Name = "chkRoturaCadenaCC2"
        Me.chkRoturaCadenaCC2.Size = New System.Drawing.Size(20, 23)
        Me.chkRoturaCadenaCC2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkRoturaCadenaCC2.TabIndex = 40
        '
        'chkRoturaCadenaCC1
        '
        Me.chkRoturaCadenaCC1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.chkRoturaCadenaCC1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkRoturaCadenaCC1.FocusCuesEnabled = False
        Me.chkRoturaCadenaCC1.Location = New System.Drawing.Point(927, 28)
        Me.chkRoturaCadenaCC1.Name = "chkRoturaCadenaCC1"
        Me.chkRoturaCadenaCC1.Size = New System.Drawing.Size(18, 21)
        Me.chkRoturaCadenaCC1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkRoturaCadenaCC1.TabIndex = 39
        '
        'tkeDestinatariosRoturaCadena
        '
        Me.tkeDestinatariosRoturaCadena.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tkeDestinatariosRoturaCadena.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tkeDestinatariosRoturaCadena.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tkeDestinatariosRoturaCadena.DropDownButtonVisible = True
        Me.Resaltador.SetHighlightOnFocus(Me.tkeDestinatariosRoturaCadena, True)
        Me.tkeDestinatariosRoturaCadena.Location = New System.Drawing.Point(510, 28)
        Me.tkeDestinatariosRoturaCadena.Name = "tkeDestinatariosRoturaCadena"
        Me.tkeDestinatariosRoturaCadena.Separators.Add(";")
        Me.tkeDestinatariosRoturaCadena.Separators.Add(",")
        Me.tkeDestinatariosRoturaCadena.Separators.Add("#")
        Me.tkeDestinatariosRoturaCadena.Size = New System.Drawing.Size(411, 21)
        Me.tkeDestinatariosRoturaCadena.TabIndex = 38
        Me.SuperValidator1.SetValidator1(Me.tkeDestinatariosRoturaCadena, Me.CustomValidator)
        '
        'txtMensajeExterna4INActivo
        '
        Me.txtMensajeExterna4INActivo.Border.Class = "TextBoxBorder"
        Me.txtMensajeExterna4INActivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeExterna4INActivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeExterna4INActivo, True)
        Me.txtMensajeExterna4INActivo.Location = New System.Drawing.Point(311, 217)
        Me.txtMensajeExterna4INActivo.Name = "txtMensajeExterna4INActivo"
        Me.txtMensajeExterna4INActivo.Size = New System.Drawing.Size(200, 21)
        Me.txtMensajeExterna4INActivo.TabIndex = 36
        '
        'txtMensajeExterna3INActivo
        '
        Me.txtMensajeExterna3INActivo.Border.Class = "TextBoxBorder"
        Me.txtMensajeExterna3INActivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeExterna3INActivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeExterna3INActivo, True)
        Me.txtMensajeExterna3INActivo.Location = New System.Drawing.Point(311, 196)
        Me.txtMensajeExterna3INActivo.Name = "txtMensajeExterna3INActivo"
        Me.txtMensajeExterna3INActivo.Size = New System.Drawing.Size(200, 21)
        Me.txtMensajeExterna3INActivo.TabIndex = 35
        '
        'txtMensajeExterna2INActivo
        '
        Me.txtMensajeExterna2INActivo.Border.Class = "TextBoxBorder"
        Me.txtMensajeExterna2INActivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeExterna2INActivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeExterna2INActivo, True)
        Me.txtMensajeExterna2INActivo.Location = New System.Drawing.Point(311, 175)
        Me.txtMensajeExterna2INActivo.Name = "txtMensajeExterna2INActivo"
        Me.txtMensajeExterna2INActivo.Size = New System.Drawing.Size(200, 21)
        Me.txtMensajeExterna2INActivo.TabIndex = 34
        '
        'txtMensajeExterna1INActivo
        '
        Me.txtMensajeExterna1INActivo.Border.Class = "TextBoxBorder"
        Me.txtMensajeExterna1INActivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeExterna1INActivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeExterna1INActivo, True)
        Me.txtMensajeExterna1INActivo.Location = New System.Drawing.Point(311, 154)
        Me.txtMensajeExterna1INActivo.Name = "txtMensajeExterna1INActivo"
        Me.txtMensajeExterna1INActivo.Size = New System.Drawing.Size(200, 21)
        Me.txtMensajeExterna1INActivo.TabIndex = 33
        '
        'txtMensajeDestelloErroneoINActivo
        '
        Me.txtMensajeDestelloErroneoINActivo.Border.Class = "TextBoxBorder"
        Me.txtMensajeDestelloErroneoINActivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeDestelloErroneoINActivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeDestelloErroneoINActivo, True)
        Me.txtMensajeDestelloErroneoINActivo.Location = New System.Drawing.Point(311, 133)
        Me.txtMensajeDestelloErroneoINActivo.Name = "txtMensajeDestelloErroneoINActivo"
        Me.txtMensajeDestelloErroneoINActivo.Size = New System.Drawing.Size(200, 21)
        Me.txtMensajeDestelloErroneoINActivo.TabIndex = 32
        '
        'txtMensajeFalloDestelladorINActivo
        '
        Me.txtMensajeFalloDestelladorINActivo.Border.Class = "TextBoxBorder"
        Me.txtMensajeFalloDestelladorINActivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeFalloDestelladorINActivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeFalloDestelladorINActivo, True)
        Me.txtMensajeFalloDestelladorINActivo.Location = New System.Drawing.Point(311, 112)
        Me.txtMensajeFalloDestelladorINActivo.Name = "txtMensajeFalloDestelladorINActivo"
        Me.txtMensajeFalloDestelladorINActivo.Size = New System.Drawing.Size(200, 21)
        Me.txtMensajeFalloDestelladorINActivo.TabIndex = 31
        '
        'txtMensajeIntensidadCoronaINActivo
        '
        Me.txtMensajeIntensidadCoronaINActivo.Border.Class = "TextBoxBorder"
        Me.txtMensajeIntensidadCoronaINActivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeIntensidadCoronaINActivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeIntensidadCoronaINActivo, True)
        Me.txtMensajeIntensidadCoronaINActivo.Location = New System.Drawing.Point(311, 91)
        Me.txtMensajeIntensidadCoronaINActivo.Name = "txtMensajeIntensidadCoronaINActivo"
        Me.txtMensajeIntensidadCoronaINActivo.Size = New System.Drawing.Size(200, 21)
        Me.txtMensajeIntensidadCoronaINActivo.TabIndex = 30
        '
        'txtMensajeLuzApagadaINActivo
        '
        Me.txtMensajeLuzApagadaINActivo.Border.Class = "TextBoxBorder"
        Me.txtMensajeLuzApagadaINActivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeLuzApagadaINActivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeLuzApagadaINActivo, True)
        Me.txtMensajeLuzApagadaINActivo.Location = New System.Drawing.Point(311, 70)
        Me.txtMensajeLuzApagadaINActivo.Name = "txtMensajeLuzApagadaINActivo"
        Me.txtMensajeLuzApagadaINActivo.Size = New System.Drawing.Size(200, 21)
        Me.txtMensajeLuzApagadaINActivo.TabIndex = 29
        '
        'LabelX16
        '
        Me.LabelX16.BackColor = System.Drawing.Color.Transparent
        Me.LabelX16.BackgroundStyle.BackColorSchemePart = CType(51, DevComponents.DotNetBar.eColorSchemePart)
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Location = New System.Drawing.Point(311, 7)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(200, 15)
        Me.LabelX16.TabIndex = 28
        Me.LabelX16.Text = "Mensaje desactivación"
        Me.LabelX16.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'txtMensajeBateriabajaINActivo
        '
        Me.txtMensajeBateriabajaINActivo.Border.Class = "TextBoxBorder"
        Me.txtMensajeBateriabajaINActivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeBateriabajaINActivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeBateriabajaINActivo, True)
        Me.txtMensajeBateriabajaINActivo.Location = New System.Drawing.Point(311, 49)
        Me.txtMensajeBateriabajaINActivo.Name = "txtMensajeBateriabajaINActivo"
        Me.txtMensajeBateriabajaINActivo.Size = New System.Drawing.Size(200, 21)
        Me.txtMensajeBateriabajaINActivo.TabIndex = 27
        '
        'txtMensajeRoturaCadenaINActivo
        '
        Me.txtMensajeRoturaCadenaINActivo.Border.Class = "TextBoxBorder"
        Me.txtMensajeRoturaCadenaINActivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeRoturaCadenaINActivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeRoturaCadenaINActivo, True)
        Me.txtMensajeRoturaCadenaINActivo.Location = New System.Drawing.Point(311, 28)
        Me.txtMensajeRoturaCadenaINActivo.Name = "txtMensajeRoturaCadenaINActivo"
        Me.txtMensajeRoturaCadenaINActivo.Size = New System.Drawing.Size(200, 21)
        Me.txtMensajeRoturaCadenaINActivo.TabIndex = 26
        '
        'txtMensajeExterna4Activo
        '
        Me.txtMensajeExterna4Activo.Border.Class = "TextBoxBorder"
        Me.txtMensajeExterna4Activo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeExterna4Activo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeExterna4Activo, True)
        Me.txtMensajeExterna4Activo.Location = New System.Drawing.Point(144, 217)
        Me.txtMensajeExterna4Activo.Name = "txtMensajeExterna4Activo"
        Me.txtMensajeExterna4Activo.Size = New System.Drawing.Size(168, 21)
        Me.txtMensajeExterna4Activo.TabIndex = 25
        '
        'txtMensajeExterna3Activo
        '
        Me.txtMensajeExterna3Activo.Border.Class = "TextBoxBorder"
        Me.txtMensajeExterna3Activo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeExterna3Activo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeExterna3Activo, True)
        Me.txtMensajeExterna3Activo.Location = New System.Drawing.Point(144, 196)
        Me.txtMensajeExterna3Activo.Name = "txtMensajeExterna3Activo"
        Me.txtMensajeExterna3Activo.Size = New System.Drawing.Size(168, 21)
        Me.txtMensajeExterna3Activo.TabIndex = 24
        '
        'txtMensajeExterna2Activo
        '
        Me.txtMensajeExterna2Activo.Border.Class = "TextBoxBorder"
        Me.txtMensajeExterna2Activo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeExterna2Activo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeExterna2Activo, True)
        Me.txtMensajeExterna2Activo.Location = New System.Drawing.Point(144, 175)
        Me.txtMensajeExterna2Activo.Name = "txtMensajeExterna2Activo"
        Me.txtMensajeExterna2Activo.Size = New System.Drawing.Size(168, 21)
        Me.txtMensajeExterna2Activo.TabIndex = 23
        '
        'txtMensajeExterna1Activo
        '
        Me.txtMensajeExterna1Activo.Border.Class = "TextBoxBorder"
        Me.txtMensajeExterna1Activo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeExterna1Activo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeExterna1Activo, True)
        Me.txtMensajeExterna1Activo.Location = New System.Drawing.Point(144, 154)
        Me.txtMensajeExterna1Activo.Name = "txtMensajeExterna1Activo"
        Me.txtMensajeExterna1Activo.Size = New System.Drawing.Size(168, 21)
        Me.txtMensajeExterna1Activo.TabIndex = 22
        '
        'txtMensajeDestelloErroneoActivo
        '
        Me.txtMensajeDestelloErroneoActivo.Border.Class = "TextBoxBorder"
        Me.txtMensajeDestelloErroneoActivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeDestelloErroneoActivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeDestelloErroneoActivo, True)
        Me.txtMensajeDestelloErroneoActivo.Location = New System.Drawing.Point(144, 133)
        Me.txtMensajeDestelloErroneoActivo.Name = "txtMensajeDestelloErroneoActivo"
        Me.txtMensajeDestelloErroneoActivo.Size = New System.Drawing.Size(168, 21)
        Me.txtMensajeDestelloErroneoActivo.TabIndex = 21
        '
        'txtMensajeFalloDestelladorActivo
        '
        Me.txtMensajeFalloDestelladorActivo.Border.Class = "TextBoxBorder"
        Me.txtMensajeFalloDestelladorActivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeFalloDestelladorActivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeFalloDestelladorActivo, True)
        Me.txtMensajeFalloDestelladorActivo.Location = New System.Drawing.Point(144, 112)
        Me.txtMensajeFalloDestelladorActivo.Name = "txtMensajeFalloDestelladorActivo"
        Me.txtMensajeFalloDestelladorActivo.Size = New System.Drawing.Size(168, 21)
        Me.txtMensajeFalloDestelladorActivo.TabIndex = 20
        '
        'txtMensajeIntensidadCoronaActivo
        '
        Me.txtMensajeIntensidadCoronaActivo.Border.Class = "TextBoxBorder"
        Me.txtMensajeIntensidadCoronaActivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeIntensidadCoronaActivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeIntensidadCoronaActivo, True)
        Me.txtMensajeIntensidadCoronaActivo.Location = New System.Drawing.Point(144, 91)
        Me.txtMensajeIntensidadCoronaActivo.Name = "txtMensajeIntensidadCoronaActivo"
        Me.txtMensajeIntensidadCoronaActivo.Size = New System.Drawing.Size(168, 21)
        Me.txtMensajeIntensidadCoronaActivo.TabIndex = 19
        '
        'txtMensajeLuzApagadaActivo
        '
        Me.txtMensajeLuzApagadaActivo.Border.Class = "TextBoxBorder"
        Me.txtMensajeLuzApagadaActivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeLuzApagadaActivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeLuzApagadaActivo, True)
        Me.txtMensajeLuzApagadaActivo.Location = New System.Drawing.Point(144, 70)
        Me.txtMensajeLuzApagadaActivo.Name = "txtMensajeLuzApagadaActivo"
        Me.txtMensajeLuzApagadaActivo.Size = New System.Drawing.Size(168, 21)
        Me.txtMensajeLuzApagadaActivo.TabIndex = 18
        '
        'LabelX29
        '
        Me.LabelX29.BackColor = System.Drawing.Color.Transparent
        Me.LabelX29.BackgroundStyle.BackColorSchemePart = CType(51, DevComponents.DotNetBar.eColorSchemePart)
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Location = New System.Drawing.Point(128, 7)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(184, 15)
        Me.LabelX29.TabIndex = 6
        Me.LabelX29.Text = "Mensaje activación"
        Me.LabelX29.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'txtMensajeBateriabajaActivo
        '
        Me.txtMensajeBateriabajaActivo.Border.Class = "TextBoxBorder"
        Me.txtMensajeBateriabajaActivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeBateriabajaActivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeBateriabajaActivo, True)
        Me.txtMensajeBateriabajaActivo.Location = New System.Drawing.Point(144, 49)
        Me.txtMensajeBateriabajaActivo.Name = "txtMensajeBateriabajaActivo"
        Me.txtMensajeBateriabajaActivo.Size = New System.Drawing.Size(168, 21)
        Me.txtMensajeBateriabajaActivo.TabIndex = 4
        '
        'txtMensajeRoturaCadenaActivo
        '
        Me.txtMensajeRoturaCadenaActivo.Border.Class = "TextBoxBorder"
        Me.txtMensajeRoturaCadenaActivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMensajeRoturaCadenaActivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resaltador.SetHighlightOnFocus(Me.txtMensajeRoturaCadenaActivo, True)
        Me.txtMensajeRoturaCadenaActivo.Location = New System.Drawing.Point(144, 28)
        Me.txtMensajeRoturaCadenaActivo.Name = "txtMensajeRoturaCadenaActivo"
        Me.txtMensajeRoturaCadenaActivo.Size = New System.Drawing.Size(168, 21)
        Me.txtMensajeRoturaCadenaActivo.TabIndex = 3
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.stcMensajes
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "  Mensajes  "
    End Sub

End Class
