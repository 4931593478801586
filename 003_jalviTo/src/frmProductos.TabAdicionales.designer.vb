Partial Class frmProductos
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTabAdicionales()
        '
        'lblTieneLote
        '
        Me.lblTieneLote.ForeColor = System.Drawing.Color.Red
        Me.lblTieneLote.Location = New System.Drawing.Point(825, 56)
        Me.lblTieneLote.Margin = New System.Windows.Forms.Padding(4)
        Me.lblTieneLote.Name = "lblTieneLote"
        Me.lblTieneLote.RootElement.ForeColor = System.Drawing.Color.Red
        Me.lblTieneLote.Size = New System.Drawing.Size(60, 14)
        Me.lblTieneLote.TabIndex = 38
        Me.lblTieneLote.Text = "Tiene Lote"
        '
        'lnkEnPedido
        '
        Me.lnkEnPedido.AutoSize = True
        Me.lnkEnPedido.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lnkEnPedido.Location = New System.Drawing.Point(552, 125)
        Me.lnkEnPedido.Name = "lnkEnPedido"
        Me.lnkEnPedido.Size = New System.Drawing.Size(54, 13)
        Me.lnkEnPedido.TabIndex = 37
        Me.lnkEnPedido.TabStop = True
        Me.lnkEnPedido.Text = "En pedido"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(749, 5)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(66, 13)
        Me.Label37.TabIndex = 33
        Me.Label37.Text = "Clave SAT:"
        '
        'cbTipoProductoDetalle
        '
        Me.cbTipoProductoDetalle.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTipoProductoDetalle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoProductoDetalle.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTipoProductoDetalle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoProductoDetalle.FormattingEnabled = True
        Me.cbTipoProductoDetalle.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoProductoDetalle.Location = New System.Drawing.Point(434, 90)
        Me.cbTipoProductoDetalle.Name = "cbTipoProductoDetalle"
        Me.cbTipoProductoDetalle.Size = New System.Drawing.Size(229, 22)
        Me.cbTipoProductoDetalle.TabIndex = 23
        Me.cbTipoProductoDetalle.Tag = "TipoProducto"
        '
        'txtProducto2
        '
        Me.txtProducto2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProducto2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProducto2.Location = New System.Drawing.Point(8, 41)
        Me.txtProducto2.MaxLength = 500
        Me.txtProducto2.Name = "txtProducto2"
        Me.txtProducto2.RootElement.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProducto2.Size = New System.Drawing.Size(369, 20)
        Me.txtProducto2.TabIndex = 5
        Me.txtProducto2.Tag = "Producto2"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(363, 93)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(72, 13)
        Me.Label34.TabIndex = 22
        Me.Label34.Text = "Sub familia:"
        '
        'tbAdicionales
        '
        Me.tbAdicionales.BackColor = System.Drawing.Color.AliceBlue
        Me.tbAdicionales.Controls.Add(Me.Label43)
        Me.tbAdicionales.Controls.Add(Me.cbComplementoSAT)
        Me.tbAdicionales.Controls.Add(Me.txtPuntos)
        Me.tbAdicionales.Controls.Add(Me.lblPuntos)
        Me.tbAdicionales.Controls.Add(Me.txtPeso)
        Me.tbAdicionales.Controls.Add(Me.Label42)
        Me.tbAdicionales.Controls.Add(Me.btnProveedores)
        Me.tbAdicionales.Controls.Add(Me.txtPrecioPorcentajeComision)
        Me.tbAdicionales.Controls.Add(Me.txtPrecioImporteComision)
        Me.tbAdicionales.Controls.Add(Me.btnHistoricoCostos)
        Me.tbAdicionales.Controls.Add(Me.txtPrecioUtilidad)
        Me.tbAdicionales.Controls.Add(Me.Label31)
        Me.tbAdicionales.Controls.Add(Me.txtUnidadConversion)
        Me.tbAdicionales.Controls.Add(Me.Label6)
        Me.tbAdicionales.Controls.Add(Me.Label63)
        Me.tbAdicionales.Controls.Add(Me.txtFechaCaducidad)
        Me.tbAdicionales.Controls.Add(Me.cbFacturable)
        Me.tbAdicionales.Controls.Add(Me.txtPedimento)
        Me.tbAdicionales.Controls.Add(Me.Label57)
        Me.tbAdicionales.Controls.Add(Me.cbTienePredial)
        Me.tbAdicionales.Controls.Add(Me.Label55)
        Me.tbAdicionales.Controls.Add(Me.txtRequiereReceta)
        Me.tbAdicionales.Controls.Add(Me.chkRequiereReceta)
        Me.tbAdicionales.Controls.Add(Me.txtPrecioPorcentajeDescuento)
        Me.tbAdicionales.Controls.Add(Me.Label38)
        Me.tbAdicionales.Controls.Add(Me.txtSerie)
        Me.tbAdicionales.Controls.Add(Me.txtLote)
        Me.tbAdicionales.Controls.Add(Me.Label33)
        Me.tbAdicionales.Controls.Add(Me.Label32)
        Me.tbAdicionales.Controls.Add(Me.cbMoneda)
        Me.tbAdicionales.Controls.Add(Me.btnOpenImagen)
        Me.tbAdicionales.Controls.Add(Me.txtCodigoProveedor)
        Me.tbAdicionales.Controls.Add(Me.PictureImagen)
        Me.tbAdicionales.Controls.Add(Me.lblPorcentajeUtilidad)
        Me.tbAdicionales.Controls.Add(Me.Label30)
        Me.tbAdicionales.Controls.Add(Me.Label13)
        Me.tbAdicionales.Controls.Add(Me.txtPrecioPorcientoUtilidad)
        Me.tbAdicionales.Controls.Add(Me.txtMinimo)
        Me.tbAdicionales.Controls.Add(Me.txtPrecioCompra)
        Me.tbAdicionales.Controls.Add(Me.txtMaximo)
        Me.tbAdicionales.Controls.Add(Me.cbAlmacen)
        Me.tbAdicionales.Controls.Add(Me.Label11)
        Me.tbAdicionales.Controls.Add(Me.Label28)
        Me.tbAdicionales.Controls.Add(Me.Label16)
        Me.tbAdicionales.Controls.Add(Me.Label10)
        Me.tbAdicionales.Controls.Add(Me.btnAlmacen)
        Me.tbAdicionales.Controls.Add(Me.Label27)
        Me.tbAdicionales.Controls.Add(Me.lblPrecioCompra)
        Me.tbAdicionales.Controls.Add(Me.cbRetornable)
        Me.tbAdicionales.Controls.Add(Me.Label20)
        Me.tbAdicionales.Controls.Add(Me.Label18)
        Me.tbAdicionales.Controls.Add(Me.cbVentaIndividual)
        Me.tbAdicionales.Controls.Add(Me.Label19)
        Me.tbAdicionales.Controls.Add(Me.txtCantidadBotellas)
        Me.tbAdicionales.Location = New System.Drawing.Point(4, 22)
        Me.tbAdicionales.Name = "tbAdicionales"
        Me.tbAdicionales.Padding = New System.Windows.Forms.Padding(3)
        Me.tbAdicionales.Size = New System.Drawing.Size(1057, 151)
        Me.tbAdicionales.TabIndex = 1
        Me.tbAdicionales.Text = "Adicionales"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(333, 113)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(111, 13)
        Me.Label43.TabIndex = 101
        Me.Label43.Text = "Complemento SAT"
        Me.Label43.Visible = False
        '
        'cbComplementoSAT
        '
        Me.cbComplementoSAT.BackColor = System.Drawing.Color.AliceBlue
        Me.cbComplementoSAT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbComplementoSAT.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbComplementoSAT.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbComplementoSAT.FormattingEnabled = True
        Me.cbComplementoSAT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbComplementoSAT.Location = New System.Drawing.Point(449, 108)
        Me.cbComplementoSAT.Name = "cbComplementoSAT"
        Me.cbComplementoSAT.Size = New System.Drawing.Size(331, 22)
        Me.cbComplementoSAT.TabIndex = 102
        Me.cbComplementoSAT.Tag = "idComplementoSAT"
        Me.cbComplementoSAT.Visible = False
        '
        'txtPuntos
        '
        Me.txtPuntos.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPuntos.Location = New System.Drawing.Point(250, 110)
        Me.txtPuntos.Name = "txtPuntos"
        Me.txtPuntos.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPuntos.Size = New System.Drawing.Size(64, 20)
        Me.txtPuntos.TabIndex = 99
        Me.txtPuntos.Tag = "Puntos"
        Me.txtPuntos.Text = "0"
        Me.txtPuntos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPuntos
        '
        Me.lblPuntos.AutoSize = True
        Me.lblPuntos.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuntos.Location = New System.Drawing.Point(198, 113)
        Me.lblPuntos.Name = "lblPuntos"
        Me.lblPuntos.Size = New System.Drawing.Size(49, 13)
        Me.lblPuntos.TabIndex = 100
        Me.lblPuntos.Text = "Puntos:"
        '
        'txtPeso
        '
        Me.txtPeso.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPeso.Location = New System.Drawing.Point(125, 110)
        Me.txtPeso.Name = "txtPeso"
        Me.txtPeso.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPeso.Size = New System.Drawing.Size(64, 20)
        Me.txtPeso.TabIndex = 13
        Me.txtPeso.Tag = "Peso"
        Me.txtPeso.Text = "0.00"
        Me.txtPeso.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(54, 113)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(70, 13)
        Me.Label42.TabIndex = 98
        Me.Label42.Text = "Peso (kgs):"
        '
        'txtPrecioPorcentajeComision
        '
        Me.txtPrecioPorcentajeComision.Location = New System.Drawing.Point(977, 60)
        Me.txtPrecioPorcentajeComision.Name = "txtPrecioPorcentajeComision"
        Me.txtPrecioPorcentajeComision.Size = New System.Drawing.Size(63, 20)
        Me.txtPrecioPorcentajeComision.TabIndex = 97
        Me.txtPrecioPorcentajeComision.Tag = "PorcentajeComision"
        Me.txtPrecioPorcentajeComision.Text = "0.00"
        Me.txtPrecioPorcentajeComision.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecioPorcentajeComision.Visible = False
        '
        'txtPrecioImporteComision
        '
        Me.txtPrecioImporteComision.Location = New System.Drawing.Point(977, 83)
        Me.txtPrecioImporteComision.Name = "txtPrecioImporteComision"
        Me.txtPrecioImporteComision.Size = New System.Drawing.Size(63, 20)
        Me.txtPrecioImporteComision.TabIndex = 96
        Me.txtPrecioImporteComision.Tag = "ImporteComision"
        Me.txtPrecioImporteComision.Text = "0.00"
        Me.txtPrecioImporteComision.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecioImporteComision.Visible = False
        '
        'txtPrecioUtilidad
        '
        Me.txtPrecioUtilidad.Location = New System.Drawing.Point(125, 87)
        Me.txtPrecioUtilidad.Name = "txtPrecioUtilidad"
        Me.txtPrecioUtilidad.Size = New System.Drawing.Size(64, 20)
        Me.txtPrecioUtilidad.TabIndex = 91
        Me.txtPrecioUtilidad.Tag = "Utilidad"
        Me.txtPrecioUtilidad.Text = "0.00"
        Me.txtPrecioUtilidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(43, 90)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(80, 13)
        Me.Label31.TabIndex = 90
        Me.Label31.Text = "Utilidad en $:"
        '
        'txtUnidadConversion
        '
        Me.txtUnidadConversion.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtUnidadConversion.Location = New System.Drawing.Point(716, 42)
        Me.txtUnidadConversion.Name = "txtUnidadConversion"
        Me.txtUnidadConversion.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtUnidadConversion.Size = New System.Drawing.Size(64, 20)
        Me.txtUnidadConversion.TabIndex = 13
        Me.txtUnidadConversion.Tag = "UnidadConversion"
        Me.txtUnidadConversion.Text = "0.00"
        Me.txtUnidadConversion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(600, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(114, 13)
        Me.Label6.TabIndex = 89
        Me.Label6.Text = "Unidad conversión:"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(459, 93)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(70, 13)
        Me.Label63.TabIndex = 85
        Me.Label63.Text = "Facturable:"
        '
        'txtFechaCaducidad
        '
        Me.txtFechaCaducidad.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaCaducidad.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaCaducidad.Location = New System.Drawing.Point(919, 4)
        Me.txtFechaCaducidad.Mask = "00/00/0000"
        Me.txtFechaCaducidad.Name = "txtFechaCaducidad"
        Me.txtFechaCaducidad.Size = New System.Drawing.Size(26, 20)
        Me.txtFechaCaducidad.TabIndex = 27
        Me.txtFechaCaducidad.Tag = "FechaCaducidad"
        Me.txtFechaCaducidad.ValidatingType = GetType(Date)
        Me.txtFechaCaducidad.Visible = False
        '
        'cbFacturable
        '
        Me.cbFacturable.BackColor = System.Drawing.Color.AliceBlue
        Me.cbFacturable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFacturable.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbFacturable.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFacturable.FormattingEnabled = True
        Me.cbFacturable.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFacturable.Location = New System.Drawing.Point(552, 88)
        Me.cbFacturable.Name = "cbFacturable"
        Me.cbFacturable.Size = New System.Drawing.Size(53, 22)
        Me.cbFacturable.TabIndex = 86
        Me.cbFacturable.Tag = "Facturable"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(447, 69)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(71, 13)
        Me.Label57.TabIndex = 83
        Me.Label57.Text = "Pedimento:"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(320, 43)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(83, 13)
        Me.Label55.TabIndex = 77
        Me.Label55.Text = "Tiene predial:"
        '
        'txtRequiereReceta
        '
        Me.txtRequiereReceta.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRequiereReceta.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRequiereReceta.Location = New System.Drawing.Point(1007, 17)
        Me.txtRequiereReceta.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRequiereReceta.MaxLength = 20
        Me.txtRequiereReceta.Name = "txtRequiereReceta"
        Me.txtRequiereReceta.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRequiereReceta.Size = New System.Drawing.Size(33, 20)
        Me.txtRequiereReceta.TabIndex = 76
        Me.txtRequiereReceta.TabStop = False
        Me.txtRequiereReceta.Tag = "RequiereReceta"
        Me.txtRequiereReceta.Visible = False
        '
        'chkRequiereReceta
        '
        Me.chkRequiereReceta.AutoSize = True
        Me.chkRequiereReceta.Location = New System.Drawing.Point(487, 43)
        Me.chkRequiereReceta.Name = "chkRequiereReceta"
        Me.chkRequiereReceta.Size = New System.Drawing.Size(102, 17)
        Me.chkRequiereReceta.TabIndex = 75
        Me.chkRequiereReceta.Tag = ""
        Me.chkRequiereReceta.Text = "Requiere receta"
        Me.chkRequiereReceta.UseVisualStyleBackColor = True
        '
        'txtPrecioPorcentajeDescuento
        '
        Me.txtPrecioPorcentajeDescuento.Location = New System.Drawing.Point(378, 65)
        Me.txtPrecioPorcentajeDescuento.Name = "txtPrecioPorcentajeDescuento"
        Me.txtPrecioPorcentajeDescuento.Size = New System.Drawing.Size(63, 20)
        Me.txtPrecioPorcentajeDescuento.TabIndex = 72
        Me.txtPrecioPorcentajeDescuento.Tag = "PorcentajeDescuento"
        Me.txtPrecioPorcentajeDescuento.Text = "0.00"
        Me.txtPrecioPorcentajeDescuento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(316, 69)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(56, 13)
        Me.Label38.TabIndex = 71
        Me.Label38.Text = "% Desc.:"
        '
        'txtSerie
        '
        Me.txtSerie.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSerie.Location = New System.Drawing.Point(378, 87)
        Me.txtSerie.MaxLength = 50
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSerie.Size = New System.Drawing.Size(64, 20)
        Me.txtSerie.TabIndex = 31
        Me.txtSerie.Tag = "Serie"
        Me.txtSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLote
        '
        Me.txtLote.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtLote.Location = New System.Drawing.Point(250, 87)
        Me.txtLote.MaxLength = 50
        Me.txtLote.Name = "txtLote"
        Me.txtLote.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtLote.Size = New System.Drawing.Size(64, 20)
        Me.txtLote.TabIndex = 29
        Me.txtLote.Tag = "Lote"
        Me.txtLote.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(337, 90)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(39, 13)
        Me.Label33.TabIndex = 30
        Me.Label33.Text = "Serie:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(211, 90)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(35, 13)
        Me.Label32.TabIndex = 28
        Me.Label32.Text = "Lote:"
        '
        'tbExtras
        '
        Me.tbExtras.BackColor = System.Drawing.Color.AliceBlue
        Me.tbExtras.Controls.Add(Me.lblDocumentos)
        Me.tbExtras.Controls.Add(Me.lblFabrica)
        Me.tbExtras.Controls.Add(Me.btnDocumentos)
        Me.tbExtras.Controls.Add(Me.btnFabrica)
        Me.tbExtras.Controls.Add(Me.lblCostos)
        Me.tbExtras.Controls.Add(Me.btnCostos)
        Me.tbExtras.Controls.Add(Me.lblCodigos)
        Me.tbExtras.Controls.Add(Me.btnCodigos)
        Me.tbExtras.Controls.Add(Me.lblSimilares)
        Me.tbExtras.Controls.Add(Me.btnSimilares)
        Me.tbExtras.Controls.Add(Me.lblPresentaciones)
        Me.tbExtras.Controls.Add(Me.btnPresentaciones)
        Me.tbExtras.Controls.Add(Me.lblPromociones)
        Me.tbExtras.Controls.Add(Me.btnPromociones)
        Me.tbExtras.Controls.Add(Me.lblTalla)
        Me.tbExtras.Controls.Add(Me.btnTallaColor)
        Me.tbExtras.Controls.Add(Me.lblLote)
        Me.tbExtras.Controls.Add(Me.btnLotes)
        Me.tbExtras.Controls.Add(Me.lblSerie)
        Me.tbExtras.Controls.Add(Me.btnSeries)
        Me.tbExtras.Controls.Add(Me.lblPaquete)
        Me.tbExtras.Controls.Add(Me.btnPaquete)
        Me.tbExtras.Location = New System.Drawing.Point(4, 22)
        Me.tbExtras.Name = "tbExtras"
        Me.tbExtras.Padding = New System.Windows.Forms.Padding(3)
        Me.tbExtras.Size = New System.Drawing.Size(1057, 151)
        Me.tbExtras.TabIndex = 5
        Me.tbExtras.Text = "Extras"
        '
        'lblDocumentos
        '
        Me.lblDocumentos.AutoSize = True
        Me.lblDocumentos.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDocumentos.Location = New System.Drawing.Point(7, 95)
        Me.lblDocumentos.Name = "lblDocumentos"
        Me.lblDocumentos.Size = New System.Drawing.Size(81, 13)
        Me.lblDocumentos.TabIndex = 121
        Me.lblDocumentos.Text = "Documentos:"
        '
        'lblFabrica
        '
        Me.lblFabrica.AutoSize = True
        Me.lblFabrica.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFabrica.Location = New System.Drawing.Point(370, 95)
        Me.lblFabrica.Name = "lblFabrica"
        Me.lblFabrica.Size = New System.Drawing.Size(51, 13)
        Me.lblFabrica.TabIndex = 119
        Me.lblFabrica.Text = "Fábrica:"
        Me.lblFabrica.Visible = False
        '
        'btnDocumentos
        '
        Me.btnDocumentos.BackColor = System.Drawing.Color.Transparent
        Me.btnDocumentos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDocumentos.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnDocumentos.Image = My.Resources.Resources._17
        Me.btnDocumentos.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDocumentos.Location = New System.Drawing.Point(88, 86)
        Me.btnDocumentos.Name = "btnDocumentos"
        Me.btnDocumentos.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnDocumentos.Size = New System.Drawing.Size(35, 34)
        Me.btnDocumentos.TabIndex = 120
        Me.btnDocumentos.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnFabrica
        '
        Me.btnFabrica.BackColor = System.Drawing.Color.Transparent
        Me.btnFabrica.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFabrica.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFabrica.Image = My.Resources.Resources.menuProducto
        Me.btnFabrica.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnFabrica.Location = New System.Drawing.Point(424, 86)
        Me.btnFabrica.Name = "btnFabrica"
        Me.btnFabrica.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFabrica.Size = New System.Drawing.Size(35, 34)
        Me.btnFabrica.TabIndex = 118
        Me.btnFabrica.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFabrica.Visible = False
        '
        'lblCostos
        '
        Me.lblCostos.AutoSize = True
        Me.lblCostos.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCostos.Location = New System.Drawing.Point(176, 95)
        Me.lblCostos.Name = "lblCostos"
        Me.lblCostos.Size = New System.Drawing.Size(48, 13)
        Me.lblCostos.TabIndex = 117
        Me.lblCostos.Text = "Costos:"
        '
        'btnCostos
        '
        Me.btnCostos.BackColor = System.Drawing.Color.Transparent
        Me.btnCostos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCostos.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCostos.Image = My.Resources.Resources.Costos
        Me.btnCostos.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCostos.Location = New System.Drawing.Point(224, 86)
        Me.btnCostos.Name = "btnCostos"
        Me.btnCostos.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCostos.Size = New System.Drawing.Size(35, 34)
        Me.btnCostos.TabIndex = 116
        Me.btnCostos.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCodigos
        '
        Me.lblCodigos.AutoSize = True
        Me.lblCodigos.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodigos.Location = New System.Drawing.Point(370, 16)
        Me.lblCodigos.Name = "lblCodigos"
        Me.lblCodigos.Size = New System.Drawing.Size(54, 13)
        Me.lblCodigos.TabIndex = 115
        Me.lblCodigos.Text = "Códigos:"
        '
        'btnCodigos
        '
        Me.btnCodigos.BackColor = System.Drawing.Color.Transparent
        Me.btnCodigos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCodigos.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCodigos.Image = My.Resources.Resources.Codigos
        Me.btnCodigos.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCodigos.Location = New System.Drawing.Point(424, 7)
        Me.btnCodigos.Name = "btnCodigos"
        Me.btnCodigos.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCodigos.Size = New System.Drawing.Size(35, 34)
        Me.btnCodigos.TabIndex = 114
        Me.btnCodigos.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSimilares
        '
        Me.lblSimilares.AutoSize = True
        Me.lblSimilares.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSimilares.Location = New System.Drawing.Point(265, 16)
        Me.lblSimilares.Name = "lblSimilares"
        Me.lblSimilares.Size = New System.Drawing.Size(62, 13)
        Me.lblSimilares.TabIndex = 113
        Me.lblSimilares.Text = "Similares:"
        '
        'btnSimilares
        '
        Me.btnSimilares.BackColor = System.Drawing.Color.Transparent
        Me.btnSimilares.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSimilares.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSimilares.Image = My.Resources.Resources.Similares
        Me.btnSimilares.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSimilares.Location = New System.Drawing.Point(327, 7)
        Me.btnSimilares.Name = "btnSimilares"
        Me.btnSimilares.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSimilares.Size = New System.Drawing.Size(35, 34)
        Me.btnSimilares.TabIndex = 112
        Me.btnSimilares.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPresentaciones
        '
        Me.lblPresentaciones.AutoSize = True
        Me.lblPresentaciones.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPresentaciones.Location = New System.Drawing.Point(126, 15)
        Me.lblPresentaciones.Name = "lblPresentaciones"
        Me.lblPresentaciones.Size = New System.Drawing.Size(97, 13)
        Me.lblPresentaciones.TabIndex = 111
        Me.lblPresentaciones.Text = "Presentaciones:"
        '
        'btnPresentaciones
        '
        Me.btnPresentaciones.BackColor = System.Drawing.Color.Transparent
        Me.btnPresentaciones.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPresentaciones.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnPresentaciones.Image = My.Resources.Resources.Presentaciones
        Me.btnPresentaciones.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnPresentaciones.Location = New System.Drawing.Point(224, 6)
        Me.btnPresentaciones.Name = "btnPresentaciones"
        Me.btnPresentaciones.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnPresentaciones.Size = New System.Drawing.Size(35, 34)
        Me.btnPresentaciones.TabIndex = 110
        Me.btnPresentaciones.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPromociones
        '
        Me.lblPromociones.AutoSize = True
        Me.lblPromociones.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPromociones.Location = New System.Drawing.Point(5, 15)
        Me.lblPromociones.Name = "lblPromociones"
        Me.lblPromociones.Size = New System.Drawing.Size(83, 13)
        Me.lblPromociones.TabIndex = 109
        Me.lblPromociones.Text = "Promociones:"
        '
        'btnPromociones
        '
        Me.btnPromociones.BackColor = System.Drawing.Color.Transparent
        Me.btnPromociones.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPromociones.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnPromociones.Image = My.Resources.Resources.Promociones
        Me.btnPromociones.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnPromociones.Location = New System.Drawing.Point(88, 6)
        Me.btnPromociones.Name = "btnPromociones"
        Me.btnPromociones.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnPromociones.Size = New System.Drawing.Size(35, 34)
        Me.btnPromociones.TabIndex = 108
        Me.btnPromociones.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTalla
        '
        Me.lblTalla.AutoSize = True
        Me.lblTalla.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTalla.Location = New System.Drawing.Point(126, 55)
        Me.lblTalla.Name = "lblTalla"
        Me.lblTalla.Size = New System.Drawing.Size(97, 13)
        Me.lblTalla.TabIndex = 107
        Me.lblTalla.Text = "Tallas y colores:"
        '
        'btnTallaColor
        '
        Me.btnTallaColor.BackColor = System.Drawing.Color.Transparent
        Me.btnTallaColor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTallaColor.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnTallaColor.Image = My.Resources.Resources.TallasyColores
        Me.btnTallaColor.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnTallaColor.Location = New System.Drawing.Point(224, 46)
        Me.btnTallaColor.Name = "btnTallaColor"
        Me.btnTallaColor.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnTallaColor.Size = New System.Drawing.Size(35, 34)
        Me.btnTallaColor.TabIndex = 106
        Me.btnTallaColor.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLote
        '
        Me.lblLote.AutoSize = True
        Me.lblLote.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLote.Location = New System.Drawing.Point(45, 55)
        Me.lblLote.Name = "lblLote"
        Me.lblLote.Size = New System.Drawing.Size(41, 13)
        Me.lblLote.TabIndex = 105
        Me.lblLote.Text = "Lotes:"
        '
        'btnLotes
        '
        Me.btnLotes.BackColor = System.Drawing.Color.Transparent
        Me.btnLotes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLotes.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnLotes.Image = My.Resources.Resources.Lotes
        Me.btnLotes.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLotes.Location = New System.Drawing.Point(88, 46)
        Me.btnLotes.Name = "btnLotes"
        Me.btnLotes.RootElement.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnLotes.Size = New System.Drawing.Size(35, 34)
        Me.btnLotes.TabIndex = 104
        Me.btnLotes.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSerie
        '
        Me.lblSerie.AutoSize = True
        Me.lblSerie.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerie.Location = New System.Drawing.Point(379, 56)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(45, 13)
        Me.lblSerie.TabIndex = 103
        Me.lblSerie.Text = "Series:"
        '
        'btnSeries
        '
        Me.btnSeries.BackColor = System.Drawing.Color.Transparent
        Me.btnSeries.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSeries.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSeries.Image = My.Resources.Resources.Series
        Me.btnSeries.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSeries.Location = New System.Drawing.Point(424, 47)
        Me.btnSeries.Name = "btnSeries"
        Me.btnSeries.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSeries.Size = New System.Drawing.Size(35, 34)
        Me.btnSeries.TabIndex = 102
        Me.btnSeries.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPaquete
        '
        Me.lblPaquete.AutoSize = True
        Me.lblPaquete.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaquete.Location = New System.Drawing.Point(269, 56)
        Me.lblPaquete.Name = "lblPaquete"
        Me.lblPaquete.Size = New System.Drawing.Size(57, 13)
        Me.lblPaquete.TabIndex = 101
        Me.lblPaquete.Text = "Paquete:"
        '
        'btnPaquete
        '
        Me.btnPaquete.BackColor = System.Drawing.Color.Transparent
        Me.btnPaquete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPaquete.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnPaquete.Image = My.Resources.Resources.Paquetes
        Me.btnPaquete.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnPaquete.Location = New System.Drawing.Point(327, 47)
        Me.btnPaquete.Name = "btnPaquete"
        Me.btnPaquete.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnPaquete.Size = New System.Drawing.Size(35, 34)
        Me.btnPaquete.TabIndex = 100
        Me.btnPaquete.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbPrecios
        '
        Me.tbPrecios.BackColor = System.Drawing.Color.AliceBlue
        Me.tbPrecios.Controls.Add(Me.Label41)
        Me.tbPrecios.Controls.Add(Me.Label40)
        Me.tbPrecios.Controls.Add(Me.Label39)
        Me.tbPrecios.Controls.Add(Me.Label36)
        Me.tbPrecios.Controls.Add(Me.Label35)
        Me.tbPrecios.Controls.Add(Me.Label26)
        Me.tbPrecios.Controls.Add(Me.Label14)
        Me.tbPrecios.Controls.Add(Me.Label9)
        Me.tbPrecios.Controls.Add(Me.txtPrecio17Con)
        Me.tbPrecios.Controls.Add(Me.txtPrecio13Con)
        Me.tbPrecios.Controls.Add(Me.txtPrecio9Con)
        Me.tbPrecios.Controls.Add(Me.txtPrecio5Con)
        Me.tbPrecios.Controls.Add(Me.txtPrecio20Con)
        Me.tbPrecios.Controls.Add(Me.txtPrecio16Con)
        Me.tbPrecios.Controls.Add(Me.txtPrecio12Con)
        Me.tbPrecios.Controls.Add(Me.txtPrecio8Con)
        Me.tbPrecios.Controls.Add(Me.txtPrecio4Con)
        Me.tbPrecios.Controls.Add(Me.txtPrecio19Con)
        Me.tbPrecios.Controls.Add(Me.txtPrecio15Con)
        Me.tbPrecios.Controls.Add(Me.txtPrecio11Con)
        Me.tbPrecios.Controls.Add(Me.txtPrecio7Con)
        Me.tbPrecios.Controls.Add(Me.txtPrecio3Con)
        Me.tbPrecios.Controls.Add(Me.txtPrecio18Con)
        Me.tbPrecios.Controls.Add(Me.txtPrecio14Con)
        Me.tbPrecios.Controls.Add(Me.txtPrecio10Con)
        Me.tbPrecios.Controls.Add(Me.txtPrecio6Con)
        Me.tbPrecios.Controls.Add(Me.txtPrecioMayoristaCon)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio9)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio17)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio12)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio6)
        Me.tbPrecios.Controls.Add(Me.Label61)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio16)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio11)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio5)
        Me.tbPrecios.Controls.Add(Me.Label60)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio20)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio15)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio10)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio4)
        Me.tbPrecios.Controls.Add(Me.Label59)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio19)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio14)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio8)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio3)
        Me.tbPrecios.Controls.Add(Me.Label58)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio18)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio13)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio7)
        Me.tbPrecios.Controls.Add(Me.txtPorcentajePrecio2)
        Me.tbPrecios.Controls.Add(Me.txtPrecio20)
        Me.tbPrecios.Controls.Add(Me.lblPrecio20)
        Me.tbPrecios.Controls.Add(Me.txtPrecio16)
        Me.tbPrecios.Controls.Add(Me.lblPrecio16)
        Me.tbPrecios.Controls.Add(Me.txtPrecio19)
        Me.tbPrecios.Controls.Add(Me.lblPrecio19)
        Me.tbPrecios.Controls.Add(Me.txtPrecio18)
        Me.tbPrecios.Controls.Add(Me.lblPrecio18)
        Me.tbPrecios.Controls.Add(Me.txtPrecio17)
        Me.tbPrecios.Controls.Add(Me.lblPrecio17)
        Me.tbPrecios.Controls.Add(Me.txtPrecio13)
        Me.tbPrecios.Controls.Add(Me.lblPrecio13)
        Me.tbPrecios.Controls.Add(Me.txtPrecio14)
        Me.tbPrecios.Controls.Add(Me.lblPrecio14)
        Me.tbPrecios.Controls.Add(Me.txtPrecio15)
        Me.tbPrecios.Controls.Add(Me.lblPrecio15)
        Me.tbPrecios.Controls.Add(Me.txtPrecio9)
        Me.tbPrecios.Controls.Add(Me.lblPrecio9)
        Me.tbPrecios.Controls.Add(Me.txtPrecio12)
        Me.tbPrecios.Controls.Add(Me.lblPrecio12)
        Me.tbPrecios.Controls.Add(Me.txtPrecio11)
        Me.tbPrecios.Controls.Add(Me.lblPrecio11)
        Me.tbPrecios.Controls.Add(Me.txtPrecio10)
        Me.tbPrecios.Controls.Add(Me.lblPrecio10)
        Me.tbPrecios.Controls.Add(Me.txtPrecio6)
        Me.tbPrecios.Controls.Add(Me.lblPrecio6)
        Me.tbPrecios.Controls.Add(Me.txtPrecio7)
        Me.tbPrecios.Controls.Add(Me.lblPrecio7)
        Me.tbPrecios.Controls.Add(Me.txtPrecio8)
        Me.tbPrecios.Controls.Add(Me.lblPrecio8)
        Me.tbPrecios.Controls.Add(Me.txtPrecioMayorista)
        Me.tbPrecios.Controls.Add(Me.lblPrecio2)
        Me.tbPrecios.Controls.Add(Me.txtPrecio5)
        Me.tbPrecios.Controls.Add(Me.lblPrecio5)
        Me.tbPrecios.Controls.Add(Me.txtPrecio4)
        Me.tbPrecios.Controls.Add(Me.lblPrecio4)
        Me.tbPrecios.Controls.Add(Me.txtPrecio3)
        Me.tbPrecios.Controls.Add(Me.lblPrecio3)
        Me.tbPrecios.Location = New System.Drawing.Point(4, 22)
        Me.tbPrecios.Name = "tbPrecios"
        Me.tbPrecios.Padding = New System.Windows.Forms.Padding(3)
        Me.tbPrecios.Size = New System.Drawing.Size(1057, 151)
        Me.tbPrecios.TabIndex = 2
        Me.tbPrecios.Text = "Precios"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(890, 6)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(54, 13)
        Me.Label41.TabIndex = 11
        Me.Label41.Text = "Con Imp"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(650, 6)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(54, 13)
        Me.Label40.TabIndex = 8
        Me.Label40.Text = "Con Imp"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(408, 6)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(54, 13)
        Me.Label39.TabIndex = 5
        Me.Label39.Text = "Con Imp"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(176, 6)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(54, 13)
        Me.Label36.TabIndex = 2
        Me.Label36.Text = "Con Imp"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(792, 6)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(50, 13)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "Sin Imp"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(546, 6)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(50, 13)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "Sin Imp"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
