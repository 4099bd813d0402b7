Partial Class frmMain_pruebas
    Inherits System.Windows.Forms.Form

#Region "Código generado por el Diseñador de Windows Forms "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain_pruebas))
		Me._Label_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_31.Size = New System.Drawing.Size(73, 17)
		Me._Label_31.TabIndex = 181
		Me._Label_31.Text = "Descripcción"
		Me._Label_30.BackColor = System.Drawing.SystemColors.Control
		Me._Label_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label_30.Location = New System.Drawing.Point(96, 24)
		Me._Label_30.Name = "_Label_30"
		Me._Label_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_30.Size = New System.Drawing.Size(81, 17)
		Me._Label_30.TabIndex = 170
		Me._Label_30.Text = "Nombre"
		Me._Label_27.BackColor = System.Drawing.SystemColors.Control
		Me._Label_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label_27.Location = New System.Drawing.Point(184, 24)
		Me._Label_27.Name = "_Label_27"
		Me._Label_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_27.Size = New System.Drawing.Size(89, 17)
		Me._Label_27.TabIndex = 169
		Me._Label_27.Text = "Numero a marcar"
		Me._Label_35.BackColor = System.Drawing.SystemColors.Control
		Me._Label_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label_35.Location = New System.Drawing.Point(8, 272)
		Me._Label_35.Name = "_Label_35"
		Me._Label_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_35.Size = New System.Drawing.Size(81, 17)
		Me._Label_35.TabIndex = 28
		Me._Label_35.Text = "Destinatario 10"
		Me._Label_34.BackColor = System.Drawing.SystemColors.Control
		Me._Label_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label_34.Location = New System.Drawing.Point(8, 248)
		Me._Label_34.Name = "_Label_34"
		Me._Label_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_34.Size = New System.Drawing.Size(81, 17)
		Me._Label_34.TabIndex = 27
		Me._Label_34.Text = "Destinatario 9"
		Me._Label_33.BackColor = System.Drawing.SystemColors.Control
		Me._Label_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label_33.Location = New System.Drawing.Point(8, 224)
		Me._Label_33.Name = "_Label_33"
		Me._Label_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_33.Size = New System.Drawing.Size(81, 17)
		Me._Label_33.TabIndex = 26
		Me._Label_33.Text = "Destinatario 8"
		Me._Label_32.BackColor = System.Drawing.SystemColors.Control
		Me._Label_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label_32.Location = New System.Drawing.Point(8, 200)
		Me._Label_32.Name = "_Label_32"
		Me._Label_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_32.Size = New System.Drawing.Size(73, 17)
		Me._Label_32.TabIndex = 25
		Me._Label_32.Text = "Destinatario 7"
		Me._Label_29.BackColor = System.Drawing.SystemColors.Control
		Me._Label_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label_29.Location = New System.Drawing.Point(8, 176)
		Me._Label_29.Name = "_Label_29"
		Me._Label_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_29.Size = New System.Drawing.Size(81, 17)
		Me._Label_29.TabIndex = 24
		Me._Label_29.Text = "Destinatario 6"
		Me._Label_28.BackColor = System.Drawing.SystemColors.Control
		Me._Label_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label_28.Location = New System.Drawing.Point(8, 152)
		Me._Label_28.Name = "_Label_28"
		Me._Label_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_28.Size = New System.Drawing.Size(81, 17)
		Me._Label_28.TabIndex = 23
		Me._Label_28.Text = "Destinatario 5"
		Me._Label_26.BackColor = System.Drawing.SystemColors.Control
		Me._Label_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label_26.Location = New System.Drawing.Point(8, 128)
		Me._Label_26.Name = "_Label_26"
		Me._Label_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_26.Size = New System.Drawing.Size(73, 17)
		Me._Label_26.TabIndex = 22
		Me._Label_26.Text = "Destinatario 4"
		Me._Label_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label_12.Location = New System.Drawing.Point(8, 104)
		Me._Label_12.Name = "_Label_12"
		Me._Label_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_12.Size = New System.Drawing.Size(81, 17)
		Me._Label_12.TabIndex = 21
		Me._Label_12.Text = "Destinatario 3"
		Me._Label_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label_11.Location = New System.Drawing.Point(8, 80)
		Me._Label_11.Name = "_Label_11"
		Me._Label_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_11.Size = New System.Drawing.Size(81, 17)
		Me._Label_11.TabIndex = 11
		Me._Label_11.Text = "Destinatario 2"
		Me._Label_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label_2.Location = New System.Drawing.Point(8, 56)
		Me._Label_2.Name = "_Label_2"
		Me._Label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_2.Size = New System.Drawing.Size(73, 17)
		Me._Label_2.TabIndex = 6
		Me._Label_2.Text = "Destinatario 1"
		Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel1
		Me.SuperTabItem3.GlobalItem = False
		Me.SuperTabItem3.Name = "SuperTabItem3"
		Me.SuperTabItem3.Text = "SuperTabItem3"
		Me.tabIdentificacion.Controls.Add(Me.Image1)
		Me.tabIdentificacion.Dock = System.Windows.Forms.DockStyle.Fill
		Me.tabIdentificacion.Location = New System.Drawing.Point(0, 25)
		Me.tabIdentificacion.Name = "tabIdentificacion"
		Me.tabIdentificacion.Size = New System.Drawing.Size(1192, 519)
		Me.tabIdentificacion.TabIndex = 1
		Me.tabIdentificacion.TabItem = Me.SuperTabItem1
		Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
		Me.Image1.Location = New System.Drawing.Point(12, 15)
		Me.Image1.Name = "Image1"
		Me.Image1.Size = New System.Drawing.Size(217, 153)
		Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Image1.TabIndex = 211
		Me.Image1.TabStop = False
		Me.SuperTabItem1.AttachedControl = Me.tabIdentificacion
		Me.SuperTabItem1.GlobalItem = False
		Me.SuperTabItem1.Name = "SuperTabItem1"
		Me.SuperTabItem1.Text = "SuperTabItem1"
		Me.SuperTabControlPanel2.Controls.Add(Me.SuperGridControl1)
		Me.SuperTabControlPanel2.Controls.Add(Me.sgridDestinatarios)
		Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
		Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 25)
		Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
		Me.SuperTabControlPanel2.Size = New System.Drawing.Size(1192, 519)
		Me.SuperTabControlPanel2.TabIndex = 0
		Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
		Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
		Me.SuperGridControl1.Location = New System.Drawing.Point(12, 211)
		Me.SuperGridControl1.Name = "SuperGridControl1"
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn1)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.colMensajeActivacion)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn3)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn4)
		Me.SuperGridControl1.PrimaryGrid.Footer.Text = ""
		Me.SuperGridControl1.PrimaryGrid.Footer.Visible = False
		Me.SuperGridControl1.PrimaryGrid.Header.Text = ""
		Me.SuperGridControl1.PrimaryGrid.MultiSelect = False
        Me.SuperGridControl1.PrimaryGrid.Rows.Add(Me.GridRow1)
        Me.SuperGridControl1.PrimaryGrid.Rows.Add(Me.GridRow2)
        Me.SuperGridControl1.PrimaryGrid.Rows.Add(Me.GridRow3)
        Me.SuperGridControl1.PrimaryGrid.Rows.Add(Me.GridRow4)
        Me.SuperGridControl1.PrimaryGrid.Rows.Add(Me.GridRow5)
        Me.SuperGridControl1.PrimaryGrid.Rows.Add(Me.GridRow6)
        Me.SuperGridControl1.PrimaryGrid.Rows.Add(Me.GridRow7)
        Me.SuperGridControl1.PrimaryGrid.Rows.Add(Me.GridRow8)
        Me.SuperGridControl1.PrimaryGrid.Rows.Add(Me.GridRow9)
        Me.SuperGridControl1.PrimaryGrid.Rows.Add(Me.GridRow10)
        Me.SuperGridControl1.PrimaryGrid.Rows.Add(Me.GridRow11)
        Me.SuperGridControl1.PrimaryGrid.Rows.Add(Me.GridRow12)
		Me.SuperGridControl1.PrimaryGrid.SelectionGranularity = DevComponents.DotNetBar.SuperGrid.SelectionGranularity.Row
		Me.SuperGridControl1.PrimaryGrid.ShowRowHeaders = False
		Me.SuperGridControl1.PrimaryGrid.UseAlternateRowStyle = True
		Me.SuperGridControl1.Size = New System.Drawing.Size(954, 296)
		Me.SuperGridControl1.TabIndex = 3
		Me.SuperGridControl1.Text = "Destinatarios"
		Me.SuperGridControl1.TouchEnabled = False
        Me.GridColumn1.AllowEdit = False
		Me.GridColumn1.CellStyles.Default.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.ColumnSortMode = DevComponents.DotNetBar.SuperGrid.ColumnSortMode.None
        Me.GridColumn1.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridLabelXEditControl)
        Me.GridColumn1.HeaderStyles.Default.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridColumn1.HeaderText = "Alarma"
        Me.GridColumn1.Name = "colAlarma"
        Me.GridColumn1.SortIndicator = DevComponents.DotNetBar.SuperGrid.SortIndicator.None
        Me.colMensajeActivacion.AllowNullCellMerge = DevComponents.DotNetBar.SuperGrid.Style.Tbool.True
        Me.colMensajeActivacion.ColumnSortMode = DevComponents.DotNetBar.SuperGrid.ColumnSortMode.None
        Me.colMensajeActivacion.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.False
        Me.colMensajeActivacion.HeaderStyles.Default.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colMensajeActivacion.HeaderText = "Mensaje activación"
        Me.colMensajeActivacion.Name = "colMensajeActivacion"
        Me.colMensajeActivacion.Width = 180
        Me.GridColumn3.ColumnSortMode = DevComponents.DotNetBar.SuperGrid.ColumnSortMode.None
        Me.GridColumn3.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.False
        Me.GridColumn3.HeaderStyles.Default.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridColumn3.HeaderText = "Mensaje desactivación"
        Me.GridColumn3.Name = "colMensajeDesactivacion"
        Me.GridColumn3.ShowPanelFilterExpr = DevComponents.DotNetBar.SuperGrid.Style.Tbool.True
        Me.GridColumn3.Width = 180
        Me.GridColumn4.AllowNullCellMerge = DevComponents.DotNetBar.SuperGrid.Style.Tbool.True
        Me.GridColumn4.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn4.ColumnSortMode = DevComponents.DotNetBar.SuperGrid.ColumnSortMode.None
        Me.GridColumn4.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridComboBoxExEditControl)
        Me.GridColumn4.HeaderStyles.Default.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridColumn4.HeaderText = "Destinatario 1"
        Me.GridColumn4.Name = "colDestinatario1"
        Me.GridColumn4.NullString = " "
        Me.GridRow1.Cells.Add(Me.GridCell49)
        Me.GridRow1.Cells.Add(Me.GridCell50)
        Me.GridRow1.Cells.Add(Me.GridCell51)
        Me.GridRow1.Cells.Add(Me.GridCell52)
        Me.GridCell49.Value = "Destinatario 1"
        Me.GridRow2.Cells.Add(Me.GridCell53)
        Me.GridRow2.Cells.Add(Me.GridCell54)
        Me.GridRow2.Cells.Add(Me.GridCell55)
        Me.GridRow2.Cells.Add(Me.GridCell56)
        Me.GridCell53.Value = "Destinatario 2"
        Me.GridRow3.Cells.Add(Me.GridCell57)
        Me.GridRow3.Cells.Add(Me.GridCell58)
        Me.GridRow3.Cells.Add(Me.GridCell59)
        Me.GridRow3.Cells.Add(Me.GridCell60)
        Me.GridRow3.Expanded = True
        Me.GridCell57.Value = "Destinatario 3"
        Me.GridRow4.Cells.Add(Me.GridCell61)
        Me.GridRow4.Cells.Add(Me.GridCell62)
        Me.GridRow4.Cells.Add(Me.GridCell63)
        Me.GridRow4.Cells.Add(Me.GridCell64)
        Me.GridCell61.Value = "Destinatario 4"
        Me.GridRow5.Cells.Add(Me.GridCell65)
        Me.GridRow5.Cells.Add(Me.GridCell66)
        Me.GridRow5.Cells.Add(Me.GridCell67)
        Me.GridRow5.Cells.Add(Me.GridCell68)
        Me.GridCell65.Value = "Destinatario 5"
        Me.GridRow6.Cells.Add(Me.GridCell69)
        Me.GridRow6.Cells.Add(Me.GridCell70)
        Me.GridRow6.Cells.Add(Me.GridCell71)
        Me.GridRow6.Cells.Add(Me.GridCell72)
        Me.GridCell69.Value = "Destinatario 6"
        Me.GridRow7.Cells.Add(Me.GridCell73)
        Me.GridRow7.Cells.Add(Me.GridCell74)
        Me.GridRow7.Cells.Add(Me.GridCell75)
        Me.GridRow7.Cells.Add(Me.GridCell76)
        Me.GridCell73.Value = "Destinatario 7"
        Me.GridRow8.Cells.Add(Me.GridCell77)
        Me.GridRow8.Cells.Add(Me.GridCell78)
        Me.GridRow8.Cells.Add(Me.GridCell79)
        Me.GridRow8.Cells.Add(Me.GridCell80)
        Me.GridCell77.Value = "Destinatario 8"
        Me.GridRow9.Cells.Add(Me.GridCell81)
        Me.GridRow9.Cells.Add(Me.GridCell82)
        Me.GridRow9.Cells.Add(Me.GridCell83)
        Me.GridRow9.Cells.Add(Me.GridCell84)
        Me.GridCell81.Value = "Destinatario 9"
        Me.GridRow10.Cells.Add(Me.GridCell85)
        Me.GridRow10.Cells.Add(Me.GridCell86)
        Me.GridRow10.Cells.Add(Me.GridCell87)
        Me.GridRow10.Cells.Add(Me.GridCell88)
        Me.GridCell85.Value = "Destinatario 10"
        Me.GridRow11.Cells.Add(Me.GridCell89)
        Me.GridRow11.Cells.Add(Me.GridCell90)
        Me.GridRow11.Cells.Add(Me.GridCell91)
        Me.GridRow11.Cells.Add(Me.GridCell92)
        Me.GridCell89.Value = "Modem 1"
        Me.GridRow12.Cells.Add(Me.GridCell93)
        Me.GridRow12.Cells.Add(Me.GridCell94)
        Me.GridRow12.Cells.Add(Me.GridCell95)
        Me.GridRow12.Cells.Add(Me.GridCell96)
        Me.GridCell93.Value = "Modem 2"
		Me.sgridDestinatarios.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
		Me.sgridDestinatarios.Location = New System.Drawing.Point(554, 41)
		Me.sgridDestinatarios.Name = "sgridDestinatarios"
        Me.sgridDestinatarios.PrimaryGrid.Columns.Add(Me.ColInfo)
        Me.sgridDestinatarios.PrimaryGrid.Columns.Add(Me.colNombre)
        Me.sgridDestinatarios.PrimaryGrid.Columns.Add(Me.colTelefono)
        Me.sgridDestinatarios.PrimaryGrid.Columns.Add(Me.colDescripcion)
		Me.sgridDestinatarios.PrimaryGrid.Footer.Text = ""
		Me.sgridDestinatarios.PrimaryGrid.Footer.Visible = False
		Me.sgridDestinatarios.PrimaryGrid.Header.Text = ""
		Me.sgridDestinatarios.PrimaryGrid.MultiSelect = False
        Me.sgridDestinatarios.PrimaryGrid.Rows.Add(Me.rowDestinatario1)
        Me.sgridDestinatarios.PrimaryGrid.Rows.Add(Me.rowDestinatario2)
        Me.sgridDestinatarios.PrimaryGrid.Rows.Add(Me.rowDestinatario3)
        Me.sgridDestinatarios.PrimaryGrid.Rows.Add(Me.rowDestinatario4)
        Me.sgridDestinatarios.PrimaryGrid.Rows.Add(Me.rowDestinatario5)
        Me.sgridDestinatarios.PrimaryGrid.Rows.Add(Me.rowDestinatario6)
        Me.sgridDestinatarios.PrimaryGrid.Rows.Add(Me.rowDestinatario7)
        Me.sgridDestinatarios.PrimaryGrid.Rows.Add(Me.rowDestinatario8)
        Me.sgridDestinatarios.PrimaryGrid.Rows.Add(Me.rowDestinatario9)
        Me.sgridDestinatarios.PrimaryGrid.Rows.Add(Me.rowDestinatario10)
        Me.sgridDestinatarios.PrimaryGrid.Rows.Add(Me.rowModem1)
        Me.sgridDestinatarios.PrimaryGrid.Rows.Add(Me.rowModem2)
		Me.sgridDestinatarios.PrimaryGrid.SelectionGranularity = DevComponents.DotNetBar.SuperGrid.SelectionGranularity.Row
		Me.sgridDestinatarios.PrimaryGrid.ShowRowHeaders = False
		Me.sgridDestinatarios.PrimaryGrid.UseAlternateRowStyle = True
		Me.sgridDestinatarios.Size = New System.Drawing.Size(490, 296)
		Me.sgridDestinatarios.TabIndex = 2
		Me.sgridDestinatarios.Text = "Destinatarios"
		Me.sgridDestinatarios.TouchEnabled = False
        Me.ColInfo.AllowEdit = False
		Me.ColInfo.CellStyles.Default.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColInfo.ColumnSortMode = DevComponents.DotNetBar.SuperGrid.ColumnSortMode.None
        Me.ColInfo.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridLabelXEditControl)
		Me.ColInfo.HeaderStyles.Default.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.ColInfo.HeaderText = "Destinatario"
		Me.ColInfo.Name = "colInfo"
		Me.ColInfo.SortIndicator = DevComponents.DotNetBar.SuperGrid.SortIndicator.None
		Me.colNombre.AllowNullCellMerge = DevComponents.DotNetBar.SuperGrid.Style.Tbool.True
		Me.colNombre.ColumnSortMode = DevComponents.DotNetBar.SuperGrid.ColumnSortMode.None
		Me.colNombre.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.False
		Me.colNombre.HeaderStyles.Default.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.colNombre.HeaderText = "Nombre"
		Me.colNombre.Name = "colNombre"
		Me.colTelefono.ColumnSortMode = DevComponents.DotNetBar.SuperGrid.ColumnSortMode.None
		Me.colTelefono.HeaderStyles.Default.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.colTelefono.HeaderText = "Teléfono"
		Me.colTelefono.Name = "colTelefono"
		Me.colTelefono.ShowPanelFilterExpr = DevComponents.DotNetBar.SuperGrid.Style.Tbool.True
		Me.colDescripcion.AllowNullCellMerge = DevComponents.DotNetBar.SuperGrid.Style.Tbool.True
        Me.colDescripcion.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.colDescripcion.ColumnSortMode = DevComponents.DotNetBar.SuperGrid.ColumnSortMode.None
		Me.colDescripcion.HeaderStyles.Default.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.colDescripcion.HeaderText = "Descripción"
		Me.colDescripcion.Name = "colDescripcion"
		Me.colDescripcion.NullString = " "
		Me.rowDestinatario1.Cells.Add(Me.GridCell1)
		Me.rowDestinatario1.Cells.Add(Me.GridCell2)
		Me.rowDestinatario1.Cells.Add(Me.GridCell3)
		Me.rowDestinatario1.Cells.Add(Me.GridCell4)
		Me.GridCell1.Value = "Destinatario 1"
		Me.rowDestinatario2.Cells.Add(Me.GridCell5)
		Me.rowDestinatario2.Cells.Add(Me.GridCell6)
		Me.rowDestinatario2.Cells.Add(Me.GridCell7)
		Me.rowDestinatario2.Cells.Add(Me.GridCell8)
		Me.GridCell5.Value = "Destinatario 2"
		Me.rowDestinatario3.Cells.Add(Me.GridCell9)
		Me.rowDestinatario3.Cells.Add(Me.GridCell10)
		Me.rowDestinatario3.Cells.Add(Me.GridCell11)
		Me.rowDestinatario3.Cells.Add(Me.GridCell12)
		Me.rowDestinatario3.Expanded = True
		Me.GridCell9.Value = "Destinatario 3"
		Me.rowDestinatario4.Cells.Add(Me.GridCell13)
		Me.rowDestinatario4.Cells.Add(Me.GridCell14)
		Me.rowDestinatario4.Cells.Add(Me.GridCell15)
		Me.rowDestinatario4.Cells.Add(Me.GridCell16)
		Me.GridCell13.Value = "Destinatario 4"
		Me.rowDestinatario5.Cells.Add(Me.GridCell17)
		Me.rowDestinatario5.Cells.Add(Me.GridCell18)
		Me.rowDestinatario5.Cells.Add(Me.GridCell19)
		Me.rowDestinatario5.Cells.Add(Me.GridCell20)
		Me.GridCell17.Value = "Destinatario 5"
		Me.rowDestinatario6.Cells.Add(Me.GridCell21)
		Me.rowDestinatario6.Cells.Add(Me.GridCell22)
		Me.rowDestinatario6.Cells.Add(Me.GridCell23)
		Me.rowDestinatario6.Cells.Add(Me.GridCell24)
		Me.GridCell21.Value = "Destinatario 6"
		Me.rowDestinatario7.Cells.Add(Me.GridCell25)
		Me.rowDestinatario7.Cells.Add(Me.GridCell26)
		Me.rowDestinatario7.Cells.Add(Me.GridCell27)
		Me.rowDestinatario7.Cells.Add(Me.GridCell28)
		Me.GridCell25.Value = "Destinatario 7"
		Me.rowDestinatario8.Cells.Add(Me.GridCell29)
		Me.rowDestinatario8.Cells.Add(Me.GridCell30)
		Me.rowDestinatario8.Cells.Add(Me.GridCell31)
		Me.rowDestinatario8.Cells.Add(Me.GridCell32)
		Me.GridCell29.Value = "Destinatario 8"
		Me.rowDestinatario9.Cells.Add(Me.GridCell33)
		Me.rowDestinatario9.Cells.Add(Me.GridCell34)
		Me.rowDestinatario9.Cells.Add(Me.GridCell35)
		Me.rowDestinatario9.Cells.Add(Me.GridCell36)
		Me.GridCell33.Value = "Destinatario 9"
		Me.rowDestinatario10.Cells.Add(Me.GridCell37)
		Me.rowDestinatario10.Cells.Add(Me.GridCell38)
		Me.rowDestinatario10.Cells.Add(Me.GridCell39)
		Me.rowDestinatario10.Cells.Add(Me.GridCell40)
		Me.GridCell37.Value = "Destinatario 10"
		Me.rowModem1.Cells.Add(Me.GridCell41)
		Me.rowModem1.Cells.Add(Me.GridCell42)
		Me.rowModem1.Cells.Add(Me.GridCell43)
		Me.rowModem1.Cells.Add(Me.GridCell44)
		Me.GridCell41.Value = "Modem 1"
		Me.rowModem2.Cells.Add(Me.GridCell45)
		Me.rowModem2.Cells.Add(Me.GridCell46)
		Me.rowModem2.Cells.Add(Me.GridCell47)
		Me.rowModem2.Cells.Add(Me.GridCell48)
		Me.GridCell45.Value = "Modem 2"
		Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
		Me.SuperTabItem2.GlobalItem = False
		Me.SuperTabItem2.Name = "SuperTabItem2"
		Me.SuperTabItem2.Text = "SuperTabItem2"
		Me.SuperValidator1.ContainerControl = Me
		Me.SuperValidator1.ErrorProvider = Me.ErrorProvider1
		Me.ErrorProvider1.ContainerControl = Me
        Me.ErrorProvider1.Icon = CType(resources.GetObject("ErrorProvider1.Icon"), System.Drawing.Icon)
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(1192, 544)
		Me.Controls.Add(Me.stabPrincipal)
		Me.Name = "frmMain_pruebas"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Form1"
		CType(Me.stabPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
		Me.stabPrincipal.ResumeLayout(False)
		Me.SuperTabControlPanel3.ResumeLayout(False)
		Me._FrameP_3.ResumeLayout(False)
		Me._FrameP_3.PerformLayout()
		Me._FrameP_4.ResumeLayout(False)
		Me._FrameP_4.PerformLayout()
		Me.SuperTabControlPanel1.ResumeLayout(False)
		Me.groupPanel2.ResumeLayout(False)
		Me.groupPanel2.PerformLayout()
		Me._FrameP_2.ResumeLayout(False)
		Me._FrameP_2.PerformLayout()
		Me.tabIdentificacion.ResumeLayout(False)
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.SuperTabControlPanel2.ResumeLayout(False)
		CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
