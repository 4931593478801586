<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscarObraRegistroGasto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuscarObraRegistroGasto))
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidObraGasto = New Telerik.WinControls.UI.RadTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtFecha = New System.Windows.Forms.MaskedTextBox()
        Me.txtidCliente = New Telerik.WinControls.UI.RadTextBox()
        Me.txtFolio = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRFCCliente = New Telerik.WinControls.UI.RadTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.dgGastoObra = New System.Windows.Forms.DataGridView()
        Me.txtTotal = New Telerik.WinControls.UI.RadTextBox()
        Me.txtObservaciones = New Telerik.WinControls.UI.RadTextBox()
        Me.lblNombreCliente = New Telerik.WinControls.UI.RadLabel()
        Me.txtEstatus = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidObra = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidEmpleado = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidUsuario = New Telerik.WinControls.UI.RadTextBox()
        Me.txtTotalLetras = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidEmpleadoResponsable = New Telerik.WinControls.UI.RadTextBox()
        Me.txtTipoDocumento = New Telerik.WinControls.UI.RadTextBox()
        Me.txtOrigenDinero = New Telerik.WinControls.UI.RadTextBox()
        Me.txtSuma = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidObraGasto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFolio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRFCCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgGastoObra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNombreCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidObra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpleado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalLetras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpleadoResponsable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOrigenDinero, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar3.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 463)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.Size = New System.Drawing.Size(956, 83)
        Me.RadPanelBar3.TabIndex = 9
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'btnCerrar
        '
        Me.btnCerrar.AllowShowFocusCues = True
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCerrar.Image = My.Resources.Resources.Cargar
        Me.btnCerrar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCerrar.Location = New System.Drawing.Point(872, 36)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCerrar.Size = New System.Drawing.Size(75, 35)
        Me.btnCerrar.TabIndex = 2
        Me.btnCerrar.TabStop = False
        Me.btnCerrar.Text = "&Cargar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnCerrar, "Presione este boton despues de seleccionar el folio, para llevarlo a pantalla par" & _
        "a cancelar, imprimir o enviar por mail.")
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnLimpiar.Image = My.Resources.Resources._38
        Me.btnLimpiar.Location = New System.Drawing.Point(791, 36)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnLimpiar.Size = New System.Drawing.Size(75, 35)
        Me.btnLimpiar.TabIndex = 1
        Me.btnLimpiar.Text = "&Limpiar"
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnLimpiar, "Limpie los criterios de busqueda de la parte superior.")
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.Location = New System.Drawing.Point(710, 36)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnBuscar.Size = New System.Drawing.Size(75, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnBuscar, "Realice la busqueda de documentos.")
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadPanelBarGroupElement3.Caption = "Buscador de gastos de Obra"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Selected = True
        Me.RadPanelBarGroupElement3.Text = "Buscador de gastos de Obra"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label9.Location = New System.Drawing.Point(291, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(279, 19)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "BUSCADOR DE GASTOS DE OBRA"
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidEmpresa.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidEmpresa.Location = New System.Drawing.Point(76, 12)
        Me.txtidEmpresa.MaxLength = 20
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidEmpresa.Size = New System.Drawing.Size(28, 20)
        Me.txtidEmpresa.TabIndex = 11
        Me.txtidEmpresa.TabStop = False
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        '
        'txtidObraGasto
        '
        Me.txtidObraGasto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidObraGasto.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidObraGasto.Location = New System.Drawing.Point(36, 12)
        Me.txtidObraGasto.MaxLength = 20
        Me.txtidObraGasto.Name = "txtidObraGasto"
        Me.txtidObraGasto.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidObraGasto.Size = New System.Drawing.Size(32, 20)
        Me.txtidObraGasto.TabIndex = 10
        Me.txtidObraGasto.TabStop = False
        Me.txtidObraGasto.Tag = "idObraGasto"
        Me.txtidObraGasto.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Location = New System.Drawing.Point(19, 91)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 13)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Cliente:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label20.Location = New System.Drawing.Point(172, 67)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(36, 13)
        Me.Label20.TabIndex = 25
        Me.Label20.Text = "Folio:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label12.Location = New System.Drawing.Point(31, 67)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 13)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Fecha:"
        '
        'txtFecha
        '
        Me.txtFecha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha.ForeColor = System.Drawing.Color.Black
        Me.txtFecha.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFecha.Location = New System.Drawing.Point(75, 64)
        Me.txtFecha.Mask = "00/00/0000"
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New System.Drawing.Size(81, 20)
        Me.txtFecha.TabIndex = 2
        Me.txtFecha.Tag = "Fecha"
        Me.ToolTip1.SetToolTip(Me.txtFecha, "Escriba la fecha de generacion del CFDi, despues presione el botón buscar.")
        Me.txtFecha.ValidatingType = GetType(Date)
        '
        'txtidCliente
        '
        Me.txtidCliente.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidCliente.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidCliente.Location = New System.Drawing.Point(110, 12)
        Me.txtidCliente.MaxLength = 20
        Me.txtidCliente.Name = "txtidCliente"
        Me.txtidCliente.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidCliente.Size = New System.Drawing.Size(29, 20)
        Me.txtidCliente.TabIndex = 15
        Me.txtidCliente.TabStop = False
        Me.txtidCliente.Tag = "idCliente"
        Me.txtidCliente.Visible = False
        '
        'txtFolio
        '
        Me.txtFolio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFolio.ForeColor = System.Drawing.Color.Black
        Me.txtFolio.Location = New System.Drawing.Point(215, 64)
        Me.txtFolio.MaxLength = 20
        Me.txtFolio.Name = "txtFolio"
        Me.txtFolio.RootElement.ForeColor = System.Drawing.Color.Black
        Me.txtFolio.Size = New System.Drawing.Size(86, 20)
        Me.txtFolio.TabIndex = 4
        Me.txtFolio.Tag = "Folio"
        Me.ToolTip1.SetToolTip(Me.txtFolio, "Escriba el numero de folio, despues presione el botón buscar.")
        '
        'txtRFCCliente
        '
        Me.txtRFCCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRFCCliente.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRFCCliente.ForeColor = System.Drawing.Color.Black
        Me.txtRFCCliente.Location = New System.Drawing.Point(73, 90)
        Me.txtRFCCliente.MaxLength = 20
        Me.txtRFCCliente.Name = "txtRFCCliente"
        Me.txtRFCCliente.RootElement.ForeColor = System.Drawing.Color.Black
        Me.txtRFCCliente.Size = New System.Drawing.Size(135, 20)
        Me.txtRFCCliente.TabIndex = 6
        Me.txtRFCCliente.Tag = "RFCCliente"
        Me.ToolTip1.SetToolTip(Me.txtRFCCliente, "Escriba el RFC del cliente, despues presione el botón buscar.")
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.Close1
        Me.PictureBox1.Location = New System.Drawing.Point(920, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox1.TabIndex = 94
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Cerrar pantalla sin seleccionar ningún documento")
        '
        'dgGastoObra
        '
        Me.dgGastoObra.AllowUserToAddRows = False
        Me.dgGastoObra.AllowUserToDeleteRows = False
        Me.dgGastoObra.AllowUserToOrderColumns = True
        Me.dgGastoObra.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dgGastoObra.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgGastoObra.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgGastoObra.BackgroundColor = System.Drawing.Color.White
        Me.dgGastoObra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgGastoObra.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgGastoObra.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgGastoObra.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgGastoObra.GridColor = System.Drawing.SystemColors.HotTrack
        Me.dgGastoObra.Location = New System.Drawing.Point(9, 115)
        Me.dgGastoObra.Margin = New System.Windows.Forms.Padding(2)
        Me.dgGastoObra.MultiSelect = False
        Me.dgGastoObra.Name = "dgGastoObra"
        Me.dgGastoObra.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgGastoObra.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgGastoObra.RowHeadersVisible = False
        Me.dgGastoObra.RowTemplate.Height = 24
        Me.dgGastoObra.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgGastoObra.Size = New System.Drawing.Size(938, 314)
        Me.dgGastoObra.TabIndex = 93
        '
        'txtTotal
        '
        Me.txtTotal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtTotal.Location = New System.Drawing.Point(267, 12)
        Me.txtTotal.MaxLength = 20
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtTotal.Size = New System.Drawing.Size(29, 20)
        Me.txtTotal.TabIndex = 22
        Me.txtTotal.TabStop = False
        Me.txtTotal.Tag = "Total"
        Me.txtTotal.Visible = False
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservaciones.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtObservaciones.Location = New System.Drawing.Point(197, 12)
        Me.txtObservaciones.MaxLength = 20
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtObservaciones.Size = New System.Drawing.Size(29, 20)
        Me.txtObservaciones.TabIndex = 19
        Me.txtObservaciones.TabStop = False
        Me.txtObservaciones.Tag = "Observaciones"
        Me.txtObservaciones.Visible = False
        '
        'lblNombreCliente
        '
        Me.lblNombreCliente.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblNombreCliente.Location = New System.Drawing.Point(219, 93)
        Me.lblNombreCliente.Name = "lblNombreCliente"
        Me.lblNombreCliente.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblNombreCliente.Size = New System.Drawing.Size(80, 14)
        Me.lblNombreCliente.TabIndex = 95
        Me.lblNombreCliente.Text = "Nombre cliente"
        '
        'txtEstatus
        '
        Me.txtEstatus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEstatus.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtEstatus.Location = New System.Drawing.Point(232, 12)
        Me.txtEstatus.MaxLength = 20
        Me.txtEstatus.Name = "txtEstatus"
        Me.txtEstatus.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtEstatus.Size = New System.Drawing.Size(29, 20)
        Me.txtEstatus.TabIndex = 20
        Me.txtEstatus.TabStop = False
        Me.txtEstatus.Tag = "Estatus"
        Me.txtEstatus.Visible = False
        '
        'txtidObra
        '
        Me.txtidObra.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidObra.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidObra.Location = New System.Drawing.Point(145, 12)
        Me.txtidObra.MaxLength = 20
        Me.txtidObra.Name = "txtidObra"
        Me.txtidObra.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidObra.Size = New System.Drawing.Size(28, 20)
        Me.txtidObra.TabIndex = 12
        Me.txtidObra.TabStop = False
        Me.txtidObra.Tag = "idObra"
        Me.txtidObra.Visible = False
        '
        'txtidEmpleado
        '
        Me.txtidEmpleado.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidEmpleado.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidEmpleado.Location = New System.Drawing.Point(36, 38)
        Me.txtidEmpleado.MaxLength = 20
        Me.txtidEmpleado.Name = "txtidEmpleado"
        Me.txtidEmpleado.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidEmpleado.Size = New System.Drawing.Size(28, 20)
        Me.txtidEmpleado.TabIndex = 13
        Me.txtidEmpleado.TabStop = False
        Me.txtidEmpleado.Tag = "idEmpleado"
        Me.txtidEmpleado.Visible = False
        '
        'txtidUsuario
        '
        Me.txtidUsuario.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidUsuario.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidUsuario.Location = New System.Drawing.Point(76, 38)
        Me.txtidUsuario.MaxLength = 20
        Me.txtidUsuario.Name = "txtidUsuario"
        Me.txtidUsuario.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidUsuario.Size = New System.Drawing.Size(28, 20)
        Me.txtidUsuario.TabIndex = 14
        Me.txtidUsuario.TabStop = False
        Me.txtidUsuario.Tag = "idUsuario"
        Me.txtidUsuario.Visible = False
        '
        'txtTotalLetras
        '
        Me.txtTotalLetras.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalLetras.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtTotalLetras.Location = New System.Drawing.Point(127, 38)
        Me.txtTotalLetras.MaxLength = 20
        Me.txtTotalLetras.Name = "txtTotalLetras"
        Me.txtTotalLetras.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtTotalLetras.Size = New System.Drawing.Size(29, 20)
        Me.txtTotalLetras.TabIndex = 23
        Me.txtTotalLetras.TabStop = False
        Me.txtTotalLetras.Tag = "TotalLetras"
        Me.txtTotalLetras.Visible = False
        '
        'txtidEmpleadoResponsable
        '
        Me.txtidEmpleadoResponsable.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidEmpleadoResponsable.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidEmpleadoResponsable.Location = New System.Drawing.Point(162, 38)
        Me.txtidEmpleadoResponsable.MaxLength = 20
        Me.txtidEmpleadoResponsable.Name = "txtidEmpleadoResponsable"
        Me.txtidEmpleadoResponsable.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidEmpleadoResponsable.Size = New System.Drawing.Size(28, 20)
        Me.txtidEmpleadoResponsable.TabIndex = 14
        Me.txtidEmpleadoResponsable.TabStop = False
        Me.txtidEmpleadoResponsable.Tag = "idEmpleadoResponsable"
        Me.txtidEmpleadoResponsable.Visible = False
        '
        'txtTipoDocumento
        '
        Me.txtTipoDocumento.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoDocumento.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtTipoDocumento.Location = New System.Drawing.Point(198, 38)
        Me.txtTipoDocumento.MaxLength = 20
        Me.txtTipoDocumento.Name = "txtTipoDocumento"
        Me.txtTipoDocumento.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtTipoDocumento.Size = New System.Drawing.Size(28, 20)
        Me.txtTipoDocumento.TabIndex = 15
        Me.txtTipoDocumento.TabStop = False
        Me.txtTipoDocumento.Tag = "TipoDocumento"
        Me.txtTipoDocumento.Visible = False
        '
        'txtOrigenDinero
        '
        Me.txtOrigenDinero.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrigenDinero.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtOrigenDinero.Location = New System.Drawing.Point(232, 38)
        Me.txtOrigenDinero.MaxLength = 20
        Me.txtOrigenDinero.Name = "txtOrigenDinero"
        Me.txtOrigenDinero.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtOrigenDinero.Size = New System.Drawing.Size(28, 20)
        Me.txtOrigenDinero.TabIndex = 16
        Me.txtOrigenDinero.TabStop = False
        Me.txtOrigenDinero.Tag = "OrigenDinero"
        Me.txtOrigenDinero.Visible = False
        '
        'txtSuma
        '
        Me.txtSuma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSuma.BackColor = System.Drawing.Color.AliceBlue
        Me.txtSuma.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSuma.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSuma.Enabled = False
        Me.txtSuma.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSuma.Location = New System.Drawing.Point(802, 440)
        Me.txtSuma.MaxLength = 20
        Me.txtSuma.Name = "txtSuma"
        Me.txtSuma.ReadOnly = True
        Me.txtSuma.Size = New System.Drawing.Size(136, 17)
        Me.txtSuma.TabIndex = 97
        Me.txtSuma.TabStop = False
        Me.txtSuma.Tag = ""
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(755, 439)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 19)
        Me.Label1.TabIndex = 96
        Me.Label1.Text = "Total:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmBuscarObraRegistroGasto
        '
        Me.AcceptButton = Me.btnBuscar
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(956, 546)
        Me.Controls.Add(Me.txtSuma)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtOrigenDinero)
        Me.Controls.Add(Me.txtTipoDocumento)
        Me.Controls.Add(Me.txtidEmpleadoResponsable)
        Me.Controls.Add(Me.txtTotalLetras)
        Me.Controls.Add(Me.txtidUsuario)
        Me.Controls.Add(Me.txtidEmpleado)
        Me.Controls.Add(Me.txtidObra)
        Me.Controls.Add(Me.txtEstatus)
        Me.Controls.Add(Me.lblNombreCliente)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.dgGastoObra)
        Me.Controls.Add(Me.txtRFCCliente)
        Me.Controls.Add(Me.txtFolio)
        Me.Controls.Add(Me.txtObservaciones)
        Me.Controls.Add(Me.txtidCliente)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtFecha)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.txtidObraGasto)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmBuscarObraRegistroGasto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBuscarObraRegistroGasto"
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidObraGasto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFolio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRFCCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgGastoObra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNombreCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidObra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpleado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalLetras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpleadoResponsable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOrigenDinero, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents txtidEmpresa As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtidObraGasto As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents txtFecha As System.Windows.Forms.MaskedTextBox
    Public WithEvents txtidCliente As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtFolio As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtRFCCliente As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents dgGastoObra As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents txtTotal As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtObservaciones As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblNombreCliente As Telerik.WinControls.UI.RadLabel
    Public WithEvents txtEstatus As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtidEmpleado As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtidObra As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtidUsuario As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtTotalLetras As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtidEmpleadoResponsable As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtTipoDocumento As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtOrigenDinero As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtSuma As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
End Class
