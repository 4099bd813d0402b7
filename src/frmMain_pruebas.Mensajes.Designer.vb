Partial Class frmMain_pruebas
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me._Label_51.Size = New System.Drawing.Size(89, 17)
        Me._Label_51.TabIndex = 52
        Me._Label_51.Text = "Externa 2"
        Me._Label_50.BackColor = System.Drawing.SystemColors.Control
        Me._Label_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_50.Location = New System.Drawing.Point(8, 216)
        Me._Label_50.Name = "_Label_50"
        Me._Label_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_50.Size = New System.Drawing.Size(89, 17)
        Me._Label_50.TabIndex = 51
        Me._Label_50.Text = "Externa 1"
        Me._Label_49.BackColor = System.Drawing.SystemColors.Control
        Me._Label_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_49.Location = New System.Drawing.Point(8, 192)
        Me._Label_49.Name = "_Label_49"
        Me._Label_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_49.Size = New System.Drawing.Size(89, 17)
        Me._Label_49.TabIndex = 50
        Me._Label_49.Text = "Destello erroneo"
        Me._Label_48.BackColor = System.Drawing.SystemColors.Control
        Me._Label_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_48.Location = New System.Drawing.Point(8, 168)
        Me._Label_48.Name = "_Label_48"
        Me._Label_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_48.Size = New System.Drawing.Size(89, 17)
        Me._Label_48.TabIndex = 49
        Me._Label_48.Text = "Fallo Destellador"
        Me._Label_47.BackColor = System.Drawing.SystemColors.Control
        Me._Label_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_47.Location = New System.Drawing.Point(8, 144)
        Me._Label_47.Name = "_Label_47"
        Me._Label_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_47.Size = New System.Drawing.Size(89, 17)
        Me._Label_47.TabIndex = 48
        Me._Label_47.Text = "Intensidad corona"
        Me._Label_46.BackColor = System.Drawing.SystemColors.Control
        Me._Label_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_46.Location = New System.Drawing.Point(8, 120)
        Me._Label_46.Name = "_Label_46"
        Me._Label_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_46.Size = New System.Drawing.Size(81, 17)
        Me._Label_46.TabIndex = 47
        Me._Label_46.Text = "Intensidad Panel"
        Me._Label_45.BackColor = System.Drawing.SystemColors.Control
        Me._Label_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_45.Location = New System.Drawing.Point(8, 96)
        Me._Label_45.Name = "_Label_45"
        Me._Label_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_45.Size = New System.Drawing.Size(73, 17)
        Me._Label_45.TabIndex = 46
        Me._Label_45.Text = "Luz apagada"
        Me._Label_42.BackColor = System.Drawing.SystemColors.Control
        Me._Label_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_42.Location = New System.Drawing.Point(8, 72)
        Me._Label_42.Name = "_Label_42"
        Me._Label_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_42.Size = New System.Drawing.Size(73, 17)
        Me._Label_42.TabIndex = 45
        Me._Label_42.Text = "Batería baja"
        Me._Label_44.BackColor = System.Drawing.SystemColors.Control
        Me._Label_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_44.Location = New System.Drawing.Point(280, 24)
        Me._Label_44.Name = "_Label_44"
        Me._Label_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_44.Size = New System.Drawing.Size(33, 17)
        Me._Label_44.TabIndex = 44
        Me._Label_44.Text = "Todos"
        Me._Label_41.BackColor = System.Drawing.SystemColors.Control
        Me._Label_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_41.Location = New System.Drawing.Point(104, 24)
        Me._Label_41.Name = "_Label_41"
        Me._Label_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_41.Size = New System.Drawing.Size(105, 17)
        Me._Label_41.TabIndex = 43
        Me._Label_41.Text = "Aviso"
        Me._Label_40.BackColor = System.Drawing.SystemColors.Control
        Me._Label_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_40.Location = New System.Drawing.Point(216, 24)
        Me._Label_40.Name = "_Label_40"
        Me._Label_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_40.Size = New System.Drawing.Size(57, 17)
        Me._Label_40.TabIndex = 42
        Me._Label_40.Text = "Respuesta"
        Me._Label_39.BackColor = System.Drawing.SystemColors.Control
        Me._Label_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_39.Location = New System.Drawing.Point(714, 24)
        Me._Label_39.Name = "_Label_39"
        Me._Label_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_39.Size = New System.Drawing.Size(73, 17)
        Me._Label_39.TabIndex = 41
        Me._Label_39.Text = "5º Destinatario"
        Me._Label_36.BackColor = System.Drawing.SystemColors.Control
        Me._Label_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_36.Location = New System.Drawing.Point(616, 24)
        Me._Label_36.Name = "_Label_36"
        Me._Label_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_36.Size = New System.Drawing.Size(73, 17)
        Me._Label_36.TabIndex = 40
        Me._Label_36.Text = "4º Destinatario"
        Me._Label_25.BackColor = System.Drawing.SystemColors.Control
        Me._Label_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_25.Location = New System.Drawing.Point(518, 24)
        Me._Label_25.Name = "_Label_25"
        Me._Label_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_25.Size = New System.Drawing.Size(73, 17)
        Me._Label_25.TabIndex = 39
        Me._Label_25.Text = "3º Destinatario"
        Me._Label_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_1.Location = New System.Drawing.Point(420, 24)
        Me._Label_1.Name = "_Label_1"
        Me._Label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_1.Size = New System.Drawing.Size(73, 17)
        Me._Label_1.TabIndex = 38
        Me._Label_1.Text = "2º Destinatario"
        Me._Label_9.BackColor = System.Drawing.SystemColors.Control
        Me._Label_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_9.Location = New System.Drawing.Point(322, 24)
        Me._Label_9.Name = "_Label_9"
        Me._Label_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_9.Size = New System.Drawing.Size(73, 17)
        Me._Label_9.TabIndex = 34
        Me._Label_9.Text = "1º Destinatario"
        Me._Label_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_7.Location = New System.Drawing.Point(7, 48)
        Me._Label_7.Name = "_Label_7"
        Me._Label_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_7.Size = New System.Drawing.Size(73, 17)
        Me._Label_7.TabIndex = 33
        Me._Label_7.Text = "Rotura cadena"
        Me._FrameP_4.BackColor = System.Drawing.SystemColors.Control
        Me._FrameP_4.Controls.Add(Me.CheckDiaNocheCC1)
        Me._FrameP_4.Controls.Add(Me.CheckDiaNocheCC2)
        Me._FrameP_4.Controls.Add(Me.CheckNocheDiaCC1)
        Me._FrameP_4.Controls.Add(Me.CheckNocheDiaCC2)
        Me._FrameP_4.Controls.Add(Me._ComboDestinatarioAlarmaNocheDia_4)
        Me._FrameP_4.Controls.Add(Me._ComboDestinatarioAlarmaNocheDia_3)
        Me._FrameP_4.Controls.Add(Me._ComboDestinatarioAlarmaNocheDia_2)
        Me._FrameP_4.Controls.Add(Me._ComboDestinatarioAlarmaNocheDia_0)
        Me._FrameP_4.Controls.Add(Me._ComboDestinatarioAlarmaNocheDia_1)
        Me._FrameP_4.Controls.Add(Me._ComboDestinatarioAlarmaDiaNoche_1)
        Me._FrameP_4.Controls.Add(Me._ComboDestinatarioAlarmaDiaNoche_0)
        Me._FrameP_4.Controls.Add(Me._ComboDestinatarioAlarmaDiaNoche_2)
        Me._FrameP_4.Controls.Add(Me._ComboDestinatarioAlarmaDiaNoche_3)
        Me._FrameP_4.Controls.Add(Me._ComboDestinatarioAlarmaDiaNoche_4)
        Me._FrameP_4.Controls.Add(Me.MEBPasoDiaNoche)
        Me._FrameP_4.Controls.Add(Me.MEBPasoNocheDia)
        Me._FrameP_4.Controls.Add(Me._Label_74)
        Me._FrameP_4.Controls.Add(Me._Label_73)
        Me._FrameP_4.Controls.Add(Me._Label_37)
        Me._FrameP_4.Controls.Add(Me._Label_14)
        Me._FrameP_4.Controls.Add(Me._Label_13)
        Me._FrameP_4.Controls.Add(Me._Label_10)
        Me._FrameP_4.Controls.Add(Me._Label_8)
        Me._FrameP_4.Controls.Add(Me._Label_6)
        Me._FrameP_4.Controls.Add(Me._Label_5)
        Me._FrameP_4.Controls.Add(Me._Label_3)
        Me._FrameP_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._FrameP_4.Location = New System.Drawing.Point(281, 377)
        Me._FrameP_4.Name = "_FrameP_4"
        Me._FrameP_4.Padding = New System.Windows.Forms.Padding(0)
        Me._FrameP_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FrameP_4.Size = New System.Drawing.Size(849, 130)
        Me._FrameP_4.TabIndex = 5
        Me._FrameP_4.TabStop = False
        Me._FrameP_4.Text = "Mensajes"
        Me.CheckDiaNocheCC1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckDiaNocheCC1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckDiaNocheCC1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckDiaNocheCC1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckDiaNocheCC1.Location = New System.Drawing.Point(798, 64)
        Me.CheckDiaNocheCC1.Name = "CheckDiaNocheCC1"
        Me.CheckDiaNocheCC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckDiaNocheCC1.Size = New System.Drawing.Size(17, 14)
        Me.CheckDiaNocheCC1.TabIndex = 269
        Me.CheckDiaNocheCC1.UseVisualStyleBackColor = False
        Me.CheckDiaNocheCC2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckDiaNocheCC2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckDiaNocheCC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckDiaNocheCC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckDiaNocheCC2.Location = New System.Drawing.Point(819, 64)
        Me.CheckDiaNocheCC2.Name = "CheckDiaNocheCC2"
        Me.CheckDiaNocheCC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckDiaNocheCC2.Size = New System.Drawing.Size(17, 14)
        Me.CheckDiaNocheCC2.TabIndex = 268
        Me.CheckDiaNocheCC2.UseVisualStyleBackColor = False
        Me.CheckNocheDiaCC1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckNocheDiaCC1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckNocheDiaCC1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckNocheDiaCC1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckNocheDiaCC1.Location = New System.Drawing.Point(798, 88)
        Me.CheckNocheDiaCC1.Name = "CheckNocheDiaCC1"
        Me.CheckNocheDiaCC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckNocheDiaCC1.Size = New System.Drawing.Size(17, 14)
        Me.CheckNocheDiaCC1.TabIndex = 267
        Me.CheckNocheDiaCC1.UseVisualStyleBackColor = False
        Me.CheckNocheDiaCC2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckNocheDiaCC2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckNocheDiaCC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckNocheDiaCC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckNocheDiaCC2.Location = New System.Drawing.Point(819, 88)
        Me.CheckNocheDiaCC2.Name = "CheckNocheDiaCC2"
        Me.CheckNocheDiaCC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckNocheDiaCC2.Size = New System.Drawing.Size(17, 14)
        Me.CheckNocheDiaCC2.TabIndex = 266
        Me.CheckNocheDiaCC2.UseVisualStyleBackColor = False
        Me._ComboDestinatarioAlarmaNocheDia_4.BackColor = System.Drawing.SystemColors.Window
        Me._ComboDestinatarioAlarmaNocheDia_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboDestinatarioAlarmaNocheDia_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._ComboDestinatarioAlarmaNocheDia_4.Location = New System.Drawing.Point(686, 80)
        Me._ComboDestinatarioAlarmaNocheDia_4.Name = "_ComboDestinatarioAlarmaNocheDia_4"
        Me._ComboDestinatarioAlarmaNocheDia_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboDestinatarioAlarmaNocheDia_4.Size = New System.Drawing.Size(100, 21)
        Me._ComboDestinatarioAlarmaNocheDia_4.TabIndex = 186
        Me._ComboDestinatarioAlarmaNocheDia_3.BackColor = System.Drawing.SystemColors.Window
        Me._ComboDestinatarioAlarmaNocheDia_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboDestinatarioAlarmaNocheDia_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._ComboDestinatarioAlarmaNocheDia_3.Location = New System.Drawing.Point(588, 80)
        Me._ComboDestinatarioAlarmaNocheDia_3.Name = "_ComboDestinatarioAlarmaNocheDia_3"
        Me._ComboDestinatarioAlarmaNocheDia_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboDestinatarioAlarmaNocheDia_3.Size = New System.Drawing.Size(100, 21)
        Me._ComboDestinatarioAlarmaNocheDia_3.TabIndex = 185
        Me._ComboDestinatarioAlarmaNocheDia_2.BackColor = System.Drawing.SystemColors.Window
        Me._ComboDestinatarioAlarmaNocheDia_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboDestinatarioAlarmaNocheDia_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._ComboDestinatarioAlarmaNocheDia_2.Location = New System.Drawing.Point(490, 80)
        Me._ComboDestinatarioAlarmaNocheDia_2.Name = "_ComboDestinatarioAlarmaNocheDia_2"
        Me._ComboDestinatarioAlarmaNocheDia_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboDestinatarioAlarmaNocheDia_2.Size = New System.Drawing.Size(100, 21)
        Me._ComboDestinatarioAlarmaNocheDia_2.TabIndex = 184
        Me._ComboDestinatarioAlarmaNocheDia_0.BackColor = System.Drawing.SystemColors.Window
        Me._ComboDestinatarioAlarmaNocheDia_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboDestinatarioAlarmaNocheDia_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._ComboDestinatarioAlarmaNocheDia_0.Location = New System.Drawing.Point(292, 80)
        Me._ComboDestinatarioAlarmaNocheDia_0.Name = "_ComboDestinatarioAlarmaNocheDia_0"
        Me._ComboDestinatarioAlarmaNocheDia_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboDestinatarioAlarmaNocheDia_0.Size = New System.Drawing.Size(100, 21)
        Me._ComboDestinatarioAlarmaNocheDia_0.TabIndex = 183
        Me._ComboDestinatarioAlarmaNocheDia_1.BackColor = System.Drawing.SystemColors.Window
        Me._ComboDestinatarioAlarmaNocheDia_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboDestinatarioAlarmaNocheDia_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._ComboDestinatarioAlarmaNocheDia_1.Location = New System.Drawing.Point(392, 80)
        Me._ComboDestinatarioAlarmaNocheDia_1.Name = "_ComboDestinatarioAlarmaNocheDia_1"
        Me._ComboDestinatarioAlarmaNocheDia_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboDestinatarioAlarmaNocheDia_1.Size = New System.Drawing.Size(100, 21)
        Me._ComboDestinatarioAlarmaNocheDia_1.TabIndex = 182
        Me._ComboDestinatarioAlarmaDiaNoche_1.BackColor = System.Drawing.SystemColors.Window
        Me._ComboDestinatarioAlarmaDiaNoche_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboDestinatarioAlarmaDiaNoche_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._ComboDestinatarioAlarmaDiaNoche_1.Location = New System.Drawing.Point(392, 56)
        Me._ComboDestinatarioAlarmaDiaNoche_1.Name = "_ComboDestinatarioAlarmaDiaNoche_1"
        Me._ComboDestinatarioAlarmaDiaNoche_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboDestinatarioAlarmaDiaNoche_1.Size = New System.Drawing.Size(100, 21)
        Me._ComboDestinatarioAlarmaDiaNoche_1.TabIndex = 152
        Me._ComboDestinatarioAlarmaDiaNoche_0.BackColor = System.Drawing.SystemColors.Window
        Me._ComboDestinatarioAlarmaDiaNoche_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboDestinatarioAlarmaDiaNoche_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._ComboDestinatarioAlarmaDiaNoche_0.Location = New System.Drawing.Point(292, 56)
        Me._ComboDestinatarioAlarmaDiaNoche_0.Name = "_ComboDestinatarioAlarmaDiaNoche_0"
        Me._ComboDestinatarioAlarmaDiaNoche_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboDestinatarioAlarmaDiaNoche_0.Size = New System.Drawing.Size(100, 21)
        Me._ComboDestinatarioAlarmaDiaNoche_0.TabIndex = 151
        Me._ComboDestinatarioAlarmaDiaNoche_2.BackColor = System.Drawing.SystemColors.Window
        Me._ComboDestinatarioAlarmaDiaNoche_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboDestinatarioAlarmaDiaNoche_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._ComboDestinatarioAlarmaDiaNoche_2.Location = New System.Drawing.Point(490, 56)
        Me._ComboDestinatarioAlarmaDiaNoche_2.Name = "_ComboDestinatarioAlarmaDiaNoche_2"
        Me._ComboDestinatarioAlarmaDiaNoche_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboDestinatarioAlarmaDiaNoche_2.Size = New System.Drawing.Size(100, 21)
        Me._ComboDestinatarioAlarmaDiaNoche_2.TabIndex = 150
        Me._ComboDestinatarioAlarmaDiaNoche_3.BackColor = System.Drawing.SystemColors.Window
        Me._ComboDestinatarioAlarmaDiaNoche_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboDestinatarioAlarmaDiaNoche_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._ComboDestinatarioAlarmaDiaNoche_3.Location = New System.Drawing.Point(588, 56)
        Me._ComboDestinatarioAlarmaDiaNoche_3.Name = "_ComboDestinatarioAlarmaDiaNoche_3"
        Me._ComboDestinatarioAlarmaDiaNoche_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboDestinatarioAlarmaDiaNoche_3.Size = New System.Drawing.Size(100, 21)
        Me._ComboDestinatarioAlarmaDiaNoche_3.TabIndex = 149
        Me._ComboDestinatarioAlarmaDiaNoche_4.BackColor = System.Drawing.SystemColors.Window
        Me._ComboDestinatarioAlarmaDiaNoche_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ComboDestinatarioAlarmaDiaNoche_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._ComboDestinatarioAlarmaDiaNoche_4.Location = New System.Drawing.Point(686, 56)
        Me._ComboDestinatarioAlarmaDiaNoche_4.Name = "_ComboDestinatarioAlarmaDiaNoche_4"
        Me._ComboDestinatarioAlarmaDiaNoche_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ComboDestinatarioAlarmaDiaNoche_4.Size = New System.Drawing.Size(100, 21)
        Me._ComboDestinatarioAlarmaDiaNoche_4.TabIndex = 148
        Me.MEBPasoDiaNoche.AllowPromptAsInput = False
        Me.MEBPasoDiaNoche.Location = New System.Drawing.Point(112, 56)
        Me.MEBPasoDiaNoche.Mask = "aaaaaaaaaaaaaaaaaaaaaaaaaa"
        Me.MEBPasoDiaNoche.Name = "MEBPasoDiaNoche"
        Me.MEBPasoDiaNoche.Size = New System.Drawing.Size(179, 20)
        Me.MEBPasoDiaNoche.TabIndex = 147
        Me.MEBPasoNocheDia.AllowPromptAsInput = False
        Me.MEBPasoNocheDia.Location = New System.Drawing.Point(112, 80)
        Me.MEBPasoNocheDia.Mask = "aaaaaaaaaaaaaaaaaaaaaaaaaa"
        Me.MEBPasoNocheDia.Name = "MEBPasoNocheDia"
        Me.MEBPasoNocheDia.Size = New System.Drawing.Size(179, 20)
        Me.MEBPasoNocheDia.TabIndex = 187
        Me._Label_74.BackColor = System.Drawing.SystemColors.Control
        Me._Label_74.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_74.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_74.Location = New System.Drawing.Point(791, 32)
        Me._Label_74.Name = "_Label_74"
        Me._Label_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_74.Size = New System.Drawing.Size(45, 17)
        Me._Label_74.TabIndex = 271
        Me._Label_74.Text = "C.Control"
        Me._Label_73.BackColor = System.Drawing.SystemColors.Control
        Me._Label_73.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_73.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_73.Location = New System.Drawing.Point(805, 48)
        Me._Label_73.Name = "_Label_73"
        Me._Label_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_73.Size = New System.Drawing.Size(27, 17)
        Me._Label_73.TabIndex = 270
        Me._Label_73.Text = "1    2"
        Me._Label_37.BackColor = System.Drawing.SystemColors.Control
        Me._Label_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_37.Location = New System.Drawing.Point(8, 80)
        Me._Label_37.Name = "_Label_37"
        Me._Label_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_37.Size = New System.Drawing.Size(105, 17)
        Me._Label_37.TabIndex = 188
        Me._Label_37.Text = "Paso Noche / Día"
        Me._Label_14.BackColor = System.Drawing.SystemColors.Control
        Me._Label_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_14.Location = New System.Drawing.Point(8, 56)
        Me._Label_14.Name = "_Label_14"
        Me._Label_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_14.Size = New System.Drawing.Size(105, 17)
        Me._Label_14.TabIndex = 159
        Me._Label_14.Text = "Paso Día / Noche"
        Me._Label_13.BackColor = System.Drawing.SystemColors.Control
        Me._Label_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_13.Location = New System.Drawing.Point(301, 32)
        Me._Label_13.Name = "_Label_13"
        Me._Label_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_13.Size = New System.Drawing.Size(73, 17)
        Me._Label_13.TabIndex = 158
        Me._Label_13.Text = "1º Destinatario"
        Me._Label_10.BackColor = System.Drawing.SystemColors.Control
        Me._Label_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_10.Location = New System.Drawing.Point(399, 32)
        Me._Label_10.Name = "_Label_10"
        Me._Label_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_10.Size = New System.Drawing.Size(73, 17)
        Me._Label_10.TabIndex = 157
        Me._Label_10.Text = "2º Destinatario"
        Me._Label_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_8.Location = New System.Drawing.Point(497, 32)
        Me._Label_8.Name = "_Label_8"
        Me._Label_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_8.Size = New System.Drawing.Size(73, 17)
        Me._Label_8.TabIndex = 156
        Me._Label_8.Text = "3º Destinatario"
        Me._Label_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_6.Location = New System.Drawing.Point(602, 32)
        Me._Label_6.Name = "_Label_6"
        Me._Label_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_6.Size = New System.Drawing.Size(73, 17)
        Me._Label_6.TabIndex = 155
        Me._Label_6.Text = "4º Destinatario"
        Me._Label_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_5.Location = New System.Drawing.Point(700, 32)
        Me._Label_5.Name = "_Label_5"
        Me._Label_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_5.Size = New System.Drawing.Size(73, 17)
        Me._Label_5.TabIndex = 154
        Me._Label_5.Text = "5º Destinatario"
        Me._Label_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_3.Location = New System.Drawing.Point(126, 32)
        Me._Label_3.Name = "_Label_3"
        Me._Label_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_3.Size = New System.Drawing.Size(129, 17)
        Me._Label_3.TabIndex = 153
        Me._Label_3.Text = "Aviso"
        'stiMensajes
        Me.stiMensajes.AttachedControl = Me.SuperTabControlPanel3
        Me.stiMensajes.GlobalItem = False
        Me.stiMensajes.Name = "stiMensajes"
        Me.stiMensajes.Text = "  Mensajes  "
        'SuperTabControlPanel1
        Me.SuperTabControlPanel1.Controls.Add(Me.groupPanel2)
        Me.SuperTabControlPanel1.Controls.Add(Me.TextBoxX1)
        Me.SuperTabControlPanel1.Controls.Add(Me.MaskedTextBoxAdv1)
        Me.SuperTabControlPanel1.Controls.Add(Me._FrameP_2)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(1192, 519)
        Me.SuperTabControlPanel1.TabIndex = 0
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem3
        'groupPanel2
        Me.groupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.groupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.groupPanel2.Controls.Add(Me.labelX4)
        Me.groupPanel2.Controls.Add(Me.labelX5)
        Me.groupPanel2.Controls.Add(Me.labelX6)
        Me.groupPanel2.Controls.Add(Me.textBoxX4)
        Me.groupPanel2.Controls.Add(Me.textBoxX5)
        Me.groupPanel2.Controls.Add(Me.textBoxX6)
        Me.groupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.groupPanel2.Location = New System.Drawing.Point(44, 82)
        Me.groupPanel2.Name = "groupPanel2"
        Me.groupPanel2.Size = New System.Drawing.Size(282, 164)
        Me.groupPanel2.Style.BackColorGradientAngle = 90
        Me.groupPanel2.Style.BackColorSchemePart = CType(51, DevComponents.DotNetBar.eColorSchemePart)
        Me.groupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.groupPanel2.Style.BorderBottomWidth = 1
        Me.groupPanel2.Style.BorderColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.groupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.groupPanel2.Style.BorderLeftWidth = 1
        Me.groupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.groupPanel2.Style.BorderRightWidth = 1
        Me.groupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.groupPanel2.Style.BorderTopWidth = 1
        Me.groupPanel2.Style.CornerDiameter = 4
        Me.groupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.groupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.groupPanel2.Style.TextColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.groupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.groupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.groupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.groupPanel2.TabIndex = 9
        Me.groupPanel2.Text = "Highlighting On Focus"
        'labelX4
        Me.labelX4.AutoSize = True
        Me.labelX4.BackColor = System.Drawing.Color.Transparent
        Me.labelX4.BackgroundStyle.BackColorSchemePart = CType(51, DevComponents.DotNetBar.eColorSchemePart)
        Me.labelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.labelX4.Location = New System.Drawing.Point(6, 77)
        Me.labelX4.Name = "labelX4"
        Me.labelX4.Size = New System.Drawing.Size(42, 15)
        Me.labelX4.TabIndex = 8
        Me.labelX4.Text = "Twittter:"
        'labelX5
        Me.labelX5.AutoSize = True
        Me.labelX5.BackColor = System.Drawing.Color.Transparent
        Me.labelX5.BackgroundStyle.BackColorSchemePart = CType(51, DevComponents.DotNetBar.eColorSchemePart)
        Me.labelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.labelX5.Location = New System.Drawing.Point(15, 43)
        Me.labelX5.Name = "labelX5"
        Me.labelX5.Size = New System.Drawing.Size(33, 15)
        Me.labelX5.TabIndex = 7
        Me.labelX5.Text = "Email:"
        'labelX6
        Me.labelX6.AutoSize = True
        Me.labelX6.BackColor = System.Drawing.Color.Transparent
        Me.labelX6.BackgroundStyle.BackColorSchemePart = CType(51, DevComponents.DotNetBar.eColorSchemePart)
        Me.labelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.labelX6.Location = New System.Drawing.Point(13, 10)
        Me.labelX6.Name = "labelX6"
        Me.labelX6.Size = New System.Drawing.Size(35, 15)
        Me.labelX6.TabIndex = 6
        Me.labelX6.Text = "Name:"
        'textBoxX4
        Me.textBoxX4.Border.Class = "TextBoxBorder"
        Me.textBoxX4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.textBoxX4.Location = New System.Drawing.Point(60, 76)
        Me.textBoxX4.Name = "textBoxX4"
        Me.textBoxX4.Size = New System.Drawing.Size(197, 20)
        Me.textBoxX4.TabIndex = 5
        'textBoxX5
        Me.textBoxX5.Border.Class = "TextBoxBorder"
        Me.textBoxX5.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.textBoxX5.Location = New System.Drawing.Point(60, 42)
        Me.textBoxX5.Name = "textBoxX5"
        Me.textBoxX5.Size = New System.Drawing.Size(197, 20)
        Me.textBoxX5.TabIndex = 4
        'textBoxX6
        Me.textBoxX6.Border.Class = "TextBoxBorder"
        Me.textBoxX6.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.textBoxX6.Location = New System.Drawing.Point(60, 9)
        Me.textBoxX6.Name = "textBoxX6"
        Me.textBoxX6.Size = New System.Drawing.Size(197, 20)
        Me.textBoxX6.TabIndex = 3
        'TextBoxX1
        Me.TextBoxX1.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxX1.Border.BorderBottomColorSchemePart = CType(36, DevComponents.DotNetBar.eColorSchemePart)
        Me.TextBoxX1.Border.BorderColorSchemePart = CType(36, DevComponents.DotNetBar.eColorSchemePart)
        Me.TextBoxX1.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxX1.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxX1.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.FocusHighlightEnabled = True
        Me.TextBoxX1.Location = New System.Drawing.Point(336, 378)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.PreventEnterBeep = True
        Me.TextBoxX1.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxX1.TabIndex = 8
        'MaskedTextBoxAdv1
        Me.MaskedTextBoxAdv1.BackgroundStyle.Class = "TextBoxBorder"
        Me.MaskedTextBoxAdv1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MaskedTextBoxAdv1.ButtonClear.Visible = True
        Me.MaskedTextBoxAdv1.Location = New System.Drawing.Point(53, 402)
        Me.MaskedTextBoxAdv1.Name = "MaskedTextBoxAdv1"
        Me.MaskedTextBoxAdv1.Size = New System.Drawing.Size(232, 19)
        Me.MaskedTextBoxAdv1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.MaskedTextBoxAdv1.TabIndex = 7
        Me.MaskedTextBoxAdv1.Text = ""
        '_FrameP_2
        Me._FrameP_2.BackColor = System.Drawing.SystemColors.Control
        Me._FrameP_2.Controls.Add(Me.MEBNumeroDestinatario2)
        Me._FrameP_2.Controls.Add(Me.MEBNumeroDestinatario3)
        Me._FrameP_2.Controls.Add(Me.MEBNumeroDestinatario4)
        Me._FrameP_2.Controls.Add(Me.MEBNumeroDestinatario5)
        Me._FrameP_2.Controls.Add(Me.MEBNumeroDestinatario6)
        Me._FrameP_2.Controls.Add(Me.MEBNumeroDestinatario7)
        Me._FrameP_2.Controls.Add(Me.MEBNumeroDestinatario8)
        Me._FrameP_2.Controls.Add(Me.MEBNumeroDestinatario9)
        Me._FrameP_2.Controls.Add(Me.MEBNumeroDestinatario10)
        Me._FrameP_2.Controls.Add(Me.MEBNombreDestinatario1)
        Me._FrameP_2.Controls.Add(Me.MEBNombreDestinatario2)
        Me._FrameP_2.Controls.Add(Me.MEBNombreDestinatario3)
        Me._FrameP_2.Controls.Add(Me.MEBNombreDestinatario4)
        Me._FrameP_2.Controls.Add(Me.MEBNombreDestinatario5)
        Me._FrameP_2.Controls.Add(Me.MEBNombreDestinatario7)
        Me._FrameP_2.Controls.Add(Me.MEBNombreDestinatario8)
        Me._FrameP_2.Controls.Add(Me.MEBNombreDestinatario9)
        Me._FrameP_2.Controls.Add(Me.MEBNombreDestinatario10)
        Me._FrameP_2.Controls.Add(Me.MEBNumeroDestinatario1)
        Me._FrameP_2.Controls.Add(Me.MEBDescripccionDestinatario1)
        Me._FrameP_2.Controls.Add(Me.MEBDescripccionDestinatario2)
        Me._FrameP_2.Controls.Add(Me.MEBDescripccionDestinatario3)
        Me._FrameP_2.Controls.Add(Me.MEBDescripccionDestinatario4)
        Me._FrameP_2.Controls.Add(Me.MEBDescripccionDestinatario5)
        Me._FrameP_2.Controls.Add(Me.MEBDescripccionDestinatario6)
        Me._FrameP_2.Controls.Add(Me.MEBDescripccionDestinatario7)
        Me._FrameP_2.Controls.Add(Me.MEBDescripccionDestinatario8)
        Me._FrameP_2.Controls.Add(Me.MEBDescripccionDestinatario9)
        Me._FrameP_2.Controls.Add(Me.MEBDescripccionDestinatario10)
        Me._FrameP_2.Controls.Add(Me.MEBNombreDestinatario6)
        Me._FrameP_2.Controls.Add(Me.MEBNumeroDestinatario11)
        Me._FrameP_2.Controls.Add(Me.MEBNombreDestinatario11)
        Me._FrameP_2.Controls.Add(Me.MEBDescripccionDestinatario11)
        Me._FrameP_2.Controls.Add(Me.MEBNumeroDestinatario12)
        Me._FrameP_2.Controls.Add(Me.MEBNombreDestinatario12)
        Me._FrameP_2.Controls.Add(Me.MEBDescripccionDestinatario12)
        Me._FrameP_2.Controls.Add(Me._Label_70)
        Me._FrameP_2.Controls.Add(Me._Label_69)
        Me._FrameP_2.Controls.Add(Me._Label_31)
        Me._FrameP_2.Controls.Add(Me._Label_30)
        Me._FrameP_2.Controls.Add(Me._Label_27)
        Me._FrameP_2.Controls.Add(Me._Label_35)
        Me._FrameP_2.Controls.Add(Me._Label_34)
        Me._FrameP_2.Controls.Add(Me._Label_33)
        Me._FrameP_2.Controls.Add(Me._Label_32)
        Me._FrameP_2.Controls.Add(Me._Label_29)
        Me._FrameP_2.Controls.Add(Me._Label_28)
        Me._FrameP_2.Controls.Add(Me._Label_26)
        Me._FrameP_2.Controls.Add(Me._Label_12)
        Me._FrameP_2.Controls.Add(Me._Label_11)
        Me._FrameP_2.Controls.Add(Me._Label_2)
        Me._FrameP_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._FrameP_2.Location = New System.Drawing.Point(350, 19)
        Me._FrameP_2.Name = "_FrameP_2"
        Me._FrameP_2.Padding = New System.Windows.Forms.Padding(0)
        Me._FrameP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FrameP_2.Size = New System.Drawing.Size(497, 353)
        Me._FrameP_2.TabIndex = 6
        Me._FrameP_2.TabStop = False
        Me._FrameP_2.Text = "Destinatarios"
        'MEBNumeroDestinatario2
        Me.MEBNumeroDestinatario2.AllowPromptAsInput = False
        Me.MEBNumeroDestinatario2.Location = New System.Drawing.Point(176, 72)
        Me.MEBNumeroDestinatario2.Name = "MEBNumeroDestinatario2"
        Me.MEBNumeroDestinatario2.Size = New System.Drawing.Size(113, 20)
        Me.MEBNumeroDestinatario2.TabIndex = 12
        'MEBNumeroDestinatario3
        Me.MEBNumeroDestinatario3.AllowPromptAsInput = False
        Me.MEBNumeroDestinatario3.Location = New System.Drawing.Point(176, 96)
        Me.MEBNumeroDestinatario3.Name = "MEBNumeroDestinatario3"
        Me.MEBNumeroDestinatario3.Size = New System.Drawing.Size(113, 20)
        Me.MEBNumeroDestinatario3.TabIndex = 13
        'MEBNumeroDestinatario4
        Me.MEBNumeroDestinatario4.AllowPromptAsInput = False
        Me.MEBNumeroDestinatario4.Location = New System.Drawing.Point(176, 120)
        Me.MEBNumeroDestinatario4.Name = "MEBNumeroDestinatario4"
        Me.MEBNumeroDestinatario4.Size = New System.Drawing.Size(113, 20)
        Me.MEBNumeroDestinatario4.TabIndex = 14
        'MEBNumeroDestinatario5
        Me.MEBNumeroDestinatario5.AllowPromptAsInput = False
        Me.MEBNumeroDestinatario5.Location = New System.Drawing.Point(176, 144)
        Me.MEBNumeroDestinatario5.Name = "MEBNumeroDestinatario5"
        Me.MEBNumeroDestinatario5.Size = New System.Drawing.Size(113, 20)
        Me.MEBNumeroDestinatario5.TabIndex = 15
        'MEBNumeroDestinatario6
        Me.MEBNumeroDestinatario6.AllowPromptAsInput = False
        Me.MEBNumeroDestinatario6.Location = New System.Drawing.Point(176, 168)
        Me.MEBNumeroDestinatario6.Name = "MEBNumeroDestinatario6"
        Me.MEBNumeroDestinatario6.Size = New System.Drawing.Size(113, 20)
        Me.MEBNumeroDestinatario6.TabIndex = 16
        'MEBNumeroDestinatario7
        Me.MEBNumeroDestinatario7.AllowPromptAsInput = False
        Me.MEBNumeroDestinatario7.Location = New System.Drawing.Point(176, 192)
        Me.MEBNumeroDestinatario7.Name = "MEBNumeroDestinatario7"
        Me.MEBNumeroDestinatario7.Size = New System.Drawing.Size(113, 20)
        Me.MEBNumeroDestinatario7.TabIndex = 17
        'MEBNumeroDestinatario8
        Me.MEBNumeroDestinatario8.AllowPromptAsInput = False
        Me.MEBNumeroDestinatario8.Location = New System.Drawing.Point(176, 216)
        Me.MEBNumeroDestinatario8.Name = "MEBNumeroDestinatario8"
        Me.MEBNumeroDestinatario8.Size = New System.Drawing.Size(113, 20)
        Me.MEBNumeroDestinatario8.TabIndex = 18
        'MEBNumeroDestinatario9
        Me.MEBNumeroDestinatario9.AllowPromptAsInput = False
        Me.MEBNumeroDestinatario9.Location = New System.Drawing.Point(176, 240)
        Me.MEBNumeroDestinatario9.Name = "MEBNumeroDestinatario9"
        Me.MEBNumeroDestinatario9.Size = New System.Drawing.Size(113, 20)
        Me.MEBNumeroDestinatario9.TabIndex = 19
        'MEBNumeroDestinatario10
        Me.MEBNumeroDestinatario10.AllowPromptAsInput = False
        Me.MEBNumeroDestinatario10.Location = New System.Drawing.Point(176, 264)
        Me.MEBNumeroDestinatario10.Name = "MEBNumeroDestinatario10"
        Me.MEBNumeroDestinatario10.Size = New System.Drawing.Size(113, 20)
        Me.MEBNumeroDestinatario10.TabIndex = 20
        'MEBNombreDestinatario1
        Me.MEBNombreDestinatario1.AllowPromptAsInput = False
        Me.MEBNombreDestinatario1.Location = New System.Drawing.Point(88, 48)
        Me.MEBNombreDestinatario1.Name = "MEBNombreDestinatario1"
        Me.MEBNombreDestinatario1.Size = New System.Drawing.Size(89, 20)
        Me.MEBNombreDestinatario1.TabIndex = 57
        'MEBNombreDestinatario2
        Me.MEBNombreDestinatario2.AllowPromptAsInput = False
        Me.MEBNombreDestinatario2.Location = New System.Drawing.Point(88, 72)
        Me.MEBNombreDestinatario2.Name = "MEBNombreDestinatario2"
        Me.MEBNombreDestinatario2.Size = New System.Drawing.Size(89, 20)
        Me.MEBNombreDestinatario2.TabIndex = 58
        'MEBNombreDestinatario3
        Me.MEBNombreDestinatario3.AllowPromptAsInput = False
        Me.MEBNombreDestinatario3.Location = New System.Drawing.Point(88, 96)
        Me.MEBNombreDestinatario3.Name = "MEBNombreDestinatario3"
        Me.MEBNombreDestinatario3.Size = New System.Drawing.Size(89, 20)
        Me.MEBNombreDestinatario3.TabIndex = 59
        'MEBNombreDestinatario4
        Me.MEBNombreDestinatario4.AllowPromptAsInput = False
        Me.MEBNombreDestinatario4.Location = New System.Drawing.Point(88, 120)
        Me.MEBNombreDestinatario4.Name = "MEBNombreDestinatario4"
        Me.MEBNombreDestinatario4.Size = New System.Drawing.Size(89, 20)
        Me.MEBNombreDestinatario4.TabIndex = 60
        'MEBNombreDestinatario5
        Me.MEBNombreDestinatario5.AllowPromptAsInput = False
        Me.MEBNombreDestinatario5.Location = New System.Drawing.Point(88, 144)
        Me.MEBNombreDestinatario5.Name = "MEBNombreDestinatario5"
        Me.MEBNombreDestinatario5.Size = New System.Drawing.Size(89, 20)
        Me.MEBNombreDestinatario5.TabIndex = 61
        'MEBNombreDestinatario7
        Me.MEBNombreDestinatario7.AllowPromptAsInput = False
        Me.MEBNombreDestinatario7.Location = New System.Drawing.Point(88, 192)
        Me.MEBNombreDestinatario7.Name = "MEBNombreDestinatario7"
        Me.MEBNombreDestinatario7.Size = New System.Drawing.Size(89, 20)
        Me.MEBNombreDestinatario7.TabIndex = 62
        'MEBNombreDestinatario8
        Me.MEBNombreDestinatario8.AllowPromptAsInput = False
        Me.MEBNombreDestinatario8.Location = New System.Drawing.Point(88, 216)
        Me.MEBNombreDestinatario8.Name = "MEBNombreDestinatario8"
        Me.MEBNombreDestinatario8.Size = New System.Drawing.Size(89, 20)
        Me.MEBNombreDestinatario8.TabIndex = 63
        'MEBNombreDestinatario9
        Me.MEBNombreDestinatario9.AllowPromptAsInput = False
        Me.MEBNombreDestinatario9.Location = New System.Drawing.Point(88, 240)
        Me.MEBNombreDestinatario9.Name = "MEBNombreDestinatario9"
        Me.MEBNombreDestinatario9.Size = New System.Drawing.Size(89, 20)
        Me.MEBNombreDestinatario9.TabIndex = 64
        'MEBNombreDestinatario10
        Me.MEBNombreDestinatario10.AllowPromptAsInput = False
        Me.MEBNombreDestinatario10.Location = New System.Drawing.Point(88, 264)
        Me.MEBNombreDestinatario10.Name = "MEBNombreDestinatario10"
        Me.MEBNombreDestinatario10.Size = New System.Drawing.Size(89, 20)
        Me.MEBNombreDestinatario10.TabIndex = 65
        'MEBNumeroDestinatario1
        Me.MEBNumeroDestinatario1.AllowPromptAsInput = False
        Me.MEBNumeroDestinatario1.Location = New System.Drawing.Point(176, 48)
        Me.MEBNumeroDestinatario1.Name = "MEBNumeroDestinatario1"
        Me.MEBNumeroDestinatario1.Size = New System.Drawing.Size(113, 20)
        Me.MEBNumeroDestinatario1.TabIndex = 66
        'MEBDescripccionDestinatario1
        Me.MEBDescripccionDestinatario1.AllowPromptAsInput = False
        Me.MEBDescripccionDestinatario1.Location = New System.Drawing.Point(288, 48)
        Me.MEBDescripccionDestinatario1.Name = "MEBDescripccionDestinatario1"
        Me.MEBDescripccionDestinatario1.Size = New System.Drawing.Size(185, 20)
        Me.MEBDescripccionDestinatario1.TabIndex = 171
        Me.MEBDescripccionDestinatario1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        'MEBDescripccionDestinatario2
        Me.MEBDescripccionDestinatario2.AllowPromptAsInput = False
        Me.MEBDescripccionDestinatario2.Location = New System.Drawing.Point(288, 72)
        Me.MEBDescripccionDestinatario2.Name = "MEBDescripccionDestinatario2"
        Me.MEBDescripccionDestinatario2.Size = New System.Drawing.Size(185, 20)
        Me.MEBDescripccionDestinatario2.TabIndex = 172
        Me.MEBDescripccionDestinatario2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        'MEBDescripccionDestinatario3
        Me.MEBDescripccionDestinatario3.AllowPromptAsInput = False
        Me.MEBDescripccionDestinatario3.Location = New System.Drawing.Point(288, 96)
        Me.MEBDescripccionDestinatario3.Name = "MEBDescripccionDestinatario3"
        Me.MEBDescripccionDestinatario3.Size = New System.Drawing.Size(185, 20)
        Me.MEBDescripccionDestinatario3.TabIndex = 173
        Me.MEBDescripccionDestinatario3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        'MEBDescripccionDestinatario4
        Me.MEBDescripccionDestinatario4.AllowPromptAsInput = False
        Me.MEBDescripccionDestinatario4.Location = New System.Drawing.Point(288, 120)
        Me.MEBDescripccionDestinatario4.Name = "MEBDescripccionDestinatario4"
        Me.MEBDescripccionDestinatario4.Size = New System.Drawing.Size(185, 20)
        Me.MEBDescripccionDestinatario4.TabIndex = 174
        Me.MEBDescripccionDestinatario4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        'MEBDescripccionDestinatario5
        Me.MEBDescripccionDestinatario5.AllowPromptAsInput = False
        Me.MEBDescripccionDestinatario5.Location = New System.Drawing.Point(288, 144)
        Me.MEBDescripccionDestinatario5.Name = "MEBDescripccionDestinatario5"
        Me.MEBDescripccionDestinatario5.Size = New System.Drawing.Size(185, 20)
        Me.MEBDescripccionDestinatario5.TabIndex = 175
        Me.MEBDescripccionDestinatario5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        'MEBDescripccionDestinatario6
        Me.MEBDescripccionDestinatario6.AllowPromptAsInput = False
        Me.MEBDescripccionDestinatario6.Location = New System.Drawing.Point(288, 168)
        Me.MEBDescripccionDestinatario6.Name = "MEBDescripccionDestinatario6"
        Me.MEBDescripccionDestinatario6.Size = New System.Drawing.Size(185, 20)
        Me.MEBDescripccionDestinatario6.TabIndex = 176
        Me.MEBDescripccionDestinatario6.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        'MEBDescripccionDestinatario7
        Me.MEBDescripccionDestinatario7.AllowPromptAsInput = False
        Me.MEBDescripccionDestinatario7.Location = New System.Drawing.Point(288, 192)
        Me.MEBDescripccionDestinatario7.Name = "MEBDescripccionDestinatario7"
        Me.MEBDescripccionDestinatario7.Size = New System.Drawing.Size(185, 20)
        Me.MEBDescripccionDestinatario7.TabIndex = 177
        Me.MEBDescripccionDestinatario7.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        'MEBDescripccionDestinatario8
        Me.MEBDescripccionDestinatario8.AllowPromptAsInput = False
        Me.MEBDescripccionDestinatario8.Location = New System.Drawing.Point(288, 216)
        Me.MEBDescripccionDestinatario8.Name = "MEBDescripccionDestinatario8"
        Me.MEBDescripccionDestinatario8.Size = New System.Drawing.Size(185, 20)
        Me.MEBDescripccionDestinatario8.TabIndex = 178
        Me.MEBDescripccionDestinatario8.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        'MEBDescripccionDestinatario9
        Me.MEBDescripccionDestinatario9.AllowPromptAsInput = False
        Me.MEBDescripccionDestinatario9.Location = New System.Drawing.Point(288, 240)
        Me.MEBDescripccionDestinatario9.Name = "MEBDescripccionDestinatario9"
        Me.MEBDescripccionDestinatario9.Size = New System.Drawing.Size(185, 20)
        Me.MEBDescripccionDestinatario9.TabIndex = 179
        Me.MEBDescripccionDestinatario9.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        'MEBDescripccionDestinatario10
        Me.MEBDescripccionDestinatario10.AllowPromptAsInput = False
        Me.MEBDescripccionDestinatario10.Location = New System.Drawing.Point(288, 264)
        Me.MEBDescripccionDestinatario10.Name = "MEBDescripccionDestinatario10"
        Me.MEBDescripccionDestinatario10.Size = New System.Drawing.Size(185, 20)
        Me.MEBDescripccionDestinatario10.TabIndex = 180
        Me.MEBDescripccionDestinatario10.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        'MEBNombreDestinatario6
        Me.MEBNombreDestinatario6.AllowPromptAsInput = False
        Me.MEBNombreDestinatario6.Location = New System.Drawing.Point(88, 168)
        Me.MEBNombreDestinatario6.Name = "MEBNombreDestinatario6"
        Me.MEBNombreDestinatario6.Size = New System.Drawing.Size(89, 20)
        Me.MEBNombreDestinatario6.TabIndex = 233
        'MEBNumeroDestinatario11
        Me.MEBNumeroDestinatario11.AllowPromptAsInput = False
        Me.MEBNumeroDestinatario11.Location = New System.Drawing.Point(175, 288)
        Me.MEBNumeroDestinatario11.Name = "MEBNumeroDestinatario11"
        Me.MEBNumeroDestinatario11.Size = New System.Drawing.Size(113, 20)
        Me.MEBNumeroDestinatario11.TabIndex = 234
        'MEBNombreDestinatario11
        Me.MEBNombreDestinatario11.AllowPromptAsInput = False
        Me.MEBNombreDestinatario11.Location = New System.Drawing.Point(87, 288)
        Me.MEBNombreDestinatario11.Name = "MEBNombreDestinatario11"
        Me.MEBNombreDestinatario11.Size = New System.Drawing.Size(89, 20)
        Me.MEBNombreDestinatario11.TabIndex = 235
        'MEBDescripccionDestinatario11
        Me.MEBDescripccionDestinatario11.AllowPromptAsInput = False
        Me.MEBDescripccionDestinatario11.Location = New System.Drawing.Point(287, 288)
        Me.MEBDescripccionDestinatario11.Name = "MEBDescripccionDestinatario11"
        Me.MEBDescripccionDestinatario11.Size = New System.Drawing.Size(185, 20)
        Me.MEBDescripccionDestinatario11.TabIndex = 236
        Me.MEBDescripccionDestinatario11.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        'MEBNumeroDestinatario12
        Me.MEBNumeroDestinatario12.AllowPromptAsInput = False
        Me.MEBNumeroDestinatario12.Location = New System.Drawing.Point(175, 312)
        Me.MEBNumeroDestinatario12.Name = "MEBNumeroDestinatario12"
        Me.MEBNumeroDestinatario12.Size = New System.Drawing.Size(113, 20)
        Me.MEBNumeroDestinatario12.TabIndex = 238
        'MEBNombreDestinatario12
        Me.MEBNombreDestinatario12.AllowPromptAsInput = False
        Me.MEBNombreDestinatario12.Location = New System.Drawing.Point(87, 312)
        Me.MEBNombreDestinatario12.Name = "MEBNombreDestinatario12"
        Me.MEBNombreDestinatario12.Size = New System.Drawing.Size(89, 20)
        Me.MEBNombreDestinatario12.TabIndex = 239
        'MEBDescripccionDestinatario12
        Me.MEBDescripccionDestinatario12.AllowPromptAsInput = False
        Me.MEBDescripccionDestinatario12.Location = New System.Drawing.Point(287, 312)
        Me.MEBDescripccionDestinatario12.Name = "MEBDescripccionDestinatario12"
        Me.MEBDescripccionDestinatario12.Size = New System.Drawing.Size(185, 20)
        Me.MEBDescripccionDestinatario12.TabIndex = 240
        Me.MEBDescripccionDestinatario12.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '_Label_70
        Me._Label_70.BackColor = System.Drawing.SystemColors.Control
        Me._Label_70.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_70.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_70.Location = New System.Drawing.Point(7, 320)
        Me._Label_70.Name = "_Label_70"
        Me._Label_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_70.Size = New System.Drawing.Size(81, 17)
        Me._Label_70.TabIndex = 241
        Me._Label_70.Text = "Centro control 2"
        '_Label_69
        Me._Label_69.BackColor = System.Drawing.SystemColors.Control
        Me._Label_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_69.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_69.Location = New System.Drawing.Point(7, 296)
        Me._Label_69.Name = "_Label_69"
        Me._Label_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_69.Size = New System.Drawing.Size(81, 17)
        Me._Label_69.TabIndex = 237
        Me._Label_69.Text = "Centro control 1"
        '_Label_31
        Me._Label_31.BackColor = System.Drawing.SystemColors.Control
        Me._Label_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_31.Location = New System.Drawing.Point(320, 24)
        Me._Label_31.Name = "_Label_31"
    End Sub
End Class
