Partial Class frmProductos
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeFormulario()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProductos))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgProductos.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgProductos.Location = New System.Drawing.Point(12, 212)
        Me.dgProductos.MultiSelect = False
        Me.dgProductos.Name = "dgProductos"
        Me.dgProductos.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProductos.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgProductos.RowHeadersVisible = False
        Me.dgProductos.RowTemplate.Height = 24
        Me.dgProductos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgProductos.Size = New System.Drawing.Size(1065, 244)
        Me.dgProductos.TabIndex = 1
        Me.RadPanelBarGroupElement3.Caption = "Catálogo de productos"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.StretchHorizontally = False
        Me.RadPanelBarGroupElement3.StretchVertically = False
        Me.RadPanelBarGroupElement3.Text = "Catálogo de productos"
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.lblEnceros)
        Me.RadPanelBar3.Controls.Add(Me.btnEliminar)
        Me.RadPanelBar3.Controls.Add(Me.lblConExistencia)
        Me.RadPanelBar3.Controls.Add(Me.lblCantidadProductos)
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnExport)
        Me.RadPanelBar3.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar3.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar3.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 458)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Size = New System.Drawing.Size(1086, 92)
        Me.RadPanelBar3.TabIndex = 17
        Me.RadPanelBar3.Text = "RadPanelBar3"
        Me.lblEnceros.AutoSize = True
        Me.lblEnceros.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnceros.Location = New System.Drawing.Point(95, 66)
        Me.lblEnceros.Name = "lblEnceros"
        Me.lblEnceros.Size = New System.Drawing.Size(67, 13)
        Me.lblEnceros.TabIndex = 31
        Me.lblEnceros.Text = "En ceros: 0"
        Me.lblConExistencia.AutoSize = True
        Me.lblConExistencia.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConExistencia.Location = New System.Drawing.Point(60, 53)
        Me.lblConExistencia.Name = "lblConExistencia"
        Me.lblConExistencia.Size = New System.Drawing.Size(102, 13)
        Me.lblConExistencia.TabIndex = 30
        Me.lblConExistencia.Text = "Con existencia: 0"
        Me.lblCantidadProductos.AutoSize = True
        Me.lblCantidadProductos.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantidadProductos.Location = New System.Drawing.Point(15, 40)
        Me.lblCantidadProductos.Name = "lblCantidadProductos"
        Me.lblCantidadProductos.Size = New System.Drawing.Size(147, 13)
        Me.lblCantidadProductos.TabIndex = 29
        Me.lblCantidadProductos.Text = "Cantidad de productos: 0"
        Me.RadPanelBarGroupElement1.Caption = "Catálogo de productos"
        Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement1.Expanded = True
        Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
        Me.RadPanelBarGroupElement1.Text = "Catálogo de productos"
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1086, 550)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Controls.Add(Me.dgImportar)
        Me.Controls.Add(Me.TabControlProductos)
        Me.Controls.Add(Me.dgProductos)
        Me.Controls.Add(Me.Label7)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmProductos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmProductos"
        CType(Me.btnUnidadMedida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdentificador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTipoProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOpenImagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureImagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSubFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscarClaveProdServ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClaveProdServ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPedimento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUbicacionDescripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUbicacionPasillo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUbicacionFila, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUbicacionNivel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnHistoricoCostos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnProveedores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtModelo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoDeBarras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlProductos.ResumeLayout(False)
        Me.tbPrincipal.ResumeLayout(False)
        Me.tbPrincipal.PerformLayout()
        CType(Me.lblTieneTallas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTieneSerie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTienePromocion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTienePresentacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTienePaquete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTieneLote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProducto2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbAdicionales.ResumeLayout(False)
        Me.tbAdicionales.PerformLayout()
        CType(Me.txtPuntos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPeso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnidadConversion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRequiereReceta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLote, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbExtras.ResumeLayout(False)
        Me.tbExtras.PerformLayout()
        CType(Me.btnDocumentos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFabrica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCostos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCodigos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSimilares, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPresentaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPromociones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTallaColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSeries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPaquete, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbPrecios.ResumeLayout(False)
        Me.tbPrecios.PerformLayout()
        Me.tbImportar.ResumeLayout(False)
        Me.tbImportar.PerformLayout()
        CType(Me.btnGuardarImportar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImportar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbUbicacion.ResumeLayout(False)
        Me.tbUbicacion.PerformLayout()
        CType(Me.dgImportar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
