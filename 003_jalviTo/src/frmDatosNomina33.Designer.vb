<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatosNomina33
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDatosNomina33))
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtFechaPago = New System.Windows.Forms.MaskedTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtFechaInicialPago = New System.Windows.Forms.MaskedTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtFechaFinalPago = New System.Windows.Forms.MaskedTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtNumDiasPagados = New Telerik.WinControls.UI.RadTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement
        Me.dgNomina = New System.Windows.Forms.DataGridView
        Me.clBtnEmpleados = New System.Windows.Forms.DataGridViewButtonColumn
        Me.lblEncabezado = New System.Windows.Forms.Label
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox
        Me.txtidNomina = New Telerik.WinControls.UI.RadTextBox
        Me.txtDescripcion = New Telerik.WinControls.UI.RadTextBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LimpiarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EliminarSeleccionadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label7 = New System.Windows.Forms.Label
        Me.cbTipoNomina = New System.Windows.Forms.ComboBox
        Me.cbPeriodicidadPago = New System.Windows.Forms.ComboBox
        Me.RadLabel25 = New Telerik.WinControls.UI.RadLabel
        Me.lblMontoRecurso = New System.Windows.Forms.Label
        Me.txtPrecioMontoRecursoPropio = New System.Windows.Forms.TextBox
        Me.cbOrigenRecurso = New System.Windows.Forms.ComboBox
        Me.lblOrigenRecurso = New Telerik.WinControls.UI.RadLabel
        CType(Me.txtNumDiasPagados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgNomina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidNomina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.RadLabel25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOrigenRecurso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label5.Location = New System.Drawing.Point(460, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 17)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Fecha Pago:"
        '
        'txtFechaPago
        '
        Me.txtFechaPago.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaPago.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaPago.Location = New System.Drawing.Point(539, 102)
        Me.txtFechaPago.Mask = "00/00/0000"
        Me.txtFechaPago.Name = "txtFechaPago"
        Me.txtFechaPago.Size = New System.Drawing.Size(81, 20)
        Me.txtFechaPago.TabIndex = 10
        Me.txtFechaPago.Tag = "FechaPago"
        Me.txtFechaPago.ValidatingType = GetType(Date)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label1.Location = New System.Drawing.Point(54, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 17)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Fecha inicial pago:"
        '
        'txtFechaInicialPago
        '
        Me.txtFechaInicialPago.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaInicialPago.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaInicialPago.Location = New System.Drawing.Point(168, 102)
        Me.txtFechaInicialPago.Mask = "00/00/0000"
        Me.txtFechaInicialPago.Name = "txtFechaInicialPago"
        Me.txtFechaInicialPago.Size = New System.Drawing.Size(81, 20)
        Me.txtFechaInicialPago.TabIndex = 6
        Me.txtFechaInicialPago.Tag = "FechaInicialPago"
        Me.txtFechaInicialPago.ValidatingType = GetType(Date)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label2.Location = New System.Drawing.Point(266, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 17)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Fecha final pago:"
        '
        'txtFechaFinalPago
        '
        Me.txtFechaFinalPago.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaFinalPago.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaFinalPago.Location = New System.Drawing.Point(370, 102)
        Me.txtFechaFinalPago.Mask = "00/00/0000"
        Me.txtFechaFinalPago.Name = "txtFechaFinalPago"
        Me.txtFechaFinalPago.Size = New System.Drawing.Size(81, 20)
        Me.txtFechaFinalPago.TabIndex = 8
        Me.txtFechaFinalPago.Tag = "FechaFinalPago"
        Me.txtFechaFinalPago.ValidatingType = GetType(Date)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label3.Location = New System.Drawing.Point(634, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 17)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "No. de días pagados:"
        '
        'txtNumDiasPagados
        '
        Me.txtNumDiasPagados.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtNumDiasPagados.Location = New System.Drawing.Point(759, 102)
        Me.txtNumDiasPagados.MaxLength = 20
        Me.txtNumDiasPagados.Name = "txtNumDiasPagados"
        '
        '
        '
        Me.txtNumDiasPagados.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtNumDiasPagados.Size = New System.Drawing.Size(60, 20)
        Me.txtNumDiasPagados.TabIndex = 12
        Me.txtNumDiasPagados.Tag = "NumDiasPagados"
        Me.txtNumDiasPagados.Text = "0"
        Me.txtNumDiasPagados.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label4.Location = New System.Drawing.Point(12, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(153, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Descripción de la nómina:"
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
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 372)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        '
        '
        '
        Me.RadPanelBar3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Size = New System.Drawing.Size(904, 89)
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
        Me.btnCerrar.Location = New System.Drawing.Point(811, 42)
        Me.btnCerrar.Name = "btnCerrar"
        '
        '
        '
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
        Me.btnEliminar.Location = New System.Drawing.Point(728, 42)
        Me.btnEliminar.Name = "btnEliminar"
        '
        '
        '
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
        Me.btnBuscar.Location = New System.Drawing.Point(477, 42)
        Me.btnBuscar.Name = "btnBuscar"
        '
        '
        '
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
        Me.btnLimpiar.Location = New System.Drawing.Point(560, 42)
        Me.btnLimpiar.Name = "btnLimpiar"
        '
        '
        '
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
        Me.btnGuardar.Location = New System.Drawing.Point(643, 42)
        Me.btnGuardar.Name = "btnGuardar"
        '
        '
        '
        Me.btnGuardar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Size = New System.Drawing.Size(80, 35)
        Me.btnGuardar.TabIndex = 2
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Nóminas"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Selected = True
        Me.RadPanelBarGroupElement3.Text = "Nóminas"
        '
        'dgNomina
        '
        Me.dgNomina.AllowUserToAddRows = False
        Me.dgNomina.AllowUserToDeleteRows = False
        Me.dgNomina.AllowUserToOrderColumns = True
        Me.dgNomina.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        Me.dgNomina.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgNomina.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgNomina.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgNomina.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgNomina.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clBtnEmpleados})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgNomina.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgNomina.Location = New System.Drawing.Point(5, 128)
        Me.dgNomina.MultiSelect = False
        Me.dgNomina.Name = "dgNomina"
        Me.dgNomina.ReadOnly = True
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgNomina.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgNomina.RowHeadersVisible = False
        Me.dgNomina.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgNomina.Size = New System.Drawing.Size(895, 236)
        Me.dgNomina.TabIndex = 22
        '
        'clBtnEmpleados
        '
        Me.clBtnEmpleados.HeaderText = "Empleados"
        Me.clBtnEmpleados.Name = "clBtnEmpleados"
        Me.clBtnEmpleados.ReadOnly = True
        Me.clBtnEmpleados.Text = "Empleados"
        Me.clBtnEmpleados.UseColumnTextForButtonValue = True
        '
        'lblEncabezado
        '
        Me.lblEncabezado.AutoSize = True
        Me.lblEncabezado.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEncabezado.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblEncabezado.Location = New System.Drawing.Point(397, 27)
        Me.lblEncabezado.Name = "lblEncabezado"
        Me.lblEncabezado.Size = New System.Drawing.Size(88, 19)
        Me.lblEncabezado.TabIndex = 2
        Me.lblEncabezado.Text = "NOMINAS"
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidEmpresa.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidEmpresa.Location = New System.Drawing.Point(165, 12)
        Me.txtidEmpresa.MaxLength = 20
        Me.txtidEmpresa.Name = "txtidEmpresa"
        '
        '
        '
        Me.txtidEmpresa.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidEmpresa.Size = New System.Drawing.Size(69, 20)
        Me.txtidEmpresa.TabIndex = 1
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        '
        'txtidNomina
        '
        Me.txtidNomina.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidNomina.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidNomina.Location = New System.Drawing.Point(15, 12)
        Me.txtidNomina.MaxLength = 20
        Me.txtidNomina.Name = "txtidNomina"
        '
        '
        '
        Me.txtidNomina.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidNomina.Size = New System.Drawing.Size(69, 20)
        Me.txtidNomina.TabIndex = 0
        Me.txtidNomina.Tag = "idNomina"
        Me.txtidNomina.Visible = False
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtDescripcion.Location = New System.Drawing.Point(168, 75)
        Me.txtDescripcion.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescripcion.MaxLength = 50
        Me.txtDescripcion.Name = "txtDescripcion"
        '
        '
        '
        Me.txtDescripcion.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtDescripcion.Size = New System.Drawing.Size(464, 21)
        Me.txtDescripcion.TabIndex = 4
        Me.txtDescripcion.Tag = "Descripcion"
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
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Location = New System.Drawing.Point(67, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 17)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "Tipo de nómina:"
        '
        'cbTipoNomina
        '
        Me.cbTipoNomina.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTipoNomina.DropDownHeight = 200
        Me.cbTipoNomina.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoNomina.DropDownWidth = 450
        Me.cbTipoNomina.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTipoNomina.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoNomina.FormattingEnabled = True
        Me.cbTipoNomina.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoNomina.IntegralHeight = False
        Me.cbTipoNomina.Location = New System.Drawing.Point(168, 49)
        Me.cbTipoNomina.Name = "cbTipoNomina"
        Me.cbTipoNomina.Size = New System.Drawing.Size(149, 22)
        Me.cbTipoNomina.TabIndex = 49
        Me.cbTipoNomina.Tag = "idTipoNomina"
        '
        'cbPeriodicidadPago
        '
        Me.cbPeriodicidadPago.BackColor = System.Drawing.Color.AliceBlue
        Me.cbPeriodicidadPago.DropDownHeight = 200
        Me.cbPeriodicidadPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPeriodicidadPago.DropDownWidth = 450
        Me.cbPeriodicidadPago.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbPeriodicidadPago.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPeriodicidadPago.FormattingEnabled = True
        Me.cbPeriodicidadPago.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPeriodicidadPago.IntegralHeight = False
        Me.cbPeriodicidadPago.Location = New System.Drawing.Point(446, 49)
        Me.cbPeriodicidadPago.Name = "cbPeriodicidadPago"
        Me.cbPeriodicidadPago.Size = New System.Drawing.Size(186, 22)
        Me.cbPeriodicidadPago.TabIndex = 57
        Me.cbPeriodicidadPago.Tag = "PeriodicidadPago"
        '
        'RadLabel25
        '
        Me.RadLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel25.Location = New System.Drawing.Point(320, 54)
        Me.RadLabel25.Name = "RadLabel25"
        '
        '
        '
        Me.RadLabel25.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel25.Size = New System.Drawing.Size(118, 14)
        Me.RadLabel25.TabIndex = 56
        Me.RadLabel25.Text = "Periodicidad de pago:"
        '
        'lblMontoRecurso
        '
        Me.lblMontoRecurso.AutoSize = True
        Me.lblMontoRecurso.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoRecurso.Location = New System.Drawing.Point(645, 79)
        Me.lblMontoRecurso.Name = "lblMontoRecurso"
        Me.lblMontoRecurso.Size = New System.Drawing.Size(131, 13)
        Me.lblMontoRecurso.TabIndex = 58
        Me.lblMontoRecurso.Text = "Monto recurso propio:"
        Me.lblMontoRecurso.Visible = False
        '
        'txtPrecioMontoRecursoPropio
        '
        Me.txtPrecioMontoRecursoPropio.Location = New System.Drawing.Point(780, 76)
        Me.txtPrecioMontoRecursoPropio.MaxLength = 20
        Me.txtPrecioMontoRecursoPropio.Name = "txtPrecioMontoRecursoPropio"
        Me.txtPrecioMontoRecursoPropio.Size = New System.Drawing.Size(99, 20)
        Me.txtPrecioMontoRecursoPropio.TabIndex = 59
        Me.txtPrecioMontoRecursoPropio.Tag = "MontoRecursoPropio"
        Me.txtPrecioMontoRecursoPropio.Text = "0"
        Me.txtPrecioMontoRecursoPropio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecioMontoRecursoPropio.Visible = False
        '
        'cbOrigenRecurso
        '
        Me.cbOrigenRecurso.BackColor = System.Drawing.Color.AliceBlue
        Me.cbOrigenRecurso.DropDownHeight = 200
        Me.cbOrigenRecurso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOrigenRecurso.DropDownWidth = 450
        Me.cbOrigenRecurso.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbOrigenRecurso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOrigenRecurso.FormattingEnabled = True
        Me.cbOrigenRecurso.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbOrigenRecurso.IntegralHeight = False
        Me.cbOrigenRecurso.Location = New System.Drawing.Point(738, 48)
        Me.cbOrigenRecurso.Name = "cbOrigenRecurso"
        Me.cbOrigenRecurso.Size = New System.Drawing.Size(141, 22)
        Me.cbOrigenRecurso.TabIndex = 61
        Me.cbOrigenRecurso.Tag = "idOrigenRecurso"
        Me.cbOrigenRecurso.Visible = False
        '
        'lblOrigenRecurso
        '
        Me.lblOrigenRecurso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrigenRecurso.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblOrigenRecurso.Location = New System.Drawing.Point(645, 53)
        Me.lblOrigenRecurso.Name = "lblOrigenRecurso"
        '
        '
        '
        Me.lblOrigenRecurso.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblOrigenRecurso.Size = New System.Drawing.Size(85, 14)
        Me.lblOrigenRecurso.TabIndex = 60
        Me.lblOrigenRecurso.Text = "Origen recurso:"
        Me.lblOrigenRecurso.Visible = False
        '
        'frmDatosNomina33
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(904, 461)
        Me.ControlBox = False
        Me.Controls.Add(Me.cbOrigenRecurso)
        Me.Controls.Add(Me.lblOrigenRecurso)
        Me.Controls.Add(Me.lblMontoRecurso)
        Me.Controls.Add(Me.txtPrecioMontoRecursoPropio)
        Me.Controls.Add(Me.cbPeriodicidadPago)
        Me.Controls.Add(Me.RadLabel25)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cbTipoNomina)
        Me.Controls.Add(Me.txtDescripcion)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.txtidNomina)
        Me.Controls.Add(Me.lblEncabezado)
        Me.Controls.Add(Me.dgNomina)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtNumDiasPagados)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtFechaFinalPago)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtFechaInicialPago)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtFechaPago)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Name = "frmDatosNominaMasiva12"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nóminas"
        CType(Me.txtNumDiasPagados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgNomina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidNomina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.RadLabel25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOrigenRecurso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents txtFechaPago As System.Windows.Forms.MaskedTextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtFechaInicialPago As System.Windows.Forms.MaskedTextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtFechaFinalPago As System.Windows.Forms.MaskedTextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNumDiasPagados As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Public WithEvents dgNomina As System.Windows.Forms.DataGridView
    Public WithEvents lblEncabezado As System.Windows.Forms.Label
    Public WithEvents txtidEmpresa As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtidNomina As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents clBtnEmpleados As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents txtDescripcion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LimpiarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EliminarSeleccionadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents cbTipoNomina As System.Windows.Forms.ComboBox
    Public WithEvents cbPeriodicidadPago As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel25 As Telerik.WinControls.UI.RadLabel
    Public WithEvents lblMontoRecurso As System.Windows.Forms.Label
    Friend WithEvents txtPrecioMontoRecursoPropio As System.Windows.Forms.TextBox
    Public WithEvents cbOrigenRecurso As System.Windows.Forms.ComboBox
    Friend WithEvents lblOrigenRecurso As Telerik.WinControls.UI.RadLabel
End Class
