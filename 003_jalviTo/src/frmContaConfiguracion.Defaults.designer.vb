Partial Class frmContaConfiguracion
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeDefaults()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RadLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel18.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel18.Location = New System.Drawing.Point(459, 92)
        Me.RadLabel18.Name = "RadLabel18"
        Me.RadLabel18.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel18.Size = New System.Drawing.Size(36, 14)
        Me.RadLabel18.TabIndex = 20
        Me.RadLabel18.Text = "SNCF"
        '
        'cbRedondeaPrecio
        '
        Me.cbRedondeaPrecio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRedondeaPrecio.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRedondeaPrecio.FormattingEnabled = True
        Me.cbRedondeaPrecio.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbRedondeaPrecio.Location = New System.Drawing.Point(197, 63)
        Me.cbRedondeaPrecio.Name = "cbRedondeaPrecio"
        Me.cbRedondeaPrecio.Size = New System.Drawing.Size(136, 22)
        Me.cbRedondeaPrecio.TabIndex = 5
        Me.cbRedondeaPrecio.Tag = "RedondeaPrecio"
        Me.cbRedondeaPrecio.Visible = False
        '
        'lblRedondeaPrecios
        '
        Me.lblRedondeaPrecios.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRedondeaPrecios.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblRedondeaPrecios.Location = New System.Drawing.Point(93, 67)
        Me.lblRedondeaPrecios.Name = "lblRedondeaPrecios"
        Me.lblRedondeaPrecios.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblRedondeaPrecios.Size = New System.Drawing.Size(99, 14)
        Me.lblRedondeaPrecios.TabIndex = 4
        Me.lblRedondeaPrecios.Text = "Redondea precios"
        Me.lblRedondeaPrecios.Visible = False
        '
        'cbTieneComplemento
        '
        Me.cbTieneComplemento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTieneComplemento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTieneComplemento.FormattingEnabled = True
        Me.cbTieneComplemento.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTieneComplemento.Location = New System.Drawing.Point(197, 92)
        Me.cbTieneComplemento.Name = "cbTieneComplemento"
        Me.cbTieneComplemento.Size = New System.Drawing.Size(55, 22)
        Me.cbTieneComplemento.TabIndex = 7
        Me.cbTieneComplemento.Tag = "TieneComplemento"
        Me.cbTieneComplemento.Visible = False
        '
        'lblTieneComplemento
        '
        Me.lblTieneComplemento.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieneComplemento.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTieneComplemento.Location = New System.Drawing.Point(76, 96)
        Me.lblTieneComplemento.Name = "lblTieneComplemento"
        Me.lblTieneComplemento.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTieneComplemento.Size = New System.Drawing.Size(116, 14)
        Me.lblTieneComplemento.TabIndex = 6
        Me.lblTieneComplemento.Text = "Tiene Complementos"
        Me.lblTieneComplemento.Visible = False
        '
        'cbTieneAddenda
        '
        Me.cbTieneAddenda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTieneAddenda.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTieneAddenda.FormattingEnabled = True
        Me.cbTieneAddenda.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTieneAddenda.Location = New System.Drawing.Point(197, 121)
        Me.cbTieneAddenda.Name = "cbTieneAddenda"
        Me.cbTieneAddenda.Size = New System.Drawing.Size(55, 22)
        Me.cbTieneAddenda.TabIndex = 9
        Me.cbTieneAddenda.Tag = "TieneAddenda"
        Me.cbTieneAddenda.Visible = False
        '
        'lblTieneAddenda
        '
        Me.lblTieneAddenda.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieneAddenda.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTieneAddenda.Location = New System.Drawing.Point(102, 125)
        Me.lblTieneAddenda.Name = "lblTieneAddenda"
        Me.lblTieneAddenda.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTieneAddenda.Size = New System.Drawing.Size(90, 14)
        Me.lblTieneAddenda.TabIndex = 8
        Me.lblTieneAddenda.Text = "Tiene Addendas"
        Me.lblTieneAddenda.Visible = False
        '
        'dgContaConfiguracion
        '
        Me.dgContaConfiguracion.AllowUserToAddRows = False
        Me.dgContaConfiguracion.AllowUserToDeleteRows = False
        Me.dgContaConfiguracion.AllowUserToOrderColumns = True
        Me.dgContaConfiguracion.AllowUserToResizeRows = False
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgContaConfiguracion.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgContaConfiguracion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgContaConfiguracion.DefaultCellStyle = DataGridViewCellStyle11
        Me.dgContaConfiguracion.Location = New System.Drawing.Point(459, 37)
        Me.dgContaConfiguracion.MultiSelect = False
        Me.dgContaConfiguracion.Name = "dgContaConfiguracion"
        Me.dgContaConfiguracion.ReadOnly = True
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgContaConfiguracion.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dgContaConfiguracion.RowHeadersVisible = False
        Me.dgContaConfiguracion.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgContaConfiguracion.Size = New System.Drawing.Size(132, 29)
        Me.dgContaConfiguracion.TabIndex = 0
        Me.dgContaConfiguracion.TabStop = False
        '
        'cbTienePoliza
        '
        Me.cbTienePoliza.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTienePoliza.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTienePoliza.FormattingEnabled = True
        Me.cbTienePoliza.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTienePoliza.Location = New System.Drawing.Point(197, 150)
        Me.cbTienePoliza.Name = "cbTienePoliza"
        Me.cbTienePoliza.Size = New System.Drawing.Size(55, 22)
        Me.cbTienePoliza.TabIndex = 11
        Me.cbTienePoliza.Tag = "TienePoliza"
        Me.cbTienePoliza.Visible = False
        '
        'lblTienePoliza
        '
        Me.lblTienePoliza.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTienePoliza.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTienePoliza.Location = New System.Drawing.Point(115, 154)
        Me.lblTienePoliza.Name = "lblTienePoliza"
        Me.lblTienePoliza.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTienePoliza.Size = New System.Drawing.Size(77, 14)
        Me.lblTienePoliza.TabIndex = 10
        Me.lblTienePoliza.Text = "Tiene pólizas:"
        Me.lblTienePoliza.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(569, 278)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 17)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Uso del CFDi:"
        '
        'cbusoCFDi
        '
        Me.cbusoCFDi.BackColor = System.Drawing.Color.AliceBlue
        Me.cbusoCFDi.DropDownHeight = 200
        Me.cbusoCFDi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbusoCFDi.DropDownWidth = 450
        Me.cbusoCFDi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbusoCFDi.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbusoCFDi.FormattingEnabled = True
        Me.cbusoCFDi.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbusoCFDi.IntegralHeight = False
        Me.cbusoCFDi.Location = New System.Drawing.Point(565, 297)
        Me.cbusoCFDi.Name = "cbusoCFDi"
        Me.cbusoCFDi.Size = New System.Drawing.Size(171, 22)
        Me.cbusoCFDi.TabIndex = 35
        Me.cbusoCFDi.Tag = "CondicionesPago"
        '
        'cbMostrarPreciosConImpuestos
        '
        Me.cbMostrarPreciosConImpuestos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMostrarPreciosConImpuestos.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMostrarPreciosConImpuestos.FormattingEnabled = True
        Me.cbMostrarPreciosConImpuestos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMostrarPreciosConImpuestos.Location = New System.Drawing.Point(500, 144)
        Me.cbMostrarPreciosConImpuestos.Name = "cbMostrarPreciosConImpuestos"
        Me.cbMostrarPreciosConImpuestos.Size = New System.Drawing.Size(55, 22)
        Me.cbMostrarPreciosConImpuestos.TabIndex = 25
        Me.cbMostrarPreciosConImpuestos.Tag = "MostrarPreciosConImpuestos"
        '
        'RadLabel1
        '
        Me.RadLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Location = New System.Drawing.Point(323, 147)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Size = New System.Drawing.Size(172, 14)
        Me.RadLabel1.TabIndex = 24
        Me.RadLabel1.Text = "Mostrar Precios Con Impuestos:"
        '
        'cbBusquedaPorCodigoBarras
        '
        Me.cbBusquedaPorCodigoBarras.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBusquedaPorCodigoBarras.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBusquedaPorCodigoBarras.FormattingEnabled = True
        Me.cbBusquedaPorCodigoBarras.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbBusquedaPorCodigoBarras.Location = New System.Drawing.Point(500, 172)
        Me.cbBusquedaPorCodigoBarras.Name = "cbBusquedaPorCodigoBarras"
        Me.cbBusquedaPorCodigoBarras.Size = New System.Drawing.Size(55, 22)
        Me.cbBusquedaPorCodigoBarras.TabIndex = 27
        Me.cbBusquedaPorCodigoBarras.Tag = "BusquedaPorCodigoBarras"
        '
        'RadLabel2
        '
        Me.RadLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel2.Location = New System.Drawing.Point(321, 175)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel2.Size = New System.Drawing.Size(174, 14)
        Me.RadLabel2.TabIndex = 26
        Me.RadLabel2.Text = "Busqueda solo por CodigoBarra:"
        '
        'cbLeerXMLCompras
        '
        Me.cbLeerXMLCompras.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLeerXMLCompras.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLeerXMLCompras.FormattingEnabled = True
        Me.cbLeerXMLCompras.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbLeerXMLCompras.Location = New System.Drawing.Point(464, 10)
        Me.cbLeerXMLCompras.Name = "cbLeerXMLCompras"
        Me.cbLeerXMLCompras.Size = New System.Drawing.Size(192, 22)
        Me.cbLeerXMLCompras.TabIndex = 13
        Me.cbLeerXMLCompras.Tag = "Version33"
        Me.cbLeerXMLCompras.Visible = False
        '
        'lbLeerXMLCompras
        '
        Me.lbLeerXMLCompras.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLeerXMLCompras.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbLeerXMLCompras.Location = New System.Drawing.Point(352, 14)
        Me.lbLeerXMLCompras.Name = "lbLeerXMLCompras"
        Me.lbLeerXMLCompras.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbLeerXMLCompras.Size = New System.Drawing.Size(106, 14)
        Me.lbLeerXMLCompras.TabIndex = 12
        Me.lbLeerXMLCompras.Text = "Leer XML compras:"
        Me.lbLeerXMLCompras.Visible = False
        '
        'cbCombosCliente
        '
        Me.cbCombosCliente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCombosCliente.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCombosCliente.FormattingEnabled = True
        Me.cbCombosCliente.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbCombosCliente.Location = New System.Drawing.Point(464, 38)
        Me.cbCombosCliente.Name = "cbCombosCliente"
        Me.cbCombosCliente.Size = New System.Drawing.Size(55, 22)
        Me.cbCombosCliente.TabIndex = 15
        Me.cbCombosCliente.Tag = "CombosCliente"
        Me.cbCombosCliente.Visible = False
        '
        'lblCombosCliente
        '
        Me.lblCombosCliente.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCombosCliente.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblCombosCliente.Location = New System.Drawing.Point(369, 42)
        Me.lblCombosCliente.Name = "lblCombosCliente"
        Me.lblCombosCliente.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblCombosCliente.Size = New System.Drawing.Size(89, 14)
        Me.lblCombosCliente.TabIndex = 14
        Me.lblCombosCliente.Text = "Combos cliente:"
        Me.lblCombosCliente.Visible = False
        '
        'cbPedidosPuntoVenta
        '
        Me.cbPedidosPuntoVenta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPedidosPuntoVenta.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPedidosPuntoVenta.FormattingEnabled = True
        Me.cbPedidosPuntoVenta.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPedidosPuntoVenta.Location = New System.Drawing.Point(464, 66)
        Me.cbPedidosPuntoVenta.Name = "cbPedidosPuntoVenta"
        Me.cbPedidosPuntoVenta.Size = New System.Drawing.Size(55, 22)
        Me.cbPedidosPuntoVenta.TabIndex = 17
        Me.cbPedidosPuntoVenta.Tag = "CombosCliente"
        Me.cbPedidosPuntoVenta.Visible = False
        '
        'lblPedidosPuntoVenta
        '
        Me.lblPedidosPuntoVenta.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPedidosPuntoVenta.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblPedidosPuntoVenta.Location = New System.Drawing.Point(339, 69)
        Me.lblPedidosPuntoVenta.Name = "lblPedidosPuntoVenta"
        Me.lblPedidosPuntoVenta.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblPedidosPuntoVenta.Size = New System.Drawing.Size(119, 14)
        Me.lblPedidosPuntoVenta.TabIndex = 16
        Me.lblPedidosPuntoVenta.Text = "Pedidos en Pto venta:"
        Me.lblPedidosPuntoVenta.Visible = False
        '
        'cbFolioPedidoPorUsuario
        '
        Me.cbFolioPedidoPorUsuario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFolioPedidoPorUsuario.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFolioPedidoPorUsuario.FormattingEnabled = True
        Me.cbFolioPedidoPorUsuario.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFolioPedidoPorUsuario.Location = New System.Drawing.Point(464, 94)
        Me.cbFolioPedidoPorUsuario.Name = "cbFolioPedidoPorUsuario"
        Me.cbFolioPedidoPorUsuario.Size = New System.Drawing.Size(55, 22)
        Me.cbFolioPedidoPorUsuario.TabIndex = 19
        Me.cbFolioPedidoPorUsuario.Tag = "CombosCliente"
        Me.cbFolioPedidoPorUsuario.Visible = False
        '
        'lblFolioPedidoPorUsuario
        '
        Me.lblFolioPedidoPorUsuario.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFolioPedidoPorUsuario.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFolioPedidoPorUsuario.Location = New System.Drawing.Point(324, 97)
        Me.lblFolioPedidoPorUsuario.Name = "lblFolioPedidoPorUsuario"
        Me.lblFolioPedidoPorUsuario.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFolioPedidoPorUsuario.Size = New System.Drawing.Size(134, 14)
        Me.lblFolioPedidoPorUsuario.TabIndex = 18
        Me.lblFolioPedidoPorUsuario.Text = "Folios pedidos x usuario:"
        Me.lblFolioPedidoPorUsuario.Visible = False
        '
        'cbDescuentoPorImporte
        '
        Me.cbDescuentoPorImporte.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDescuentoPorImporte.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDescuentoPorImporte.FormattingEnabled = True
        Me.cbDescuentoPorImporte.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbDescuentoPorImporte.Location = New System.Drawing.Point(464, 122)
        Me.cbDescuentoPorImporte.Name = "cbDescuentoPorImporte"
        Me.cbDescuentoPorImporte.Size = New System.Drawing.Size(55, 22)
        Me.cbDescuentoPorImporte.TabIndex = 21
        Me.cbDescuentoPorImporte.Tag = "CombosCliente"
        Me.cbDescuentoPorImporte.Visible = False
        '
        'lblDescuentoPorImporte
        '
        Me.lblDescuentoPorImporte.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescuentoPorImporte.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblDescuentoPorImporte.Location = New System.Drawing.Point(326, 126)
        Me.lblDescuentoPorImporte.Name = "lblDescuentoPorImporte"
        Me.lblDescuentoPorImporte.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblDescuentoPorImporte.Size = New System.Drawing.Size(132, 14)
        Me.lblDescuentoPorImporte.TabIndex = 20
        Me.lblDescuentoPorImporte.Text = "Descuentos por importe:"
        Me.lblDescuentoPorImporte.Visible = False
        '
        'cbFormatoCFDi
        '
        Me.cbFormatoCFDi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormatoCFDi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbFormatoCFDi.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormatoCFDi.FormattingEnabled = True
        Me.cbFormatoCFDi.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFormatoCFDi.IntegralHeight = False
        Me.cbFormatoCFDi.Location = New System.Drawing.Point(705, 221)
        Me.cbFormatoCFDi.Name = "cbFormatoCFDi"
        Me.cbFormatoCFDi.Size = New System.Drawing.Size(191, 22)
        Me.cbFormatoCFDi.TabIndex = 25
        Me.cbFormatoCFDi.Tag = "FormatoCFDi"
        Me.cbFormatoCFDi.Visible = False
        '
        'lblFormatoCFDi
        '
        Me.lblFormatoCFDi.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormatoCFDi.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFormatoCFDi.Location = New System.Drawing.Point(590, 225)
        Me.lblFormatoCFDi.Name = "lblFormatoCFDi"
        Me.lblFormatoCFDi.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFormatoCFDi.Size = New System.Drawing.Size(108, 14)
        Me.lblFormatoCFDi.TabIndex = 24
        Me.lblFormatoCFDi.Text = "Formato para CFDi:"
        Me.lblFormatoCFDi.Visible = False
        '
        'btnFormatoCFDi
        '
        Me.btnFormatoCFDi.BackColor = System.Drawing.Color.Transparent
        Me.btnFormatoCFDi.DisplayStyle = Telerik.WinControls.DisplayStyle.Text
        Me.btnFormatoCFDi.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFormatoCFDi.Image = My.Resources.Resources.Binoculars
        Me.btnFormatoCFDi.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnFormatoCFDi.Location = New System.Drawing.Point(906, 214)
        Me.btnFormatoCFDi.Name = "btnFormatoCFDi"
        Me.btnFormatoCFDi.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFormatoCFDi.Size = New System.Drawing.Size(40, 37)
        Me.btnFormatoCFDi.TabIndex = 26
        Me.btnFormatoCFDi.ThemeName = "Vista"
        Me.btnFormatoCFDi.Visible = False
        '
        'cbComisionesFacturaPagada
        '
        Me.cbComisionesFacturaPagada.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbComisionesFacturaPagada.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbComisionesFacturaPagada.FormattingEnabled = True
        Me.cbComisionesFacturaPagada.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbComisionesFacturaPagada.Location = New System.Drawing.Point(500, 116)
        Me.cbComisionesFacturaPagada.Name = "cbComisionesFacturaPagada"
        Me.cbComisionesFacturaPagada.Size = New System.Drawing.Size(55, 22)
        Me.cbComisionesFacturaPagada.TabIndex = 23
        Me.cbComisionesFacturaPagada.Tag = "ComisionesFacturaPagada"
        '
        'RadLabel4
        '
        Me.RadLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel4.Location = New System.Drawing.Point(280, 120)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel4.Size = New System.Drawing.Size(215, 14)
        Me.RadLabel4.TabIndex = 22
        Me.RadLabel4.Text = "Pago comisiones solo facturas pagadas:"
        '
        'txtDiasVigenciaPedido
        '
        Me.txtDiasVigenciaPedido.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtDiasVigenciaPedido.Location = New System.Drawing.Point(500, 62)
        Me.txtDiasVigenciaPedido.MaxLength = 3
        Me.txtDiasVigenciaPedido.Name = "txtDiasVigenciaPedido"
        Me.txtDiasVigenciaPedido.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtDiasVigenciaPedido.Size = New System.Drawing.Size(39, 20)
        Me.txtDiasVigenciaPedido.TabIndex = 19
        Me.txtDiasVigenciaPedido.Tag = "DiasVigenciaPedido"
        Me.txtDiasVigenciaPedido.Text = "0"
        Me.txtDiasVigenciaPedido.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel5
        '
        Me.RadLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel5.Location = New System.Drawing.Point(377, 65)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel5.Size = New System.Drawing.Size(118, 14)
        Me.RadLabel5.TabIndex = 18
        Me.RadLabel5.Text = "Diás Vigencia pedido:"
        '
        'TabControlConfiguracion
        '
        Me.TabControlConfiguracion.Controls.Add(Me.tpDefaults)
        Me.TabControlConfiguracion.Controls.Add(Me.tpOcultos)
        Me.TabControlConfiguracion.Controls.Add(Me.tpEjecutivo)
        Me.TabControlConfiguracion.Location = New System.Drawing.Point(12, 37)
        Me.TabControlConfiguracion.Name = "TabControlConfiguracion"
        Me.TabControlConfiguracion.SelectedIndex = 0
        Me.TabControlConfiguracion.Size = New System.Drawing.Size(967, 525)
        Me.TabControlConfiguracion.TabIndex = 1
        '
        'tpDefaults
        '
        Me.tpDefaults.BackColor = System.Drawing.Color.AliceBlue
        Me.tpDefaults.Controls.Add(Me.cbHuellaDigital)
        Me.tpDefaults.Controls.Add(Me.cbVentaPrecioCeros)
        Me.tpDefaults.Controls.Add(Me.RadLabel35)
        Me.tpDefaults.Controls.Add(Me.RadLabel34)
        Me.tpDefaults.Controls.Add(Me.txtComisionServicio)
        Me.tpDefaults.Controls.Add(Me.lblComisionServicio)
        Me.tpDefaults.Controls.Add(Me.txtComisionTiempoAire)
        Me.tpDefaults.Controls.Add(Me.lblComisionTiempoAire)
        Me.tpDefaults.Controls.Add(Me.txtPorcentajeMoratorio)
        Me.tpDefaults.Controls.Add(Me.RadLabel31)
        Me.tpDefaults.Controls.Add(Me.RadLabel32)
        Me.tpDefaults.Controls.Add(Me.cbVendedorPorUsuario)
        Me.tpDefaults.Controls.Add(Me.RadLabel30)
        Me.tpDefaults.Controls.Add(Me.cbCantidadLetrasIngles)
        Me.tpDefaults.Controls.Add(Me.txtCantidadCaracteresBusqueda)
        Me.tpDefaults.Controls.Add(Me.RadLabel29)
        Me.tpDefaults.Controls.Add(Me.RadLabel28)
        Me.tpDefaults.Controls.Add(Me.cbPrecioPorNumero)
        Me.tpDefaults.Controls.Add(Me.RadLabel27)
        Me.tpDefaults.Controls.Add(Me.cbConvertiraPesos)
        Me.tpDefaults.Controls.Add(Me.RadLabel26)
        Me.tpDefaults.Controls.Add(Me.cbModificarCosto)
        Me.tpDefaults.Controls.Add(Me.txtLimiteEfectivoCaja)
        Me.tpDefaults.Controls.Add(Me.RadLabel25)
        Me.tpDefaults.Controls.Add(Me.txtPorcientoComisionTC)
        Me.tpDefaults.Controls.Add(Me.btnNombrePestanaPtoventa)
        Me.tpDefaults.Controls.Add(Me.RadLabel24)
        Me.tpDefaults.Controls.Add(Me.txtCantidadCopiasTicketPedido)
        Me.tpDefaults.Controls.Add(Me.RadLabel23)
        Me.tpDefaults.Controls.Add(Me.cbActivarEdicionPOS)
        Me.tpDefaults.Controls.Add(Me.lblActivarEdicionPOS)
        Me.tpDefaults.Controls.Add(Me.txtCantidadTickets)
        Me.tpDefaults.Controls.Add(Me.RadLabel11)
        Me.tpDefaults.Controls.Add(Me.Label3)
        Me.tpDefaults.Controls.Add(Me.dgNombreListaPrecios)
        Me.tpDefaults.Controls.Add(Me.txtDecimalesCantidad)
        Me.tpDefaults.Controls.Add(Me.cbComisionesFacturaPagada)
        Me.tpDefaults.Controls.Add(Me.txtidEmpresa)
        Me.tpDefaults.Controls.Add(Me.RadLabel4)
        Me.tpDefaults.Controls.Add(Me.txtDiasVigenciaPedido)
        Me.tpDefaults.Controls.Add(Me.RadLabel5)
        Me.tpDefaults.Controls.Add(Me.RadLabel8)
        Me.tpDefaults.Controls.Add(Me.RadLabel9)
        Me.tpDefaults.Controls.Add(Me.txtDecimalesPrecio)
        Me.tpDefaults.Controls.Add(Me.RadLabel33)
        Me.tpDefaults.Controls.Add(Me.cbAplicaIVA)
        Me.tpDefaults.Controls.Add(Me.cbManejaSerie)
        Me.tpDefaults.Controls.Add(Me.RadLabel10)
        Me.tpDefaults.Controls.Add(Me.cbPermiteVentaNegativos)
        Me.tpDefaults.Controls.Add(Me.RadLabel13)
        Me.tpDefaults.Controls.Add(Me.RadLabel14)
        Me.tpDefaults.Controls.Add(Me.cbusoCFDi)
        Me.tpDefaults.Controls.Add(Me.RadLabel15)
        Me.tpDefaults.Controls.Add(Me.txtCantidadCopiasTicket)
        Me.tpDefaults.Controls.Add(Me.RadLabel16)
        Me.tpDefaults.Controls.Add(Me.Label2)
        Me.tpDefaults.Controls.Add(Me.cbImprimeDetallePaquete)
        Me.tpDefaults.Controls.Add(Me.cbSeleccionarFormatoGas)
        Me.tpDefaults.Controls.Add(Me.cbSNCF)
        Me.tpDefaults.Controls.Add(Me.cbBusquedaPorCodigoBarras)
        Me.tpDefaults.Controls.Add(Me.RadLabel18)
        Me.tpDefaults.Controls.Add(Me.RadLabel2)
        Me.tpDefaults.Controls.Add(Me.cbMostrarPreciosConImpuestos)
        Me.tpDefaults.Controls.Add(Me.RadLabel1)
        Me.tpDefaults.Controls.Add(Me.Label1)
        Me.tpDefaults.Controls.Add(Me.Label33)
        Me.tpDefaults.Controls.Add(Me.cbCondicionesPago)
        Me.tpDefaults.Controls.Add(Me.cbFormaPago)
        Me.tpDefaults.Controls.Add(Me.cbMetodoPago)
        Me.tpDefaults.Controls.Add(Me.Label19)
        Me.tpDefaults.Location = New System.Drawing.Point(4, 22)
        Me.tpDefaults.Name = "tpDefaults"
        Me.tpDefaults.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDefaults.Size = New System.Drawing.Size(959, 499)
        Me.tpDefaults.TabIndex = 0
        Me.tpDefaults.Text = "Defaults"
        '
        'cbHuellaDigital
        '
        Me.cbHuellaDigital.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbHuellaDigital.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbHuellaDigital.FormattingEnabled = True
        Me.cbHuellaDigital.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbHuellaDigital.Location = New System.Drawing.Point(500, 223)
        Me.cbHuellaDigital.Name = "cbHuellaDigital"
        Me.cbHuellaDigital.Size = New System.Drawing.Size(55, 22)
        Me.cbHuellaDigital.TabIndex = 49
        Me.cbHuellaDigital.Tag = "HuellaDigital"
        '
        'cbVentaPrecioCeros
        '
        Me.cbVentaPrecioCeros.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbVentaPrecioCeros.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVentaPrecioCeros.FormattingEnabled = True
        Me.cbVentaPrecioCeros.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbVentaPrecioCeros.Location = New System.Drawing.Point(500, 198)
        Me.cbVentaPrecioCeros.Name = "cbVentaPrecioCeros"
        Me.cbVentaPrecioCeros.Size = New System.Drawing.Size(55, 22)
        Me.cbVentaPrecioCeros.TabIndex = 47
        Me.cbVentaPrecioCeros.Tag = "VentaPrecioCeros"
        '
        'RadLabel35
        '
        Me.RadLabel35.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel35.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel35.Location = New System.Drawing.Point(419, 227)
        Me.RadLabel35.Name = "RadLabel35"
        Me.RadLabel35.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel35.Size = New System.Drawing.Size(76, 14)
        Me.RadLabel35.TabIndex = 48
        Me.RadLabel35.Text = "Huella digital:"
        '
        'RadLabel34
        '
        Me.RadLabel34.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel34.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel34.Location = New System.Drawing.Point(345, 202)
        Me.RadLabel34.Name = "RadLabel34"
        Me.RadLabel34.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel34.Size = New System.Drawing.Size(149, 14)
        Me.RadLabel34.TabIndex = 46
        Me.RadLabel34.Text = "Ventas con precio en ceros:"
        '
        'txtComisionServicio
        '
        Me.txtComisionServicio.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtComisionServicio.Location = New System.Drawing.Point(730, 169)
        Me.txtComisionServicio.MaxLength = 20
        Me.txtComisionServicio.Name = "txtComisionServicio"
        Me.txtComisionServicio.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtComisionServicio.Size = New System.Drawing.Size(55, 20)
        Me.txtComisionServicio.TabIndex = 45
        Me.txtComisionServicio.Tag = "ComisionServicio"
        Me.txtComisionServicio.Text = "0"
        Me.txtComisionServicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblComisionServicio
        '
        Me.lblComisionServicio.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComisionServicio.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblComisionServicio.Location = New System.Drawing.Point(618, 172)
        Me.lblComisionServicio.Name = "lblComisionServicio"
        Me.lblComisionServicio.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblComisionServicio.Size = New System.Drawing.Size(108, 14)
        Me.lblComisionServicio.TabIndex = 44
        Me.lblComisionServicio.Text = "Comision Servicios:"
        '
        'txtComisionTiempoAire
        '
        Me.txtComisionTiempoAire.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtComisionTiempoAire.Location = New System.Drawing.Point(730, 144)
        Me.txtComisionTiempoAire.MaxLength = 20
        Me.txtComisionTiempoAire.Name = "txtComisionTiempoAire"
        Me.txtComisionTiempoAire.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtComisionTiempoAire.Size = New System.Drawing.Size(55, 20)
        Me.txtComisionTiempoAire.TabIndex = 25
        Me.txtComisionTiempoAire.Tag = "ComisionTiempoAire"
        Me.txtComisionTiempoAire.Text = "0"
        Me.txtComisionTiempoAire.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblComisionTiempoAire
        '
        Me.lblComisionTiempoAire.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComisionTiempoAire.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblComisionTiempoAire.Location = New System.Drawing.Point(603, 147)
        Me.lblComisionTiempoAire.Name = "lblComisionTiempoAire"
        Me.lblComisionTiempoAire.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblComisionTiempoAire.Size = New System.Drawing.Size(123, 14)
        Me.lblComisionTiempoAire.TabIndex = 24
        Me.lblComisionTiempoAire.Text = "Comisión Tiempo Aire:"
        '
        'txtPorcentajeMoratorio
        '
        Me.txtPorcentajeMoratorio.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPorcentajeMoratorio.Location = New System.Drawing.Point(730, 220)
        Me.txtPorcentajeMoratorio.MaxLength = 3
        Me.txtPorcentajeMoratorio.Name = "txtPorcentajeMoratorio"
        Me.txtPorcentajeMoratorio.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPorcentajeMoratorio.Size = New System.Drawing.Size(39, 20)
        Me.txtPorcentajeMoratorio.TabIndex = 23
        Me.txtPorcentajeMoratorio.Tag = "PorcentajeMoratorio"
        Me.txtPorcentajeMoratorio.Text = "0"
        Me.txtPorcentajeMoratorio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel31
        '
        Me.RadLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel31.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel31.Location = New System.Drawing.Point(589, 120)
        Me.RadLabel31.Name = "RadLabel31"
        Me.RadLabel31.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel31.Size = New System.Drawing.Size(132, 14)
        Me.RadLabel31.TabIndex = 22
        Me.RadLabel31.Text = "Vendedor segun usuario"
        '
        'RadLabel32
        '
        Me.RadLabel32.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel32.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel32.Location = New System.Drawing.Point(653, 223)
        Me.RadLabel32.Name = "RadLabel32"
        Me.RadLabel32.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel32.Size = New System.Drawing.Size(71, 14)
        Me.RadLabel32.TabIndex = 22
        Me.RadLabel32.Text = "% Moratorio:"
        '
        'cbVendedorPorUsuario
        '
        Me.cbVendedorPorUsuario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbVendedorPorUsuario.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVendedorPorUsuario.FormattingEnabled = True
        Me.cbVendedorPorUsuario.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbVendedorPorUsuario.Location = New System.Drawing.Point(730, 116)
        Me.cbVendedorPorUsuario.Name = "cbVendedorPorUsuario"
        Me.cbVendedorPorUsuario.Size = New System.Drawing.Size(55, 22)
        Me.cbVendedorPorUsuario.TabIndex = 23
        Me.cbVendedorPorUsuario.Tag = "VendedorPorUsuario"
        '
        'RadLabel30
        '
        Me.RadLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel30.Location = New System.Drawing.Point(589, 92)
        Me.RadLabel30.Name = "RadLabel30"
        Me.RadLabel30.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel30.Size = New System.Drawing.Size(134, 14)
        Me.RadLabel30.TabIndex = 20
        Me.RadLabel30.Text = "Cantidad letras en inglés"
        '
        'cbCantidadLetrasIngles
        '
        Me.cbCantidadLetrasIngles.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCantidadLetrasIngles.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCantidadLetrasIngles.FormattingEnabled = True
        Me.cbCantidadLetrasIngles.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbCantidadLetrasIngles.Location = New System.Drawing.Point(730, 88)
        Me.cbCantidadLetrasIngles.Name = "cbCantidadLetrasIngles"
        Me.cbCantidadLetrasIngles.Size = New System.Drawing.Size(55, 22)
        Me.cbCantidadLetrasIngles.TabIndex = 21
        Me.cbCantidadLetrasIngles.Tag = "CantidadLetrasIngles"
        '
        'txtCantidadCaracteresBusqueda
        '
        Me.txtCantidadCaracteresBusqueda.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCantidadCaracteresBusqueda.Location = New System.Drawing.Point(803, 62)
        Me.txtCantidadCaracteresBusqueda.MaxLength = 1
        Me.txtCantidadCaracteresBusqueda.Name = "txtCantidadCaracteresBusqueda"
        Me.txtCantidadCaracteresBusqueda.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCantidadCaracteresBusqueda.Size = New System.Drawing.Size(32, 20)
        Me.txtCantidadCaracteresBusqueda.TabIndex = 43
        Me.txtCantidadCaracteresBusqueda.Tag = "CantidadCaracteresBusqueda"
        Me.txtCantidadCaracteresBusqueda.Text = "0"
        Me.txtCantidadCaracteresBusqueda.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel29
        '
        Me.RadLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel29.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel29.Location = New System.Drawing.Point(601, 64)
        Me.RadLabel29.Name = "RadLabel29"
        Me.RadLabel29.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel29.Size = New System.Drawing.Size(194, 14)
        Me.RadLabel29.TabIndex = 42
        Me.RadLabel29.Text = "Cantidad caracteres para búsqueda:"
        '
        'RadLabel28
        '
        Me.RadLabel28.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel28.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel28.Location = New System.Drawing.Point(7, 246)
        Me.RadLabel28.Name = "RadLabel28"
        Me.RadLabel28.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel28.Size = New System.Drawing.Size(186, 14)
        Me.RadLabel28.TabIndex = 20
        Me.RadLabel28.Text = "Cambiar precios con número POS:"
        '
        'cbPrecioPorNumero
        '
        Me.cbPrecioPorNumero.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPrecioPorNumero.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
