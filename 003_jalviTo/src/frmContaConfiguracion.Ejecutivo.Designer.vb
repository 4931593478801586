Partial Class frmContaConfiguracion
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeEjecutivo()

        Me.cbReporteCobrosRealizados.Tag = "RedondeaPrecio"

        Me.RadLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel7.Location = New System.Drawing.Point(106, 78)
        Me.RadLabel7.Name = "RadLabel7"
        Me.RadLabel7.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel7.Size = New System.Drawing.Size(158, 14)
        Me.RadLabel7.TabIndex = 16
        Me.RadLabel7.Text = "Reporte de pagos realizados:"

        Me.RadLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel12.Location = New System.Drawing.Point(58, 106)
        Me.RadLabel12.Name = "RadLabel12"
        Me.RadLabel12.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel12.Size = New System.Drawing.Size(206, 14)
        Me.RadLabel12.TabIndex = 18
        Me.RadLabel12.Text = "Reporte de movimientos de productos:"

        Me.cbReporteMovimientoProductos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbReporteMovimientoProductos.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbReporteMovimientoProductos.FormattingEnabled = True
        Me.cbReporteMovimientoProductos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbReporteMovimientoProductos.Location = New System.Drawing.Point(269, 102)
        Me.cbReporteMovimientoProductos.Name = "cbReporteMovimientoProductos"
        Me.cbReporteMovimientoProductos.Size = New System.Drawing.Size(55, 22)
        Me.cbReporteMovimientoProductos.TabIndex = 19
        Me.cbReporteMovimientoProductos.Tag = "TieneAddenda"

        Me.RadLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel17.Location = New System.Drawing.Point(85, 134)
        Me.RadLabel17.Name = "RadLabel17"
        Me.RadLabel17.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel17.Size = New System.Drawing.Size(179, 14)
        Me.RadLabel17.TabIndex = 20
        Me.RadLabel17.Text = "Productos por debajo del mínimo:"

        Me.cbProductosDebajoMinimo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbProductosDebajoMinimo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbProductosDebajoMinimo.FormattingEnabled = True
        Me.cbProductosDebajoMinimo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbProductosDebajoMinimo.Location = New System.Drawing.Point(269, 130)
        Me.cbProductosDebajoMinimo.Name = "cbProductosDebajoMinimo"
        Me.cbProductosDebajoMinimo.Size = New System.Drawing.Size(55, 22)
        Me.cbProductosDebajoMinimo.TabIndex = 21
        Me.cbProductosDebajoMinimo.Tag = "TienePoliza"

        Me.cbGYM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbGYM.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGYM.FormattingEnabled = True
        Me.cbGYM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbGYM.Location = New System.Drawing.Point(863, 149)
        Me.cbGYM.Name = "cbGYM"
        Me.cbGYM.Size = New System.Drawing.Size(55, 22)
        Me.cbGYM.TabIndex = 61
        Me.cbGYM.Tag = "GYM"
        Me.cbGYM.Visible = False

        Me.lblGYM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGYM.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblGYM.Location = New System.Drawing.Point(821, 154)
        Me.lblGYM.Name = "lblGYM"
        Me.lblGYM.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblGYM.Size = New System.Drawing.Size(34, 14)
        Me.lblGYM.TabIndex = 60
        Me.lblGYM.Text = "GYM:"
        Me.lblGYM.Visible = False
        '
        'frmContaConfiguracion
        '
        Me.AcceptButton = Me.btnGuardar
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(983, 659)
        Me.Controls.Add(Me.TabControlConfiguracion)
        Me.Controls.Add(Me.dgContaConfiguracion)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmContaConfiguracion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Otras configuraciones"
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDecimalesCantidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDecimalesPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProductosWEB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProductosWeb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidadCopiasTicket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTieneNomina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRedondeaPrecios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTieneComplemento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTieneAddenda, System.ComponentModel.ISupportInitialize).EndInit()

        CType(Me.dgContaConfiguracion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTienePoliza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbLeerXMLCompras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCombosCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPedidosPuntoVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFolioPedidoPorUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDescuentoPorImporte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFormatoCFDi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFormatoCFDi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiasVigenciaPedido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlConfiguracion.ResumeLayout(False)
        Me.tpDefaults.ResumeLayout(False)
        Me.tpDefaults.PerformLayout()
        CType(Me.RadLabel35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComisionServicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblComisionServicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComisionTiempoAire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblComisionTiempoAire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcentajeMoratorio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidadCaracteresBusqueda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLimiteEfectivoCaja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcientoComisionTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNombrePestanaPtoventa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidadCopiasTicketPedido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblActivarEdicionPOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidadTickets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgNombreListaPrecios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpOcultos.ResumeLayout(False)
        Me.tpOcultos.PerformLayout()
        CType(Me.btnConfigurarFTP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPagoServicios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBaseDatosNube, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFormatoCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPermiteExportarCambioPrecios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAutoFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFormatoCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMostrarTara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblConectaInternet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblListarProductosClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEliminaPartePaquete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEliminaImpuestosFacturaGlobal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFacturarNotasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblModuloRestaurante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSumarProductosIguales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblModuloVehicular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFormatoRemision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFormatoRemision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblImprimirSurtido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPonerMotivoDescuento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVentasDebajoCosto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPuertoBascula, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFormatoNotasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEsTransportista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFormatoNotasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMultiEmpresaCompartida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCostoPromedio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblControlObras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFormatoCotizaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFormatoEstimaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFormatoTicket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFormatoCotizaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPremium, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFormatoEstimaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFormatoTicket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDividirFacturas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblComplementoPagoEnCobros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMostrarTimbres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOtrosPreciosPorciento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpEjecutivo.ResumeLayout(False)
        Me.tpEjecutivo.PerformLayout()
        CType(Me.RadLabel22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGYM, System.ComponentModel.ISupportInitialize).EndInit()


        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
