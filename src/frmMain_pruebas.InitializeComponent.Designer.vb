Partial Class frmMain_pruebas
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.stabPrincipal = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me._FrameP_3 = New System.Windows.Forms.GroupBox()
        Me.CheckExterna4CC2 = New System.Windows.Forms.CheckBox()
        Me.CheckExterna4CC1 = New System.Windows.Forms.CheckBox()
        Me.CheckExterna3CC2 = New System.Windows.Forms.CheckBox()
        Me.CheckExterna3CC1 = New System.Windows.Forms.CheckBox()
        Me.CheckExterna2CC2 = New System.Windows.Forms.CheckBox()
        Me.CheckExterna2CC1 = New System.Windows.Forms.CheckBox()
        Me.CheckExterna1CC2 = New System.Windows.Forms.CheckBox()
        Me.CheckExterna1CC1 = New System.Windows.Forms.CheckBox()
        Me.CheckDestelloErroneoCC2 = New System.Windows.Forms.CheckBox()
        Me.CheckDestelloErroneoCC1 = New System.Windows.Forms.CheckBox()
        Me.CheckFalloDestelladorCC2 = New System.Windows.Forms.CheckBox()
        Me.CheckFalloDestelladorCC1 = New System.Windows.Forms.CheckBox()
        Me.CheckIntensidadCoronaCC2 = New System.Windows.Forms.CheckBox()
        Me.CheckIntensidadCoronaCC1 = New System.Windows.Forms.CheckBox()
        Me.CheckIntensidadPanelCC2 = New System.Windows.Forms.CheckBox()
        Me.CheckIntensidadPanelCC1 = New System.Windows.Forms.CheckBox()
        Me.CheckLuzApagadaCC2 = New System.Windows.Forms.CheckBox()
        Me.CheckLuzApagadaCC1 = New System.Windows.Forms.CheckBox()
        Me.CheckBateriaBajaCC2 = New System.Windows.Forms.CheckBox()
        Me.CheckBateriaBajaCC1 = New System.Windows.Forms.CheckBox()
        Me.CheckRoturaCadenaCC2 = New System.Windows.Forms.CheckBox()
        Me.CheckRoturaCadenaCC1 = New System.Windows.Forms.CheckBox()
        Me._ComboDestinatarioExterna4_1 = New System.Windows.Forms.ComboBox()
        Me.CheckTodosExterna4 = New System.Windows.Forms.CheckBox()
        Me._ComboDestinatarioExterna4_0 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioExterna4_2 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioExterna4_3 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioExterna4_4 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioExterna3_1 = New System.Windows.Forms.ComboBox()
        Me.CheckTodosExterna3 = New System.Windows.Forms.CheckBox()
        Me._ComboDestinatarioExterna3_0 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioExterna3_2 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioExterna3_3 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioExterna3_4 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioExterna2_1 = New System.Windows.Forms.ComboBox()
        Me.CheckTodosExterna2 = New System.Windows.Forms.CheckBox()
        Me._ComboDestinatarioExterna2_0 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioExterna2_2 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioExterna2_3 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioExterna2_4 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioExterna1_1 = New System.Windows.Forms.ComboBox()
        Me.CheckTodosExterna1 = New System.Windows.Forms.CheckBox()
        Me._ComboDestinatarioExterna1_0 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioExterna1_2 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioExterna1_3 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioExterna1_4 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioDestelloErroneo_1 = New System.Windows.Forms.ComboBox()
        Me.CheckTodosDestelloErroneo = New System.Windows.Forms.CheckBox()
        Me._ComboDestinatarioDestelloErroneo_0 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioDestelloErroneo_2 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioDestelloErroneo_3 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioDestelloErroneo_4 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioFalloDestellador_1 = New System.Windows.Forms.ComboBox()
        Me.CheckTodosFalloDestellador = New System.Windows.Forms.CheckBox()
        Me._ComboDestinatarioFalloDestellador_0 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioFalloDestellador_2 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioFalloDestellador_3 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioFalloDestellador_4 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioIntensidadCorona_1 = New System.Windows.Forms.ComboBox()
        Me.CheckTodosIntensidadCorona = New System.Windows.Forms.CheckBox()
        Me._ComboDestinatarioIntensidadCorona_0 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioIntensidadCorona_2 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioIntensidadCorona_3 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioIntensidadCorona_4 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioIntensidadPanel_1 = New System.Windows.Forms.ComboBox()
        Me.CheckTodosIntensidadPanel = New System.Windows.Forms.CheckBox()
        Me._ComboDestinatarioIntensidadPanel_0 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioIntensidadPanel_2 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioIntensidadPanel_3 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioIntensidadPanel_4 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioLuzApagada_1 = New System.Windows.Forms.ComboBox()
        Me.CheckTodosLuzApagada = New System.Windows.Forms.CheckBox()
        Me._ComboDestinatarioLuzApagada_0 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioLuzApagada_2 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioLuzApagada_3 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioLuzApagada_4 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioBateriaBaja_1 = New System.Windows.Forms.ComboBox()
        Me.CheckTodosBateriaBaja = New System.Windows.Forms.CheckBox()
        Me._ComboDestinatarioBateriaBaja_0 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioBateriaBaja_2 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioBateriaBaja_3 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioBateriaBaja_4 = New System.Windows.Forms.ComboBox()
        Me.MEBRoturaCadena = New System.Windows.Forms.MaskedTextBox()
        Me.MEBRespuestaRoturaCadena = New System.Windows.Forms.MaskedTextBox()
        Me._ComboDestinatarioRoturaCadena_4 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioRoturaCadena_3 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioRoturaCadena_2 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioRoturaCadena_0 = New System.Windows.Forms.ComboBox()
        Me.CheckTodosRoturacadena = New System.Windows.Forms.CheckBox()
        Me._ComboDestinatarioRoturaCadena_1 = New System.Windows.Forms.ComboBox()
        Me.MEBBateriaBaja = New System.Windows.Forms.MaskedTextBox()
        Me.MEBRespuestaBateriabaja = New System.Windows.Forms.MaskedTextBox()
        Me.MEBLuzApagada = New System.Windows.Forms.MaskedTextBox()
        Me.MEBRespuestaLuzApagada = New System.Windows.Forms.MaskedTextBox()
        Me.MEBIntensidadPanel = New System.Windows.Forms.MaskedTextBox()
        Me.MEBRespuestaIntensidadPanel = New System.Windows.Forms.MaskedTextBox()
        Me.MEBIntensidadCorona = New System.Windows.Forms.MaskedTextBox()
        Me.MEBRespuestaIntensidadCorona = New System.Windows.Forms.MaskedTextBox()
        Me.MEBFalloDestellador = New System.Windows.Forms.MaskedTextBox()
        Me.MEBRespuestaFalloDestellador = New System.Windows.Forms.MaskedTextBox()
        Me.MEBDestelloErroneo = New System.Windows.Forms.MaskedTextBox()
        Me.MEBRespuestaDestelloErroneo = New System.Windows.Forms.MaskedTextBox()
        Me.MEBExterna1 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBRespuestaExterna1 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBExterna2 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBRespuestaExterna2 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBExterna3 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBRespuestaExterna3 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBExterna4 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBRespuestaExterna4 = New System.Windows.Forms.MaskedTextBox()
        Me._Label_72 = New System.Windows.Forms.Label()
        Me._Label_71 = New System.Windows.Forms.Label()
        Me._Label_53 = New System.Windows.Forms.Label()
        Me._Label_52 = New System.Windows.Forms.Label()
        Me._Label_51 = New System.Windows.Forms.Label()
        Me._Label_50 = New System.Windows.Forms.Label()
        Me._Label_49 = New System.Windows.Forms.Label()
        Me._Label_48 = New System.Windows.Forms.Label()
        Me._Label_47 = New System.Windows.Forms.Label()
        Me._Label_46 = New System.Windows.Forms.Label()
        Me._Label_45 = New System.Windows.Forms.Label()
        Me._Label_42 = New System.Windows.Forms.Label()
        Me._Label_44 = New System.Windows.Forms.Label()
        Me._Label_41 = New System.Windows.Forms.Label()
        Me._Label_40 = New System.Windows.Forms.Label()
        Me._Label_39 = New System.Windows.Forms.Label()
        Me._Label_36 = New System.Windows.Forms.Label()
        Me._Label_25 = New System.Windows.Forms.Label()
        Me._Label_1 = New System.Windows.Forms.Label()
        Me._Label_9 = New System.Windows.Forms.Label()
        Me._Label_7 = New System.Windows.Forms.Label()
        Me._FrameP_4 = New System.Windows.Forms.GroupBox()
        Me.CheckDiaNocheCC1 = New System.Windows.Forms.CheckBox()
        Me.CheckDiaNocheCC2 = New System.Windows.Forms.CheckBox()
        Me.CheckNocheDiaCC1 = New System.Windows.Forms.CheckBox()
        Me.CheckNocheDiaCC2 = New System.Windows.Forms.CheckBox()
        Me._ComboDestinatarioAlarmaNocheDia_4 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioAlarmaNocheDia_3 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioAlarmaNocheDia_2 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioAlarmaNocheDia_0 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioAlarmaNocheDia_1 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioAlarmaDiaNoche_1 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioAlarmaDiaNoche_0 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioAlarmaDiaNoche_2 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioAlarmaDiaNoche_3 = New System.Windows.Forms.ComboBox()
        Me._ComboDestinatarioAlarmaDiaNoche_4 = New System.Windows.Forms.ComboBox()
        Me.MEBPasoDiaNoche = New System.Windows.Forms.MaskedTextBox()
        Me.MEBPasoNocheDia = New System.Windows.Forms.MaskedTextBox()
        Me._Label_74 = New System.Windows.Forms.Label()
        Me._Label_73 = New System.Windows.Forms.Label()
        Me._Label_37 = New System.Windows.Forms.Label()
        Me._Label_14 = New System.Windows.Forms.Label()
        Me._Label_13 = New System.Windows.Forms.Label()
        Me._Label_10 = New System.Windows.Forms.Label()
        Me._Label_8 = New System.Windows.Forms.Label()
        Me._Label_6 = New System.Windows.Forms.Label()
        Me._Label_5 = New System.Windows.Forms.Label()
        Me._Label_3 = New System.Windows.Forms.Label()
        Me.stiMensajes = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.groupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.labelX4 = New DevComponents.DotNetBar.LabelX()
        Me.labelX5 = New DevComponents.DotNetBar.LabelX()
        Me.labelX6 = New DevComponents.DotNetBar.LabelX()
        Me.textBoxX4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.textBoxX5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.textBoxX6 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.MaskedTextBoxAdv1 = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv()
        Me._FrameP_2 = New System.Windows.Forms.GroupBox()
        Me.MEBNumeroDestinatario2 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNumeroDestinatario3 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNumeroDestinatario4 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNumeroDestinatario5 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNumeroDestinatario6 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNumeroDestinatario7 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNumeroDestinatario8 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNumeroDestinatario9 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNumeroDestinatario10 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNombreDestinatario1 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNombreDestinatario2 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNombreDestinatario3 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNombreDestinatario4 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNombreDestinatario5 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNombreDestinatario7 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNombreDestinatario8 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNombreDestinatario9 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNombreDestinatario10 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNumeroDestinatario1 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBDescripccionDestinatario1 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBDescripccionDestinatario2 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBDescripccionDestinatario3 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBDescripccionDestinatario4 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBDescripccionDestinatario5 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBDescripccionDestinatario6 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBDescripccionDestinatario7 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBDescripccionDestinatario8 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBDescripccionDestinatario9 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBDescripccionDestinatario10 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNombreDestinatario6 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNumeroDestinatario11 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNombreDestinatario11 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBDescripccionDestinatario11 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNumeroDestinatario12 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBNombreDestinatario12 = New System.Windows.Forms.MaskedTextBox()
        Me.MEBDescripccionDestinatario12 = New System.Windows.Forms.MaskedTextBox()
        Me._Label_70 = New System.Windows.Forms.Label()
        Me._Label_69 = New System.Windows.Forms.Label()
        Me._Label_31 = New System.Windows.Forms.Label()
        Me._Label_30 = New System.Windows.Forms.Label()
        Me._Label_27 = New System.Windows.Forms.Label()
        Me._Label_35 = New System.Windows.Forms.Label()
        Me._Label_34 = New System.Windows.Forms.Label()
        Me._Label_33 = New System.Windows.Forms.Label()
        Me._Label_32 = New System.Windows.Forms.Label()
        Me._Label_29 = New System.Windows.Forms.Label()
        Me._Label_28 = New System.Windows.Forms.Label()
        Me._Label_26 = New System.Windows.Forms.Label()
        Me._Label_12 = New System.Windows.Forms.Label()
        Me._Label_11 = New System.Windows.Forms.Label()
        Me._Label_2 = New System.Windows.Forms.Label()
        Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem()
        Me.tabIdentificacion = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.colMensajeActivacion = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn4 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridRow1 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell49 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell50 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell51 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell52 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridRow2 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell53 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell54 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell55 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell56 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridRow3 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell57 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell58 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell59 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell60 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridRow4 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell61 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell62 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell63 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell64 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridRow5 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell65 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell66 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell67 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell68 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridRow6 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell69 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell70 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell71 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell72 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridRow7 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell73 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell74 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell75 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell76 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridRow8 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell77 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell78 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell79 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell80 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridRow9 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell81 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell82 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell83 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell84 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridRow10 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell85 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell86 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell87 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell88 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridRow11 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell89 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell90 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell91 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell92 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridRow12 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell93 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell94 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell95 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell96 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.sgridDestinatarios = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.ColInfo = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.colNombre = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.colTelefono = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.colDescripcion = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.rowDestinatario1 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell1 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell2 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell3 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell4 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.rowDestinatario2 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell5 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell6 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell7 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell8 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.rowDestinatario3 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell9 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell10 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell11 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell12 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.rowDestinatario4 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell13 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell14 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell15 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell16 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.rowDestinatario5 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell17 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell18 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell19 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell20 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.rowDestinatario6 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell21 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell22 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell23 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell24 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.rowDestinatario7 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell25 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell26 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell27 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell28 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.rowDestinatario8 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell29 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell30 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell31 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell32 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.rowDestinatario9 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell33 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell34 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell35 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell36 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.rowDestinatario10 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell37 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell38 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell39 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell40 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.rowModem1 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell41 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell42 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell43 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell44 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.rowModem2 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridCell45 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell46 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell47 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.GridCell48 = New DevComponents.DotNetBar.SuperGrid.GridCell()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperValidator1 = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.stabPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.stabPrincipal.SuspendLayout()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me._FrameP_3.SuspendLayout()
        Me._FrameP_4.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.groupPanel2.SuspendLayout()
        Me._FrameP_2.SuspendLayout()
        Me.tabIdentificacion.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel2.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'stabPrincipal
        '
        Me.stabPrincipal.ControlBox.CloseBox.Name = ""
        Me.stabPrincipal.ControlBox.MenuBox.Name = ""
        Me.stabPrincipal.ControlBox.Name = ""
        Me.stabPrincipal.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.stabPrincipal.ControlBox.MenuBox, Me.stabPrincipal.ControlBox.CloseBox})
        Me.stabPrincipal.Controls.Add(Me.SuperTabControlPanel3)
        Me.stabPrincipal.Controls.Add(Me.tabIdentificacion)
        Me.stabPrincipal.Controls.Add(Me.SuperTabControlPanel2)
        Me.stabPrincipal.Controls.Add(Me.SuperTabControlPanel1)
        Me.stabPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stabPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.stabPrincipal.Name = "stabPrincipal"
        Me.stabPrincipal.ReorderTabsEnabled = True
        Me.stabPrincipal.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.stabPrincipal.SelectedTabIndex = 0
        Me.stabPrincipal.Size = New System.Drawing.Size(1192, 544)
        Me.stabPrincipal.TabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stabPrincipal.TabIndex = 0
        Me.stabPrincipal.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem3, Me.stiMensajes, Me.SuperTabItem2})
        Me.stabPrincipal.Text = "SuperTabControl1"
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.Controls.Add(Me._FrameP_3)
        Me.SuperTabControlPanel3.Controls.Add(Me._FrameP_4)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(1192, 519)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.stiMensajes
        '
        '_FrameP_3
        '
        Me._FrameP_3.BackColor = System.Drawing.SystemColors.Control
        Me._FrameP_3.Controls.Add(Me.CheckExterna4CC2)
        Me._FrameP_3.Controls.Add(Me.CheckExterna4CC1)
        Me._FrameP_3.Controls.Add(Me.CheckExterna3CC2)
        Me._FrameP_3.Controls.Add(Me.CheckExterna3CC1)
        Me._FrameP_3.Controls.Add(Me.CheckExterna2CC2)
        Me._FrameP_3.Controls.Add(Me.CheckExterna2CC1)
        Me._FrameP_3.Controls.Add(Me.CheckExterna1CC2)
        Me._FrameP_3.Controls.Add(Me.CheckExterna1CC1)
        Me._FrameP_3.Controls.Add(Me.CheckDestelloErroneoCC2)
        Me._FrameP_3.Controls.Add(Me.CheckDestelloErroneoCC1)
        Me._FrameP_3.Controls.Add(Me.CheckFalloDestelladorCC2)
        Me._FrameP_3.Controls.Add(Me.CheckFalloDestelladorCC1)
        Me._FrameP_3.Controls.Add(Me.CheckIntensidadCoronaCC2)
        Me._FrameP_3.Controls.Add(Me.CheckIntensidadCoronaCC1)
        Me._FrameP_3.Controls.Add(Me.CheckIntensidadPanelCC2)
        Me._FrameP_3.Controls.Add(Me.CheckIntensidadPanelCC1)
        Me._FrameP_3.Controls.Add(Me.CheckLuzApagadaCC2)
        Me._FrameP_3.Controls.Add(Me.CheckLuzApagadaCC1)
        Me._FrameP_3.Controls.Add(Me.CheckBateriaBajaCC2)
        Me._FrameP_3.Controls.Add(Me.CheckBateriaBajaCC1)
        Me._FrameP_3.Controls.Add(Me.CheckRoturaCadenaCC2)
        Me._FrameP_3.Controls.Add(Me.CheckRoturaCadenaCC1)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna4_1)
        Me._FrameP_3.Controls.Add(Me.CheckTodosExterna4)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna4_0)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna4_2)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna4_3)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna4_4)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna3_1)
        Me._FrameP_3.Controls.Add(Me.CheckTodosExterna3)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna3_0)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna3_2)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna3_3)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna3_4)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna2_1)
        Me._FrameP_3.Controls.Add(Me.CheckTodosExterna2)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna2_0)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna2_2)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna2_3)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna2_4)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna1_1)
        Me._FrameP_3.Controls.Add(Me.CheckTodosExterna1)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna1_0)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna1_2)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna1_3)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioExterna1_4)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioDestelloErroneo_1)
        Me._FrameP_3.Controls.Add(Me.CheckTodosDestelloErroneo)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioDestelloErroneo_0)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioDestelloErroneo_2)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioDestelloErroneo_3)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioDestelloErroneo_4)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioFalloDestellador_1)
        Me._FrameP_3.Controls.Add(Me.CheckTodosFalloDestellador)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioFalloDestellador_0)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioFalloDestellador_2)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioFalloDestellador_3)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioFalloDestellador_4)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioIntensidadCorona_1)
        Me._FrameP_3.Controls.Add(Me.CheckTodosIntensidadCorona)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioIntensidadCorona_0)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioIntensidadCorona_2)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioIntensidadCorona_3)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioIntensidadCorona_4)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioIntensidadPanel_1)
        Me._FrameP_3.Controls.Add(Me.CheckTodosIntensidadPanel)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioIntensidadPanel_0)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioIntensidadPanel_2)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioIntensidadPanel_3)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioIntensidadPanel_4)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioLuzApagada_1)
        Me._FrameP_3.Controls.Add(Me.CheckTodosLuzApagada)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioLuzApagada_0)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioLuzApagada_2)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioLuzApagada_3)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioLuzApagada_4)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioBateriaBaja_1)
        Me._FrameP_3.Controls.Add(Me.CheckTodosBateriaBaja)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioBateriaBaja_0)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioBateriaBaja_2)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioBateriaBaja_3)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioBateriaBaja_4)
        Me._FrameP_3.Controls.Add(Me.MEBRoturaCadena)
        Me._FrameP_3.Controls.Add(Me.MEBRespuestaRoturaCadena)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioRoturaCadena_4)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioRoturaCadena_3)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioRoturaCadena_2)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioRoturaCadena_0)
        Me._FrameP_3.Controls.Add(Me.CheckTodosRoturacadena)
        Me._FrameP_3.Controls.Add(Me._ComboDestinatarioRoturaCadena_1)
        Me._FrameP_3.Controls.Add(Me.MEBBateriaBaja)
        Me._FrameP_3.Controls.Add(Me.MEBRespuestaBateriabaja)
        Me._FrameP_3.Controls.Add(Me.MEBLuzApagada)
        Me._FrameP_3.Controls.Add(Me.MEBRespuestaLuzApagada)
        Me._FrameP_3.Controls.Add(Me.MEBIntensidadPanel)
        Me._FrameP_3.Controls.Add(Me.MEBRespuestaIntensidadPanel)
        Me._FrameP_3.Controls.Add(Me.MEBIntensidadCorona)
        Me._FrameP_3.Controls.Add(Me.MEBRespuestaIntensidadCorona)
        Me._FrameP_3.Controls.Add(Me.MEBFalloDestellador)
        Me._FrameP_3.Controls.Add(Me.MEBRespuestaFalloDestellador)
        Me._FrameP_3.Controls.Add(Me.MEBDestelloErroneo)
        Me._FrameP_3.Controls.Add(Me.MEBRespuestaDestelloErroneo)
        Me._FrameP_3.Controls.Add(Me.MEBExterna1)
        Me._FrameP_3.Controls.Add(Me.MEBRespuestaExterna1)
        Me._FrameP_3.Controls.Add(Me.MEBExterna2)
        Me._FrameP_3.Controls.Add(Me.MEBRespuestaExterna2)
        Me._FrameP_3.Controls.Add(Me.MEBExterna3)
        Me._FrameP_3.Controls.Add(Me.MEBRespuestaExterna3)
        Me._FrameP_3.Controls.Add(Me.MEBExterna4)
        Me._FrameP_3.Controls.Add(Me.MEBRespuestaExterna4)
        Me._FrameP_3.Controls.Add(Me._Label_72)
        Me._FrameP_3.Controls.Add(Me._Label_71)
        Me._FrameP_3.Controls.Add(Me._Label_53)
        Me._FrameP_3.Controls.Add(Me._Label_52)
        Me._FrameP_3.Controls.Add(Me._Label_51)
        Me._FrameP_3.Controls.Add(Me._Label_50)
        Me._FrameP_3.Controls.Add(Me._Label_49)
        Me._FrameP_3.Controls.Add(Me._Label_48)
        Me._FrameP_3.Controls.Add(Me._Label_47)
        Me._FrameP_3.Controls.Add(Me._Label_46)
        Me._FrameP_3.Controls.Add(Me._Label_45)
        Me._FrameP_3.Controls.Add(Me._Label_42)
        Me._FrameP_3.Controls.Add(Me._Label_44)
        Me._FrameP_3.Controls.Add(Me._Label_41)
        Me._FrameP_3.Controls.Add(Me._Label_40)
        Me._FrameP_3.Controls.Add(Me._Label_39)
        Me._FrameP_3.Controls.Add(Me._Label_36)
        Me._FrameP_3.Controls.Add(Me._Label_25)
        Me._FrameP_3.Controls.Add(Me._Label_1)
        Me._FrameP_3.Controls.Add(Me._Label_9)
        Me._FrameP_3.Controls.Add(Me._Label_7)
        Me._FrameP_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._FrameP_3.Location = New System.Drawing.Point(36, 10)
        Me._FrameP_3.Name = "_FrameP_3"
        Me._FrameP_3.Padding = New System.Windows.Forms.Padding(0)
        Me._FrameP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FrameP_3.Size = New System.Drawing.Size(849, 361)
        Me._FrameP_3.TabIndex = 30
        Me._FrameP_3.TabStop = False
        Me._FrameP_3.Text = "Alarmas"
        '
        'CheckExterna4CC2
        '
        Me.CheckExterna4CC2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckExterna4CC2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckExterna4CC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckExterna4CC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckExterna4CC2.Location = New System.Drawing.Point(826, 296)
        Me.CheckExterna4CC2.Name = "CheckExterna4CC2"
        Me.CheckExterna4CC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckExterna4CC2.Size = New System.Drawing.Size(17, 14)
        Me.CheckExterna4CC2.TabIndex = 265
        Me.CheckExterna4CC2.UseVisualStyleBackColor = False
        '
        'CheckExterna4CC1
        '
        Me.CheckExterna4CC1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckExterna4CC1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckExterna4CC1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckExterna4CC1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckExterna4CC1.Location = New System.Drawing.Point(805, 296)
        Me.CheckExterna4CC1.Name = "CheckExterna4CC1"
        Me.CheckExterna4CC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckExterna4CC1.Size = New System.Drawing.Size(17, 14)
        Me.CheckExterna4CC1.TabIndex = 264
        Me.CheckExterna4CC1.UseVisualStyleBackColor = False
        '
        'CheckExterna3CC2
        '
        Me.CheckExterna3CC2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckExterna3CC2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckExterna3CC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckExterna3CC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckExterna3CC2.Location = New System.Drawing.Point(826, 272)
        Me.CheckExterna3CC2.Name = "CheckExterna3CC2"
        Me.CheckExterna3CC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckExterna3CC2.Size = New System.Drawing.Size(17, 14)
        Me.CheckExterna3CC2.TabIndex = 263
        Me.CheckExterna3CC2.UseVisualStyleBackColor = False
        '
        'CheckExterna3CC1
        '
        Me.CheckExterna3CC1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckExterna3CC1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckExterna3CC1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckExterna3CC1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckExterna3CC1.Location = New System.Drawing.Point(805, 272)
        Me.CheckExterna3CC1.Name = "CheckExterna3CC1"
        Me.CheckExterna3CC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckExterna3CC1.Size = New System.Drawing.Size(17, 14)
        Me.CheckExterna3CC1.TabIndex = 262
        Me.CheckExterna3CC1.UseVisualStyleBackColor = False
        '
        'CheckExterna2CC2
        '
        Me.CheckExterna2CC2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckExterna2CC2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckExterna2CC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckExterna2CC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckExterna2CC2.Location = New System.Drawing.Point(826, 248)
        Me.CheckExterna2CC2.Name = "CheckExterna2CC2"
        Me.CheckExterna2CC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckExterna2CC2.Size = New System.Drawing.Size(17, 14)
        Me.CheckExterna2CC2.TabIndex = 261
        Me.CheckExterna2CC2.UseVisualStyleBackColor = False
        '
        'CheckExterna2CC1
        '
        Me.CheckExterna2CC1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckExterna2CC1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckExterna2CC1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckExterna2CC1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckExterna2CC1.Location = New System.Drawing.Point(805, 248)
        Me.CheckExterna2CC1.Name = "CheckExterna2CC1"
        Me.CheckExterna2CC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckExterna2CC1.Size = New System.Drawing.Size(17, 14)
        Me.CheckExterna2CC1.TabIndex = 260
        Me.CheckExterna2CC1.UseVisualStyleBackColor = False
        '
        'CheckExterna1CC2
        '
        Me.CheckExterna1CC2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckExterna1CC2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckExterna1CC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckExterna1CC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckExterna1CC2.Location = New System.Drawing.Point(826, 224)
        Me.CheckExterna1CC2.Name = "CheckExterna1CC2"
        Me.CheckExterna1CC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckExterna1CC2.Size = New System.Drawing.Size(17, 14)
        Me.CheckExterna1CC2.TabIndex = 259
        Me.CheckExterna1CC2.UseVisualStyleBackColor = False
        '
        'CheckExterna1CC1
        '
        Me.CheckExterna1CC1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckExterna1CC1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckExterna1CC1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckExterna1CC1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckExterna1CC1.Location = New System.Drawing.Point(805, 224)
        Me.CheckExterna1CC1.Name = "CheckExterna1CC1"
        Me.CheckExterna1CC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckExterna1CC1.Size = New System.Drawing.Size(17, 14)
        Me.CheckExterna1CC1.TabIndex = 258
        Me.CheckExterna1CC1.UseVisualStyleBackColor = False
        '
        'CheckDestelloErroneoCC2
        '
        Me.CheckDestelloErroneoCC2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckDestelloErroneoCC2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckDestelloErroneoCC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckDestelloErroneoCC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckDestelloErroneoCC2.Location = New System.Drawing.Point(826, 200)
        Me.CheckDestelloErroneoCC2.Name = "CheckDestelloErroneoCC2"
        Me.CheckDestelloErroneoCC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckDestelloErroneoCC2.Size = New System.Drawing.Size(17, 14)
        Me.CheckDestelloErroneoCC2.TabIndex = 257
        Me.CheckDestelloErroneoCC2.UseVisualStyleBackColor = False
        '
        'CheckDestelloErroneoCC1
        '
        Me.CheckDestelloErroneoCC1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckDestelloErroneoCC1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckDestelloErroneoCC1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckDestelloErroneoCC1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckDestelloErroneoCC1.Location = New System.Drawing.Point(805, 200)
        Me.CheckDestelloErroneoCC1.Name = "CheckDestelloErroneoCC1"
        Me.CheckDestelloErroneoCC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckDestelloErroneoCC1.Size = New System.Drawing.Size(17, 14)
        Me.CheckDestelloErroneoCC1.TabIndex = 256
        Me.CheckDestelloErroneoCC1.UseVisualStyleBackColor = False
        '
        'CheckFalloDestelladorCC2
        '
        Me.CheckFalloDestelladorCC2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckFalloDestelladorCC2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckFalloDestelladorCC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckFalloDestelladorCC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckFalloDestelladorCC2.Location = New System.Drawing.Point(826, 176)
        Me.CheckFalloDestelladorCC2.Name = "CheckFalloDestelladorCC2"
        Me.CheckFalloDestelladorCC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckFalloDestelladorCC2.Size = New System.Drawing.Size(17, 14)
        Me.CheckFalloDestelladorCC2.TabIndex = 255
        Me.CheckFalloDestelladorCC2.UseVisualStyleBackColor = False
        '
        'CheckFalloDestelladorCC1
        '
        Me.CheckFalloDestelladorCC1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckFalloDestelladorCC1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckFalloDestelladorCC1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckFalloDestelladorCC1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckFalloDestelladorCC1.Location = New System.Drawing.Point(805, 176)
        Me.CheckFalloDestelladorCC1.Name = "CheckFalloDestelladorCC1"
        Me.CheckFalloDestelladorCC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckFalloDestelladorCC1.Size = New System.Drawing.Size(17, 14)
        Me.CheckFalloDestelladorCC1.TabIndex = 254
        Me.CheckFalloDestelladorCC1.UseVisualStyleBackColor = False
        '
        'CheckIntensidadCoronaCC2
        '
        Me.CheckIntensidadCoronaCC2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckIntensidadCoronaCC2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckIntensidadCoronaCC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckIntensidadCoronaCC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckIntensidadCoronaCC2.Location = New System.Drawing.Point(826, 152)
        Me.CheckIntensidadCoronaCC2.Name = "CheckIntensidadCoronaCC2"
        Me.CheckIntensidadCoronaCC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckIntensidadCoronaCC2.Size = New System.Drawing.Size(17, 14)
        Me.CheckIntensidadCoronaCC2.TabIndex = 253
        Me.CheckIntensidadCoronaCC2.UseVisualStyleBackColor = False
        '
        'CheckIntensidadCoronaCC1
        '
        Me.CheckIntensidadCoronaCC1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckIntensidadCoronaCC1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckIntensidadCoronaCC1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckIntensidadCoronaCC1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckIntensidadCoronaCC1.Location = New System.Drawing.Point(805, 152)
        Me.CheckIntensidadCoronaCC1.Name = "CheckIntensidadCoronaCC1"
        Me.CheckIntensidadCoronaCC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckIntensidadCoronaCC1.Size = New System.Drawing.Size(17, 14)
        Me.CheckIntensidadCoronaCC1.TabIndex = 252
        Me.CheckIntensidadCoronaCC1.UseVisualStyleBackColor = False
        '
        'CheckIntensidadPanelCC2
        '
        Me.CheckIntensidadPanelCC2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckIntensidadPanelCC2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckIntensidadPanelCC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckIntensidadPanelCC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckIntensidadPanelCC2.Location = New System.Drawing.Point(826, 128)
        Me.CheckIntensidadPanelCC2.Name = "CheckIntensidadPanelCC2"
        Me.CheckIntensidadPanelCC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckIntensidadPanelCC2.Size = New System.Drawing.Size(17, 14)
        Me.CheckIntensidadPanelCC2.TabIndex = 251
        Me.CheckIntensidadPanelCC2.UseVisualStyleBackColor = False
        '
        'CheckIntensidadPanelCC1
        '
        Me.CheckIntensidadPanelCC1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckIntensidadPanelCC1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckIntensidadPanelCC1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckIntensidadPanelCC1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckIntensidadPanelCC1.Location = New System.Drawing.Point(805, 128)
        Me.CheckIntensidadPanelCC1.Name = "CheckIntensidadPanelCC1"
        Me.CheckIntensidadPanelCC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckIntensidadPanelCC1.Size = New System.Drawing.Size(17, 14)
        Me.CheckIntensidadPanelCC1.TabIndex = 250
        Me.CheckIntensidadPanelCC1.UseVisualStyleBackColor = False
        '
        'CheckLuzApagadaCC2
        '
        Me.CheckLuzApagadaCC2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckLuzApagadaCC2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckLuzApagadaCC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckLuzApagadaCC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckLuzApagadaCC2.Location = New System.Drawing.Point(826, 104)
        Me.CheckLuzApagadaCC2.Name = "CheckLuzApagadaCC2"
        Me.CheckLuzApagadaCC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckLuzApagadaCC2.Size = New System.Drawing.Size(17, 14)
        Me.CheckLuzApagadaCC2.TabIndex = 249
        Me.CheckLuzApagadaCC2.UseVisualStyleBackColor = False
        '
        'CheckLuzApagadaCC1
        '
        Me.CheckLuzApagadaCC1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckLuzApagadaCC1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckLuzApagadaCC1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckLuzApagadaCC1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckLuzApagadaCC1.Location = New System.Drawing.Point(805, 104)
        Me.CheckLuzApagadaCC1.Name = "CheckLuzApagadaCC1"
        Me.CheckLuzApagadaCC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckLuzApagadaCC1.Size = New System.Drawing.Size(17, 14)
        Me.CheckLuzApagadaCC1.TabIndex = 248
        Me.CheckLuzApagadaCC1.UseVisualStyleBackColor = False
        '
        'CheckBateriaBajaCC2
        '
        Me.CheckBateriaBajaCC2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBateriaBajaCC2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBateriaBajaCC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBateriaBajaCC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBateriaBajaCC2.Location = New System.Drawing.Point(826, 80)
        Me.CheckBateriaBajaCC2.Name = "CheckBateriaBajaCC2"
        Me.CheckBateriaBajaCC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBateriaBajaCC2.Size = New System.Drawing.Size(17, 14)
        Me.CheckBateriaBajaCC2.TabIndex = 247
        Me.CheckBateriaBajaCC2.UseVisualStyleBackColor = False
        '
        'CheckBateriaBajaCC1
        '
        Me.CheckBateriaBajaCC1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBateriaBajaCC1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBateriaBajaCC1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBateriaBajaCC1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBateriaBajaCC1.Location = New System.Drawing.Point(805, 80)
        Me.CheckBateriaBajaCC1.Name = "CheckBateriaBajaCC1"
        Me.CheckBateriaBajaCC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBateriaBajaCC1.Size = New System.Drawing.Size(17, 14)
        Me.CheckBateriaBajaCC1.TabIndex = 246
        Me.CheckBateriaBajaCC1.UseVisualStyleBackColor = False
        '
        'CheckRoturaCadenaCC2
        '
        Me.CheckRoturaCadenaCC2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckRoturaCadenaCC2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckRoturaCadenaCC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckRoturaCadenaCC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckRoturaCadenaCC2.Location = New System.Drawing.Point(826, 56)
        Me.CheckRoturaCadenaCC2.Name = "CheckRoturaCadenaCC2"
        Me.CheckRoturaCadenaCC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
