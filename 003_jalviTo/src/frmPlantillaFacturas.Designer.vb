<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlantillaFacturas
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlantillaFacturas))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.dgPlantillaFactura = New System.Windows.Forms.DataGridView()
        Me.clBtnDetalle = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.lblEncabezado = New System.Windows.Forms.Label()
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox()
        Me.txtNombrePlantillaFactura = New Telerik.WinControls.UI.RadTextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LimpiarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EliminarSeleccionadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cbEstatus = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtidPlantillaFactura = New Telerik.WinControls.UI.RadTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cbMetodoPago = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbFormaPago = New System.Windows.Forms.ComboBox()
        Me.cbCondicionesPago = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cbUsoCfdi = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgPlantillaFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombrePlantillaFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.txtidPlantillaFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label4.Location = New System.Drawing.Point(12, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Nombre de la plantilla:"
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnEliminar)
        Me.RadPanelBar3.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar3.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar3.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 452)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Size = New System.Drawing.Size(1059, 89)
        Me.RadPanelBar3.TabIndex = 23
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(966, 42)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 4
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnEliminar
        '
        Me.btnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminar.BackColor = System.Drawing.Color.Transparent
        Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEliminar.Image = My.Resources.Resources.Actions_trash_empty_icon
        Me.btnEliminar.Location = New System.Drawing.Point(883, 42)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEliminar.Size = New System.Drawing.Size(80, 35)
        Me.btnEliminar.TabIndex = 3
        Me.btnEliminar.Text = "Eliminar"
        Me.btnEliminar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Image = My.Resources.Resources.Buscar2uscar
        Me.btnBuscar.Location = New System.Drawing.Point(632, 42)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Size = New System.Drawing.Size(80, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLimpiar.Image = My.Resources.Resources._New
        Me.btnLimpiar.Location = New System.Drawing.Point(715, 42)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLimpiar.Size = New System.Drawing.Size(80, 35)
        Me.btnLimpiar.TabIndex = 1
        Me.btnLimpiar.Text = "&Nueva"
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(798, 42)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Size = New System.Drawing.Size(80, 35)
        Me.btnGuardar.TabIndex = 2
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Plantillas de facturas"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Text = "Plantillas de facturas"
        '
        'dgPlantillaFactura
        '
        Me.dgPlantillaFactura.AllowUserToAddRows = False
        Me.dgPlantillaFactura.AllowUserToDeleteRows = False
        Me.dgPlantillaFactura.AllowUserToOrderColumns = True
        Me.dgPlantillaFactura.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.dgPlantillaFactura.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgPlantillaFactura.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPlantillaFactura.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgPlantillaFactura.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPlantillaFactura.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clBtnDetalle})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgPlantillaFactura.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgPlantillaFactura.Location = New System.Drawing.Point(5, 127)
        Me.dgPlantillaFactura.MultiSelect = False
        Me.dgPlantillaFactura.Name = "dgPlantillaFactura"
        Me.dgPlantillaFactura.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPlantillaFactura.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgPlantillaFactura.RowHeadersVisible = False
        Me.dgPlantillaFactura.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPlantillaFactura.Size = New System.Drawing.Size(1042, 319)
        Me.dgPlantillaFactura.TabIndex = 22
        '
        'clBtnDetalle
        '
        Me.clBtnDetalle.HeaderText = "Detalle"
        Me.clBtnDetalle.Name = "clBtnDetalle"
        Me.clBtnDetalle.ReadOnly = True
        Me.clBtnDetalle.Text = "Detalle"
        Me.clBtnDetalle.UseColumnTextForButtonValue = True
        '
        'lblEncabezado
        '
        Me.lblEncabezado.AutoSize = True
        Me.lblEncabezado.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEncabezado.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblEncabezado.Location = New System.Drawing.Point(188, 41)
        Me.lblEncabezado.Name = "lblEncabezado"
        Me.lblEncabezado.Size = New System.Drawing.Size(232, 19)
        Me.lblEncabezado.TabIndex = 2
        Me.lblEncabezado.Text = "PLANTILLAS DE FACTURAS"
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidEmpresa.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidEmpresa.Location = New System.Drawing.Point(165, 12)
        Me.txtidEmpresa.MaxLength = 20
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidEmpresa.Size = New System.Drawing.Size(69, 20)
        Me.txtidEmpresa.TabIndex = 1
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        '
        'txtNombrePlantillaFactura
        '
        Me.txtNombrePlantillaFactura.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombrePlantillaFactura.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtNombrePlantillaFactura.Location = New System.Drawing.Point(146, 75)
        Me.txtNombrePlantillaFactura.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNombrePlantillaFactura.MaxLength = 50
        Me.txtNombrePlantillaFactura.Name = "txtNombrePlantillaFactura"
        Me.txtNombrePlantillaFactura.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtNombrePlantillaFactura.Size = New System.Drawing.Size(504, 21)
        Me.txtNombrePlantillaFactura.TabIndex = 4
        Me.txtNombrePlantillaFactura.Tag = "NombrePlantillaFactura"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LimpiarToolStripMenuItem, Me.EliminarSeleccionadoToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(190, 48)
        '
        'LimpiarToolStripMenuItem
        '
        Me.LimpiarToolStripMenuItem.Name = "LimpiarToolStripMenuItem"
        Me.LimpiarToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.LimpiarToolStripMenuItem.Text = "Limpiar"
        '
        'EliminarSeleccionadoToolStripMenuItem
        '
        Me.EliminarSeleccionadoToolStripMenuItem.Name = "EliminarSeleccionadoToolStripMenuItem"
        Me.EliminarSeleccionadoToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.EliminarSeleccionadoToolStripMenuItem.Text = "Eliminar seleccionado"
        '
        'cbEstatus
        '
        Me.cbEstatus.BackColor = System.Drawing.Color.AliceBlue
        Me.cbEstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEstatus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbEstatus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEstatus.FormattingEnabled = True
        Me.cbEstatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEstatus.Location = New System.Drawing.Point(937, 102)
        Me.cbEstatus.Margin = New System.Windows.Forms.Padding(4)
        Me.cbEstatus.Name = "cbEstatus"
        Me.cbEstatus.Size = New System.Drawing.Size(104, 22)
        Me.cbEstatus.TabIndex = 25
        Me.cbEstatus.Tag = "Estatus"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label1.Location = New System.Drawing.Point(880, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 17)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Estatus:"
        '
        'txtidPlantillaFactura
        '
        Me.txtidPlantillaFactura.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidPlantillaFactura.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidPlantillaFactura.Location = New System.Drawing.Point(29, 12)
        Me.txtidPlantillaFactura.MaxLength = 20
        Me.txtidPlantillaFactura.Name = "txtidPlantillaFactura"
        Me.txtidPlantillaFactura.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidPlantillaFactura.Size = New System.Drawing.Size(69, 20)
        Me.txtidPlantillaFactura.TabIndex = 2
        Me.txtidPlantillaFactura.Tag = "idPlantillaFactura"
        Me.txtidPlantillaFactura.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label19.Location = New System.Drawing.Point(282, 104)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(105, 17)
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "Método de pago:"
        '
        'cbMetodoPago
        '
        Me.cbMetodoPago.BackColor = System.Drawing.Color.AliceBlue
        Me.cbMetodoPago.DropDownHeight = 200
        Me.cbMetodoPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMetodoPago.DropDownWidth = 450
        Me.cbMetodoPago.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbMetodoPago.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMetodoPago.FormattingEnabled = True
        Me.cbMetodoPago.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMetodoPago.IntegralHeight = False
        Me.cbMetodoPago.Location = New System.Drawing.Point(393, 99)
        Me.cbMetodoPago.Name = "cbMetodoPago"
        Me.cbMetodoPago.Size = New System.Drawing.Size(171, 22)
        Me.cbMetodoPago.TabIndex = 31
        Me.cbMetodoPago.Tag = "MetodoPago"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(9, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 17)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Forma de pago:"
        '
        'cbFormaPago
        '
        Me.cbFormaPago.BackColor = System.Drawing.Color.AliceBlue
        Me.cbFormaPago.DropDownHeight = 200
        Me.cbFormaPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormaPago.DropDownWidth = 450
        Me.cbFormaPago.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbFormaPago.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormaPago.FormattingEnabled = True
        Me.cbFormaPago.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFormaPago.IntegralHeight = False
        Me.cbFormaPago.Location = New System.Drawing.Point(105, 99)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.Size = New System.Drawing.Size(171, 22)
        Me.cbFormaPago.TabIndex = 30
        Me.cbFormaPago.Tag = "Seleccione Forma Pago"
        '
        'cbCondicionesPago
        '
        Me.cbCondicionesPago.BackColor = System.Drawing.Color.AliceBlue
        Me.cbCondicionesPago.DropDownHeight = 200
        Me.cbCondicionesPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCondicionesPago.DropDownWidth = 450
        Me.cbCondicionesPago.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbCondicionesPago.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCondicionesPago.FormattingEnabled = True
        Me.cbCondicionesPago.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbCondicionesPago.IntegralHeight = False
        Me.cbCondicionesPago.Location = New System.Drawing.Point(703, 99)
        Me.cbCondicionesPago.Name = "cbCondicionesPago"
        Me.cbCondicionesPago.Size = New System.Drawing.Size(171, 22)
        Me.cbCondicionesPago.TabIndex = 32
        Me.cbCondicionesPago.Tag = "CondicionesPago"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label33.Location = New System.Drawing.Point(570, 103)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(127, 17)
        Me.Label33.TabIndex = 29
        Me.Label33.Text = "Condiciones de pago:"
        '
        'cbUsoCfdi
        '
        Me.cbUsoCfdi.BackColor = System.Drawing.Color.AliceBlue
        Me.cbUsoCfdi.DropDownHeight = 200
        Me.cbUsoCfdi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbUsoCfdi.DropDownWidth = 450
        Me.cbUsoCfdi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbUsoCfdi.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUsoCfdi.FormattingEnabled = True
        Me.cbUsoCfdi.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbUsoCfdi.IntegralHeight = False
        Me.cbUsoCfdi.Location = New System.Drawing.Point(737, 74)
        Me.cbUsoCfdi.Name = "cbUsoCfdi"
        Me.cbUsoCfdi.Size = New System.Drawing.Size(226, 22)
        Me.cbUsoCfdi.TabIndex = 33
        Me.cbUsoCfdi.Tag = "CondicionesPago"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Location = New System.Drawing.Point(654, 77)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 17)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Uso del CFDi:"
        '
        'frmPlantillaFacturas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1059, 541)
        Me.ControlBox = False
        Me.Controls.Add(Me.cbUsoCfdi)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.cbMetodoPago)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cbFormaPago)
        Me.Controls.Add(Me.cbCondicionesPago)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.txtidPlantillaFactura)
        Me.Controls.Add(Me.txtNombrePlantillaFactura)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbEstatus)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.dgPlantillaFactura)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Controls.Add(Me.lblEncabezado)
        Me.Controls.Add(Me.Label4)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Name = "frmPlantillaFacturas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nóminas"
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgPlantillaFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombrePlantillaFactura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.txtidPlantillaFactura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Public WithEvents dgPlantillaFactura As System.Windows.Forms.DataGridView
    Public WithEvents lblEncabezado As System.Windows.Forms.Label
    Public WithEvents txtidEmpresa As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtNombrePlantillaFactura As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LimpiarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EliminarSeleccionadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cbEstatus As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents clBtnDetalle As System.Windows.Forms.DataGridViewButtonColumn
    Public WithEvents txtidPlantillaFactura As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents cbMetodoPago As System.Windows.Forms.ComboBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents cbFormaPago As System.Windows.Forms.ComboBox
    Public WithEvents cbCondicionesPago As System.Windows.Forms.ComboBox
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents cbUsoCfdi As System.Windows.Forms.ComboBox
    Public WithEvents Label10 As System.Windows.Forms.Label
End Class
