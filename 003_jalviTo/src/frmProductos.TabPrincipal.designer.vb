Partial Class frmProductos
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar mediante el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeTabPrincipal()
        '
        'txtPorcentajePrecio19
        '
        Me.txtPorcentajePrecio19.Name = "txtPorcentajePrecio19"
        Me.txtPorcentajePrecio19.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio19.TabIndex = 82
        Me.txtPorcentajePrecio19.Tag = "PorcentajePrecio19"
        Me.txtPorcentajePrecio19.Text = "0.00"
        Me.txtPorcentajePrecio19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio19, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPorcentajePrecio14
        '
        Me.txtPorcentajePrecio14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio14.Location = New System.Drawing.Point(132, 94)
        Me.txtPorcentajePrecio14.Name = "txtPorcentajePrecio14"
        Me.txtPorcentajePrecio14.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio14.TabIndex = 62
        Me.txtPorcentajePrecio14.Tag = "PorcentajePrecio14"
        Me.txtPorcentajePrecio14.Text = "0.00"
        Me.txtPorcentajePrecio14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio14, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPorcentajePrecio8
        '
        Me.txtPorcentajePrecio8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio8.Location = New System.Drawing.Point(607, 46)
        Me.txtPorcentajePrecio8.Name = "txtPorcentajePrecio8"
        Me.txtPorcentajePrecio8.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio8.TabIndex = 38
        Me.txtPorcentajePrecio8.Tag = "PorcentajePrecio8"
        Me.txtPorcentajePrecio8.Text = "0.00"
        Me.txtPorcentajePrecio8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio8, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPorcentajePrecio3
        '
        Me.txtPorcentajePrecio3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio3.Location = New System.Drawing.Point(364, 22)
        Me.txtPorcentajePrecio3.Name = "txtPorcentajePrecio3"
        Me.txtPorcentajePrecio3.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio3.TabIndex = 18
        Me.txtPorcentajePrecio3.Tag = "PorcentajePrecio3"
        Me.txtPorcentajePrecio3.Text = "0.00"
        Me.txtPorcentajePrecio3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio3, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPorcentajePrecio18
        '
        Me.txtPorcentajePrecio18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio18.Location = New System.Drawing.Point(132, 118)
        Me.txtPorcentajePrecio18.Name = "txtPorcentajePrecio18"
        Me.txtPorcentajePrecio18.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio18.TabIndex = 78
        Me.txtPorcentajePrecio18.Tag = "PorcentajePrecio18"
        Me.txtPorcentajePrecio18.Text = "0.00"
        Me.txtPorcentajePrecio18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio18, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPorcentajePrecio13
        '
        Me.txtPorcentajePrecio13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio13.Location = New System.Drawing.Point(850, 70)
        Me.txtPorcentajePrecio13.Name = "txtPorcentajePrecio13"
        Me.txtPorcentajePrecio13.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio13.TabIndex = 58
        Me.txtPorcentajePrecio13.Tag = "PorcentajePrecio13"
        Me.txtPorcentajePrecio13.Text = "0.00"
        Me.txtPorcentajePrecio13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio13, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPorcentajePrecio7
        '
        Me.txtPorcentajePrecio7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio7.Location = New System.Drawing.Point(364, 46)
        Me.txtPorcentajePrecio7.Name = "txtPorcentajePrecio7"
        Me.txtPorcentajePrecio7.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio7.TabIndex = 34
        Me.txtPorcentajePrecio7.Tag = "PorcentajePrecio7"
        Me.txtPorcentajePrecio7.Text = "0.00"
        Me.txtPorcentajePrecio7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio7, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPorcentajePrecio2
        '
        Me.txtPorcentajePrecio2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio2.Location = New System.Drawing.Point(132, 22)
        Me.txtPorcentajePrecio2.Name = "txtPorcentajePrecio2"
        Me.txtPorcentajePrecio2.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio2.TabIndex = 14
        Me.txtPorcentajePrecio2.Tag = "PorcentajePrecio2"
        Me.txtPorcentajePrecio2.Text = "0.00"
        Me.txtPorcentajePrecio2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio2, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPrecioCostoActual
        '
        Me.txtPrecioCostoActual.Location = New System.Drawing.Point(308, 0)
        Me.txtPrecioCostoActual.Name = "txtPrecioCostoActual"
        Me.txtPrecioCostoActual.Size = New System.Drawing.Size(39, 20)
        Me.txtPrecioCostoActual.TabIndex = 36
        Me.txtPrecioCostoActual.Tag = "CostoActual"
        Me.txtPrecioCostoActual.Text = "0"
        Me.txtPrecioCostoActual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPrecioCostoActual, "Ingrese la cantidad de IEPS en moneda.")
        Me.txtPrecioCostoActual.Visible = False
        '
        'txtUbicacionDescripcion
        '
        Me.txtUbicacionDescripcion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUbicacionDescripcion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUbicacionDescripcion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUbicacionDescripcion.Location = New System.Drawing.Point(91, 15)
        Me.txtUbicacionDescripcion.MaxLength = 500
        Me.txtUbicacionDescripcion.Name = "txtUbicacionDescripcion"
        Me.txtUbicacionDescripcion.RootElement.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUbicacionDescripcion.Size = New System.Drawing.Size(837, 20)
        Me.txtUbicacionDescripcion.TabIndex = 5
        Me.txtUbicacionDescripcion.Tag = "UbicacionDescripcion"
        Me.ToolTip1.SetToolTip(Me.txtUbicacionDescripcion, "Ingrese la clave de su concepto para realizar busquedas rapidas.")
        '
        'txtUbicacionPasillo
        '
        Me.txtUbicacionPasillo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUbicacionPasillo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUbicacionPasillo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUbicacionPasillo.Location = New System.Drawing.Point(91, 41)
        Me.txtUbicacionPasillo.MaxLength = 50
        Me.txtUbicacionPasillo.Name = "txtUbicacionPasillo"
        Me.txtUbicacionPasillo.RootElement.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUbicacionPasillo.Size = New System.Drawing.Size(211, 20)
        Me.txtUbicacionPasillo.TabIndex = 7
        Me.txtUbicacionPasillo.Tag = "UbicacionPasillo"
        Me.ToolTip1.SetToolTip(Me.txtUbicacionPasillo, "Ingrese la clave de su concepto para realizar busquedas rapidas.")
        '
        'txtUbicacionFila
        '
        Me.txtUbicacionFila.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUbicacionFila.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUbicacionFila.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUbicacionFila.Location = New System.Drawing.Point(91, 67)
        Me.txtUbicacionFila.MaxLength = 50
        Me.txtUbicacionFila.Name = "txtUbicacionFila"
        Me.txtUbicacionFila.RootElement.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUbicacionFila.Size = New System.Drawing.Size(211, 20)
        Me.txtUbicacionFila.TabIndex = 7
        Me.txtUbicacionFila.Tag = "UbicacionFila"
        Me.ToolTip1.SetToolTip(Me.txtUbicacionFila, "Ingrese la clave de su concepto para realizar busquedas rapidas.")
        '
        'txtUbicacionNivel
        '
        Me.txtUbicacionNivel.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUbicacionNivel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUbicacionNivel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUbicacionNivel.Location = New System.Drawing.Point(91, 93)
        Me.txtUbicacionNivel.MaxLength = 50
        Me.txtUbicacionNivel.Name = "txtUbicacionNivel"
        Me.txtUbicacionNivel.RootElement.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUbicacionNivel.Size = New System.Drawing.Size(211, 20)
        Me.txtUbicacionNivel.TabIndex = 7
        Me.txtUbicacionNivel.Tag = "UbicacionNivel"
        Me.ToolTip1.SetToolTip(Me.txtUbicacionNivel, "Ingrese la clave de su concepto para realizar busquedas rapidas.")
        '
        'btnHistoricoCostos
        '
        Me.btnHistoricoCostos.BackColor = System.Drawing.Color.Transparent
        Me.btnHistoricoCostos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHistoricoCostos.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnHistoricoCostos.Image = Global.jalviTo.My.Resources.Resources.Actualización_masiva_de_Precios
        Me.btnHistoricoCostos.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnHistoricoCostos.Location = New System.Drawing.Point(39, 36)
        Me.btnHistoricoCostos.Name = "btnHistoricoCostos"
        Me.btnHistoricoCostos.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnHistoricoCostos.Size = New System.Drawing.Size(35, 34)
        Me.btnHistoricoCostos.TabIndex = 66
        Me.btnHistoricoCostos.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnHistoricoCostos, "Histórico de precios de compra")
        '
        'btnProveedores
        '
        Me.btnProveedores.BackColor = System.Drawing.Color.Transparent
        Me.btnProveedores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnProveedores.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnProveedores.Image = Global.jalviTo.My.Resources.Resources.packages1
        Me.btnProveedores.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnProveedores.Location = New System.Drawing.Point(449, 2)
        Me.btnProveedores.Name = "btnProveedores"
        Me.btnProveedores.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnProveedores.Size = New System.Drawing.Size(35, 34)
        Me.btnProveedores.TabIndex = 95
        Me.btnProveedores.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnProveedores, "Proveedores")
        '
        'btnEliminar
        '
        Me.btnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminar.BackColor = System.Drawing.Color.Transparent
        Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEliminar.Image = Global.jalviTo.My.Resources.Resources.Actions_trash_empty_icon
        Me.btnEliminar.Location = New System.Drawing.Point(823, 40)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEliminar.Size = New System.Drawing.Size(79, 39)
        Me.btnEliminar.TabIndex = 3
        Me.btnEliminar.Text = "&Eliminar"
        Me.btnEliminar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnEliminar, "Seleccione la linea que desea eliminar")
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = Global.jalviTo.My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(995, 40)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(79, 39)
        Me.btnCerrar.TabIndex = 5
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnCerrar, "Clic para cerrar pantalla de productos.")
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.BackColor = System.Drawing.Color.Transparent
        Me.btnExport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExport.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnExport.Image = Global.jalviTo.My.Resources.Resources.export_excel_icon
        Me.btnExport.Location = New System.Drawing.Point(909, 40)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnExport.Size = New System.Drawing.Size(79, 39)
        Me.btnExport.TabIndex = 4
        Me.btnExport.Text = "E&xportar"
        Me.btnExport.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnExport, "Clic para exportar la información a Microsoft Excel.")
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Image = Global.jalviTo.My.Resources.Resources.Buscar
        Me.btnBuscar.Location = New System.Drawing.Point(565, 40)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Size = New System.Drawing.Size(79, 39)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnBuscar, "De clic sobre el este botón para realizar la busqueda de algun producto, recuerd" & _
        "e que puede realizar busquedas por la descripción e identificador.")
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Image = Global.jalviTo.My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(737, 40)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Size = New System.Drawing.Size(79, 39)
        Me.btnGuardar.TabIndex = 2
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnGuardar, "Clic para guardar la información ingresada en el formulario.")
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLimpiar.Image = Global.jalviTo.My.Resources.Resources._38
        Me.btnLimpiar.Location = New System.Drawing.Point(651, 40)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLimpiar.Size = New System.Drawing.Size(79, 39)
        Me.btnLimpiar.TabIndex = 1
        Me.btnLimpiar.Text = "&Limpiar"
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnLimpiar, "Clic para limpiar la información que se encuentra en la parte superior (Concepto" & _
        ", identificador, precio publico, etc)")
        '
        'txtidUsuario
        '
        Me.txtidUsuario.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidUsuario.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidUsuario.Location = New System.Drawing.Point(227, 0)
        Me.txtidUsuario.MaxLength = 20
        Me.txtidUsuario.Name = "txtidUsuario"
        Me.txtidUsuario.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidUsuario.Size = New System.Drawing.Size(29, 20)
        Me.txtidUsuario.TabIndex = 3
        Me.txtidUsuario.TabStop = False
        Me.txtidUsuario.Tag = "idUsuario"
        Me.txtidUsuario.Visible = False
        '
        'txtModelo
        '
        Me.txtModelo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtModelo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModelo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtModelo.Location = New System.Drawing.Point(395, 20)
        Me.txtModelo.MaxLength = 15
        Me.txtModelo.Name = "txtModelo"
        Me.txtModelo.RootElement.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtModelo.Size = New System.Drawing.Size(102, 20)
        Me.txtModelo.TabIndex = 6
        Me.txtModelo.Tag = "Modelo"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(393, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 13)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Modelo:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(427, 125)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(67, 13)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "Existencia:"
        '
        'txtExistencia
        '
        Me.txtExistencia.BackColor = System.Drawing.Color.AliceBlue
        Me.txtExistencia.Enabled = False
        Me.txtExistencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExistencia.ForeColor = System.Drawing.Color.Red
        Me.txtExistencia.Location = New System.Drawing.Point(495, 121)
        Me.txtExistencia.Name = "txtExistencia"
        Me.txtExistencia.ReadOnly = True
        Me.txtExistencia.Size = New System.Drawing.Size(51, 20)
        Me.txtExistencia.TabIndex = 29
        Me.txtExistencia.TabStop = False
        Me.txtExistencia.Tag = "Existencia"
        Me.txtExistencia.Text = "0"
        Me.txtExistencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(631, 93)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 13)
        Me.Label20.TabIndex = 34
        Me.Label20.Text = "Venta individual:"
        Me.Label20.Visible = False
        '
        'cbVentaIndividual
        '
        Me.cbVentaIndividual.BackColor = System.Drawing.Color.AliceBlue
        Me.cbVentaIndividual.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbVentaIndividual.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbVentaIndividual.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVentaIndividual.FormattingEnabled = True
        Me.cbVentaIndividual.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbVentaIndividual.Location = New System.Drawing.Point(730, 88)
        Me.cbVentaIndividual.Name = "cbVentaIndividual"
        Me.cbVentaIndividual.Size = New System.Drawing.Size(53, 22)
        Me.cbVentaIndividual.TabIndex = 35
        Me.cbVentaIndividual.Tag = "VentaIndividual"
        Me.cbVentaIndividual.Visible = False
        '
        'txtCantidadBotellas
        '
        Me.txtCantidadBotellas.Location = New System.Drawing.Point(800, 9)
        Me.txtCantidadBotellas.Name = "txtCantidadBotellas"
        Me.txtCantidadBotellas.Size = New System.Drawing.Size(48, 20)
        Me.txtCantidadBotellas.TabIndex = 37
        Me.txtCantidadBotellas.Tag = "CantidadBotellas"
        Me.txtCantidadBotellas.Text = "0"
        Me.txtCantidadBotellas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCantidadBotellas.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(685, 12)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(108, 13)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Cantidad botellas:"
        Me.Label19.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(658, 69)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(73, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "Retornable:"
        Me.Label18.Visible = False
        '
        'cbRetornable
        '
        Me.cbRetornable.BackColor = System.Drawing.Color.AliceBlue
        Me.cbRetornable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRetornable.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbRetornable.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRetornable.FormattingEnabled = True
        Me.cbRetornable.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbRetornable.Location = New System.Drawing.Point(735, 64)
        Me.cbRetornable.Name = "cbRetornable"
        Me.cbRetornable.Size = New System.Drawing.Size(46, 22)
        Me.cbRetornable.TabIndex = 33
        Me.cbRetornable.Tag = "isRetornable"
        Me.cbRetornable.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(152, 125)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "IEPS:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 125)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Aplicar IVA:"
        '
        'lblPrecioCompra
        '
        Me.lblPrecioCompra.AutoSize = True
        Me.lblPrecioCompra.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecioCompra.Location = New System.Drawing.Point(78, 46)
        Me.lblPrecioCompra.Name = "lblPrecioCompra"
        Me.lblPrecioCompra.Size = New System.Drawing.Size(42, 13)
        Me.lblPrecioCompra.TabIndex = 7
        Me.lblPrecioCompra.Text = "Costo:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(192, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 13)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Máximo:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(494, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(59, 13)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "Almacen:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(197, 68)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(51, 13)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Mínimo:"
        '
        'cbAlmacen
        '
        Me.cbAlmacen.BackColor = System.Drawing.Color.AliceBlue
        Me.cbAlmacen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAlmacen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbAlmacen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAlmacen.FormattingEnabled = True
        Me.cbAlmacen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbAlmacen.Location = New System.Drawing.Point(559, 6)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(116, 22)
        Me.cbAlmacen.TabIndex = 24
        Me.cbAlmacen.Tag = "Almacen"
        '
        'txtMaximo
        '
        Me.txtMaximo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtMaximo.Location = New System.Drawing.Point(250, 43)
        Me.txtMaximo.Name = "txtMaximo"
        Me.txtMaximo.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtMaximo.Size = New System.Drawing.Size(64, 20)
        Me.txtMaximo.TabIndex = 12
        Me.txtMaximo.Tag = "Maximo"
        Me.txtMaximo.Text = "0.00"
        Me.txtMaximo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecioCompra
        '
        Me.txtPrecioCompra.Location = New System.Drawing.Point(125, 43)
        Me.txtPrecioCompra.Name = "txtPrecioCompra"
        Me.txtPrecioCompra.Size = New System.Drawing.Size(64, 20)
        Me.txtPrecioCompra.TabIndex = 8
        Me.txtPrecioCompra.Tag = "PrecioCompra"
        Me.txtPrecioCompra.Text = "0.00"
        Me.txtPrecioCompra.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMinimo
        '
        Me.txtMinimo.Location = New System.Drawing.Point(250, 65)
        Me.txtMinimo.Name = "txtMinimo"
        Me.txtMinimo.Size = New System.Drawing.Size(64, 20)
        Me.txtMinimo.TabIndex = 14
        Me.txtMinimo.Tag = "Minimo"
        Me.txtMinimo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecioPorcientoUtilidad
        '
        Me.txtPrecioPorcientoUtilidad.Location = New System.Drawing.Point(125, 65)
        Me.txtPrecioPorcientoUtilidad.Name = "txtPrecioPorcientoUtilidad"
        Me.txtPrecioPorcientoUtilidad.Size = New System.Drawing.Size(64, 20)
        Me.txtPrecioPorcientoUtilidad.TabIndex = 10
        Me.txtPrecioPorcientoUtilidad.Tag = "PorcientoUtilidad"
        Me.txtPrecioPorcientoUtilidad.Text = "0"
        Me.txtPrecioPorcientoUtilidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(10, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Moneda:"
        '
        'lblPorcentajeUtilidad
        '
        Me.lblPorcentajeUtilidad.AutoSize = True
        Me.lblPorcentajeUtilidad.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPorcentajeUtilidad.Location = New System.Drawing.Point(6, 68)
        Me.lblPorcentajeUtilidad.Name = "lblPorcentajeUtilidad"
        Me.lblPorcentajeUtilidad.Size = New System.Drawing.Size(117, 13)
        Me.lblPorcentajeUtilidad.TabIndex = 9
        Me.lblPorcentajeUtilidad.Text = "Porcentaje utilidad:"
        '
        'txtPrecioConIVA
        '
        Me.txtPrecioConIVA.BackColor = System.Drawing.Color.AliceBlue
        Me.txtPrecioConIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecioConIVA.ForeColor = System.Drawing.Color.Red
        Me.txtPrecioConIVA.Location = New System.Drawing.Point(286, 63)
        Me.txtPrecioConIVA.Name = "txtPrecioConIVA"
        Me.txtPrecioConIVA.Size = New System.Drawing.Size(80, 20)
        Me.txtPrecioConIVA.TabIndex = 15
        Me.txtPrecioConIVA.Tag = "PrecioConIVA"
        Me.txtPrecioConIVA.Text = "0"
        Me.txtPrecioConIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(190, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Precio con IVA:"
        '
        'txtCodigoDeBarras
        '
        Me.txtCodigoDeBarras.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodigoDeBarras.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoDeBarras.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCodigoDeBarras.Location = New System.Drawing.Point(624, 20)
        Me.txtCodigoDeBarras.MaxLength = 50
        Me.txtCodigoDeBarras.Name = "txtCodigoDeBarras"
        Me.txtCodigoDeBarras.RootElement.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCodigoDeBarras.Size = New System.Drawing.Size(120, 20)
        Me.txtCodigoDeBarras.TabIndex = 10
        Me.txtCodigoDeBarras.Tag = "CodigoDeBarras"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(623, 5)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 13)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "Código Barra:"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'cbEstatus
        '
        Me.cbEstatus.BackColor = System.Drawing.Color.AliceBlue
        Me.cbEstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ErrorProvider1.SetError(Me.cbEstatus, "Información Requerida")
        Me.cbEstatus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbEstatus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEstatus.FormattingEnabled = True
        Me.cbEstatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEstatus.Location = New System.Drawing.Point(671, 120)
        Me.cbEstatus.Margin = New System.Windows.Forms.Padding(4)
        Me.cbEstatus.Name = "cbEstatus"
        Me.cbEstatus.Size = New System.Drawing.Size(130, 22)
        Me.cbEstatus.TabIndex = 31
        Me.cbEstatus.Tag = ""
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Red
        Me.Label27.Location = New System.Drawing.Point(42, 21)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(139, 15)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "Opciones de compra"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Red
        Me.Label28.Location = New System.Drawing.Point(220, 22)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(70, 15)
        Me.Label28.TabIndex = 5
        Me.Label28.Text = "Inventario"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(244, 125)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(110, 13)
        Me.Label29.TabIndex = 26
        Me.Label29.Text = "Tasa o cuota IEPS:"
        '
        'RadLabel30
        '
        Me.RadLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel30.Location = New System.Drawing.Point(613, 124)
        Me.RadLabel30.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel30.Name = "RadLabel30"
        Me.RadLabel30.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel30.Size = New System.Drawing.Size(51, 16)
        Me.RadLabel30.TabIndex = 30
        Me.RadLabel30.Text = "Estatus:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(152, 7)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(69, 13)
        Me.Label30.TabIndex = 2
        Me.Label30.Text = "Proveedor:"
        '
        'TabControlProductos
        '
        Me.TabControlProductos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControlProductos.Controls.Add(Me.tbPrincipal)
        Me.TabControlProductos.Controls.Add(Me.tbAdicionales)
        Me.TabControlProductos.Controls.Add(Me.tbExtras)
        Me.TabControlProductos.Controls.Add(Me.tbPrecios)
        Me.TabControlProductos.Controls.Add(Me.tbImportar)
        Me.TabControlProductos.Controls.Add(Me.tbUbicacion)
        Me.TabControlProductos.Location = New System.Drawing.Point(12, 33)
        Me.TabControlProductos.Name = "TabControlProductos"
        Me.TabControlProductos.SelectedIndex = 0
        Me.TabControlProductos.Size = New System.Drawing.Size(1065, 177)
        Me.TabControlProductos.TabIndex = 0
        '
        'tbPrincipal
        '
        Me.tbPrincipal.BackColor = System.Drawing.Color.AliceBlue
        Me.tbPrincipal.Controls.Add(Me.lblTieneTallas)
        Me.tbPrincipal.Controls.Add(Me.lblTieneSerie)
        Me.tbPrincipal.Controls.Add(Me.lblTienePromocion)
        Me.tbPrincipal.Controls.Add(Me.lblTienePresentacion)
        Me.tbPrincipal.Controls.Add(Me.lblTienePaquete)
        Me.tbPrincipal.Controls.Add(Me.lblTieneLote)
        Me.tbPrincipal.Controls.Add(Me.lnkEnPedido)
        Me.tbPrincipal.Controls.Add(Me.txtPrecioCostoActual)
        Me.tbPrincipal.Controls.Add(Me.cbPorcientoIEPS)
        Me.tbPrincipal.Controls.Add(Me.btnBuscarClaveProdServ)
        Me.tbPrincipal.Controls.Add(Me.txtClaveProdServ)
        Me.tbPrincipal.Controls.Add(Me.Label37)
        Me.tbPrincipal.Controls.Add(Me.btnSubFamilia)
        Me.tbPrincipal.Controls.Add(Me.cbTipoProductoDetalle)
        Me.tbPrincipal.Controls.Add(Me.txtProducto2)
        Me.tbPrincipal.Controls.Add(Me.Label34)
        Me.tbPrincipal.Controls.Add(Me.txtCodigoDeBarras)
        Me.tbPrincipal.Controls.Add(Me.txtProducto)
        Me.tbPrincipal.Controls.Add(Me.Label3)
        Me.tbPrincipal.Controls.Add(Me.cbEstatus)
        Me.tbPrincipal.Controls.Add(Me.RadLabel30)
        Me.tbPrincipal.Controls.Add(Me.txtidProducto)
        Me.tbPrincipal.Controls.Add(Me.Label12)
        Me.tbPrincipal.Controls.Add(Me.txtIdentificador)
        Me.tbPrincipal.Controls.Add(Me.txtidEmpresa)
        Me.tbPrincipal.Controls.Add(Me.txtPrecioPorcientoIEPS)
        Me.tbPrincipal.Controls.Add(Me.Label29)
        Me.tbPrincipal.Controls.Add(Me.txtidUsuario)
        Me.tbPrincipal.Controls.Add(Me.Label15)
        Me.tbPrincipal.Controls.Add(Me.Label8)
        Me.tbPrincipal.Controls.Add(Me.txtModelo)
        Me.tbPrincipal.Controls.Add(Me.txtPrecioConIVA)
        Me.tbPrincipal.Controls.Add(Me.Label25)
        Me.tbPrincipal.Controls.Add(Me.btnTipoProducto)
        Me.tbPrincipal.Controls.Add(Me.cbTipoProducto)
        Me.tbPrincipal.Controls.Add(Me.Label4)
        Me.tbPrincipal.Controls.Add(Me.lblPrecio1)
        Me.tbPrincipal.Controls.Add(Me.cbUnidadMedida)
        Me.tbPrincipal.Controls.Add(Me.Label1)
        Me.tbPrincipal.Controls.Add(Me.btnUnidadMedida)
        Me.tbPrincipal.Controls.Add(Me.txtPrecio)
        Me.tbPrincipal.Controls.Add(Me.txtIEPS)
        Me.tbPrincipal.Controls.Add(Me.cbAplicaIVA)
        Me.tbPrincipal.Controls.Add(Me.Label5)
        Me.tbPrincipal.Controls.Add(Me.Label2)
        Me.tbPrincipal.Controls.Add(Me.txtExistencia)
        Me.tbPrincipal.Controls.Add(Me.Label17)
        Me.tbPrincipal.Location = New System.Drawing.Point(4, 22)
        Me.tbPrincipal.Name = "tbPrincipal"
        Me.tbPrincipal.Padding = New System.Windows.Forms.Padding(3)
        Me.tbPrincipal.Size = New System.Drawing.Size(1057, 151)
        Me.tbPrincipal.TabIndex = 0
        Me.tbPrincipal.Text = "Productos"
        '
        'lblTieneTallas
        '
        Me.lblTieneTallas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieneTallas.ForeColor = System.Drawing.Color.Red
        Me.lblTieneTallas.Location = New System.Drawing.Point(825, 126)
        Me.lblTieneTallas.Margin = New System.Windows.Forms.Padding(4)
        Me.lblTieneTallas.Name = "lblTieneTallas"
        Me.lblTieneTallas.RootElement.ForeColor = System.Drawing.Color.Red
        Me.lblTieneTallas.Size = New System.Drawing.Size(68, 14)
        Me.lblTieneTallas.TabIndex = 40
        Me.lblTieneTallas.Text = "Tiene Tallas"
        '
        'lblTieneSerie
        '
        Me.lblTieneSerie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieneSerie.ForeColor = System.Drawing.Color.Red
        Me.lblTieneSerie.Location = New System.Drawing.Point(825, 112)
        Me.lblTieneSerie.Margin = New System.Windows.Forms.Padding(4)
        Me.lblTieneSerie.Name = "lblTieneSerie"
        Me.lblTieneSerie.RootElement.ForeColor = System.Drawing.Color.Red
        Me.lblTieneSerie.Size = New System.Drawing.Size(70, 14)
        Me.lblTieneSerie.TabIndex = 39
        Me.lblTieneSerie.Text = "Tiene Series"
        '
        'lblTienePromocion
        '
        Me.lblTienePromocion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTienePromocion.ForeColor = System.Drawing.Color.Red
        Me.lblTienePromocion.Location = New System.Drawing.Point(825, 98)
        Me.lblTienePromocion.Margin = New System.Windows.Forms.Padding(4)
        Me.lblTienePromocion.Name = "lblTienePromocion"
        Me.lblTienePromocion.RootElement.ForeColor = System.Drawing.Color.Red
        Me.lblTienePromocion.Size = New System.Drawing.Size(93, 14)
        Me.lblTienePromocion.TabIndex = 39
        Me.lblTienePromocion.Text = "Tiene Promoción"
        '
        'lblTienePresentacion
        '
        Me.lblTienePresentacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTienePresentacion.ForeColor = System.Drawing.Color.Red
        Me.lblTienePresentacion.Location = New System.Drawing.Point(825, 84)
        Me.lblTienePresentacion.Margin = New System.Windows.Forms.Padding(4)
        Me.lblTienePresentacion.Name = "lblTienePresentacion"
        Me.lblTienePresentacion.RootElement.ForeColor = System.Drawing.Color.Red
        Me.lblTienePresentacion.Size = New System.Drawing.Size(106, 14)
        Me.lblTienePresentacion.TabIndex = 39
        Me.lblTienePresentacion.Text = "Tiene Presentacion"
        '
        'lblTienePaquete
        '
        Me.lblTienePaquete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTienePaquete.ForeColor = System.Drawing.Color.Red
        Me.lblTienePaquete.Location = New System.Drawing.Point(825, 70)
        Me.lblTienePaquete.Margin = New System.Windows.Forms.Padding(4)
        Me.lblTienePaquete.Name = "lblTienePaquete"
        Me.lblTienePaquete.RootElement.ForeColor = System.Drawing.Color.Red
        Me.lblTienePaquete.Size = New System.Drawing.Size(80, 14)
        Me.lblTienePaquete.TabIndex = 39
        Me.lblTienePaquete.Text = "Tiene Paquete"
        '
        'lblTieneLote
        '
        Me.lblTieneLote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub


End Class
