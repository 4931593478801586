<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPuntoVentaProductoSimilares
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPuntoVentaProductoSimilares))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.txtidProductoSimilar = New Telerik.WinControls.UI.RadTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblProductoOriginal = New System.Windows.Forms.Label()
        Me.txtidProducto = New Telerik.WinControls.UI.RadTextBox()
        Me.dgProductoSimilar = New System.Windows.Forms.DataGridView()
        Me.txtidProductoSimilarHijo = New Telerik.WinControls.UI.RadTextBox()
        Me.btnAgregar = New Telerik.WinControls.UI.RadButton()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidProductoSimilar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgProductoSimilar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidProductoSimilarHijo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnAgregar)
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 432)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.Size = New System.Drawing.Size(912, 84)
        Me.RadPanelBar1.TabIndex = 13
        Me.RadPanelBar1.Text = "Mantenimiento a usuarios"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = Global.jalviTo.My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(807, 37)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(86, 36)
        Me.btnCerrar.TabIndex = 2
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement1
        '
        Me.RadPanelBarGroupElement1.Caption = "Productos similares"
        '
        '
        '
        Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement1.Expanded = True
        Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
        Me.RadPanelBarGroupElement1.Selected = True
        Me.RadPanelBarGroupElement1.Text = "Captura de productos similares"
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.Image = Global.jalviTo.My.Resources.Resources.Buscar2uscar
        Me.btnBuscar.Location = New System.Drawing.Point(138, 5)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(79, 35)
        Me.btnBuscar.TabIndex = 8
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBuscar.Visible = False
        '
        'txtidProductoSimilar
        '
        Me.txtidProductoSimilar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidProductoSimilar.Location = New System.Drawing.Point(23, 3)
        Me.txtidProductoSimilar.MaxLength = 20
        Me.txtidProductoSimilar.Name = "txtidProductoSimilar"
        Me.txtidProductoSimilar.Size = New System.Drawing.Size(69, 20)
        Me.txtidProductoSimilar.TabIndex = 0
        Me.txtidProductoSimilar.Tag = "idProductoSimilar"
        Me.txtidProductoSimilar.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 36)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(231, 19)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "PRODUCTOS SIMILARES A:"
        '
        'lblProductoOriginal
        '
        Me.lblProductoOriginal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductoOriginal.Location = New System.Drawing.Point(244, 28)
        Me.lblProductoOriginal.Name = "lblProductoOriginal"
        Me.lblProductoOriginal.Size = New System.Drawing.Size(439, 40)
        Me.lblProductoOriginal.TabIndex = 3
        Me.lblProductoOriginal.Text = "PRODUCTO"
        '
        'txtidProducto
        '
        Me.txtidProducto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidProducto.Location = New System.Drawing.Point(219, 3)
        Me.txtidProducto.MaxLength = 20
        Me.txtidProducto.Name = "txtidProducto"
        Me.txtidProducto.Size = New System.Drawing.Size(69, 20)
        Me.txtidProducto.TabIndex = 1
        Me.txtidProducto.Tag = "idProducto"
        Me.txtidProducto.Visible = False
        '
        'dgProductoSimilar
        '
        Me.dgProductoSimilar.AllowUserToAddRows = False
        Me.dgProductoSimilar.AllowUserToDeleteRows = False
        Me.dgProductoSimilar.AllowUserToOrderColumns = True
        Me.dgProductoSimilar.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.dgProductoSimilar.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgProductoSimilar.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProductoSimilar.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgProductoSimilar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgProductoSimilar.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgProductoSimilar.Location = New System.Drawing.Point(16, 71)
        Me.dgProductoSimilar.MultiSelect = False
        Me.dgProductoSimilar.Name = "dgProductoSimilar"
        Me.dgProductoSimilar.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProductoSimilar.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgProductoSimilar.RowHeadersVisible = False
        Me.dgProductoSimilar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgProductoSimilar.Size = New System.Drawing.Size(884, 355)
        Me.dgProductoSimilar.TabIndex = 12
        '
        'txtidProductoSimilarHijo
        '
        Me.txtidProductoSimilarHijo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidProductoSimilarHijo.Location = New System.Drawing.Point(313, 5)
        Me.txtidProductoSimilarHijo.MaxLength = 20
        Me.txtidProductoSimilarHijo.Name = "txtidProductoSimilarHijo"
        Me.txtidProductoSimilarHijo.Size = New System.Drawing.Size(69, 20)
        Me.txtidProductoSimilarHijo.TabIndex = 2
        Me.txtidProductoSimilarHijo.Tag = "idProductoSimilarHijo"
        Me.txtidProductoSimilarHijo.Visible = False
        '
        'btnAgregar
        '
        Me.btnAgregar.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregar.Font = New System.Drawing.Font("Calibri", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregar.Image = Global.jalviTo.My.Resources.Resources.Agregar_venta32
        Me.btnAgregar.Location = New System.Drawing.Point(707, 37)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(86, 36)
        Me.btnAgregar.TabIndex = 20
        Me.btnAgregar.TabStop = False
        Me.btnAgregar.Text = "Cambiar"
        Me.btnAgregar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmPuntoVentaProductoSimilares
        '
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(912, 516)
        Me.Controls.Add(Me.txtidProductoSimilarHijo)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.dgProductoSimilar)
        Me.Controls.Add(Me.txtidProducto)
        Me.Controls.Add(Me.lblProductoOriginal)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtidProductoSimilar)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.MaximumSize = New System.Drawing.Size(912, 516)
        Me.MinimumSize = New System.Drawing.Size(912, 516)
        Me.Name = "frmPuntoVentaProductoSimilares"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPuntoVentaProductoSimilares"
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidProductoSimilar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgProductoSimilar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidProductoSimilarHijo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement1 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Public WithEvents txtidProductoSimilar As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents lblProductoOriginal As System.Windows.Forms.Label
    Public WithEvents txtidProducto As Telerik.WinControls.UI.RadTextBox
    Public WithEvents dgProductoSimilar As System.Windows.Forms.DataGridView
    Public WithEvents txtidProductoSimilarHijo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnAgregar As Telerik.WinControls.UI.RadButton
End Class
