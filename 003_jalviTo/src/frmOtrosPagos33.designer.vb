<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOtrosPagos33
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOtrosPagos33))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.dgTipoOtroPago = New System.Windows.Forms.DataGridView()
        Me.dgDetalleOtroPago = New System.Windows.Forms.DataGridView()
        Me.clidNominaOtroPago = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clTipoOtroPago = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clClaveOtroPago = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clConceptoOtroPago = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clImporteOtroPago = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clSubsidioCausado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clSaldoAFavor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clAnno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clRemanente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clEliminarOtroPago = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.txtImporteOtroPago = New System.Windows.Forms.TextBox()
        Me.txtTipoOtroPago = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtClaveOtroPago = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtTotalOtroPago = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.btnAgregarOtroPago = New Telerik.WinControls.UI.RadButton()
        Me.lblTipoOtroPago = New Telerik.WinControls.UI.RadLabel()
        Me.txtSubsidioCausado = New System.Windows.Forms.TextBox()
        Me.txtSaldoAFavor = New System.Windows.Forms.TextBox()
        Me.txtRemanenteSalFav = New System.Windows.Forms.TextBox()
        Me.txtAnno = New System.Windows.Forms.TextBox()
        Me.lblSubsidioCausado = New System.Windows.Forms.Label()
        Me.lblSaldoAFavor = New System.Windows.Forms.Label()
        Me.lblAnno = New System.Windows.Forms.Label()
        Me.lblRemanenteSalFav = New System.Windows.Forms.Label()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgTipoOtroPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDetalleOtroPago, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.btnAgregarOtroPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTipoOtroPago, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 300)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Size = New System.Drawing.Size(979, 89)
        Me.RadPanelBar3.TabIndex = 19
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(797, 42)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Size = New System.Drawing.Size(83, 35)
        Me.btnGuardar.TabIndex = 0
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(886, 42)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 1
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Otros pagos"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Selected = True
        Me.RadPanelBarGroupElement3.Text = "Otros pagos"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(8, 39)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(99, 13)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "Clave otro pago:"
        '
        'dgTipoOtroPago
        '
        Me.dgTipoOtroPago.AllowUserToAddRows = False
        Me.dgTipoOtroPago.AllowUserToDeleteRows = False
        Me.dgTipoOtroPago.AllowUserToOrderColumns = True
        Me.dgTipoOtroPago.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.dgTipoOtroPago.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgTipoOtroPago.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTipoOtroPago.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgTipoOtroPago.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgTipoOtroPago.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgTipoOtroPago.Location = New System.Drawing.Point(155, 12)
        Me.dgTipoOtroPago.MultiSelect = False
        Me.dgTipoOtroPago.Name = "dgTipoOtroPago"
        Me.dgTipoOtroPago.ReadOnly = True
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTipoOtroPago.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgTipoOtroPago.RowHeadersVisible = False
        Me.dgTipoOtroPago.RowTemplate.Height = 24
        Me.dgTipoOtroPago.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTipoOtroPago.Size = New System.Drawing.Size(393, 251)
        Me.dgTipoOtroPago.TabIndex = 2
        Me.dgTipoOtroPago.Visible = False
        '
        'dgDetalleOtroPago
        '
        Me.dgDetalleOtroPago.AllowDrop = True
        Me.dgDetalleOtroPago.AllowUserToAddRows = False
        Me.dgDetalleOtroPago.AllowUserToDeleteRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.White
        Me.dgDetalleOtroPago.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.dgDetalleOtroPago.BackgroundColor = System.Drawing.Color.White
        Me.dgDetalleOtroPago.CausesValidation = False
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalleOtroPago.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgDetalleOtroPago.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDetalleOtroPago.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidNominaOtroPago, Me.clTipoOtroPago, Me.clClaveOtroPago, Me.clConceptoOtroPago, Me.clImporteOtroPago, Me.clSubsidioCausado, Me.clSaldoAFavor, Me.clAnno, Me.clRemanente, Me.clEliminarOtroPago})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDetalleOtroPago.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgDetalleOtroPago.Location = New System.Drawing.Point(13, 88)
        Me.dgDetalleOtroPago.Name = "dgDetalleOtroPago"
        Me.dgDetalleOtroPago.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalleOtroPago.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgDetalleOtroPago.RowHeadersVisible = False
        Me.dgDetalleOtroPago.RowTemplate.Height = 24
        Me.dgDetalleOtroPago.Size = New System.Drawing.Size(748, 175)
        Me.dgDetalleOtroPago.TabIndex = 17
        Me.dgDetalleOtroPago.TabStop = False
        '
        'clidNominaOtroPago
        '
        Me.clidNominaOtroPago.HeaderText = "idNominaOtroPago"
        Me.clidNominaOtroPago.Name = "clidNominaOtroPago"
        Me.clidNominaOtroPago.ReadOnly = True
        Me.clidNominaOtroPago.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clidNominaOtroPago.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clidNominaOtroPago.Visible = False
        '
        'clTipoOtroPago
        '
        Me.clTipoOtroPago.HeaderText = "Tipo"
        Me.clTipoOtroPago.Name = "clTipoOtroPago"
        Me.clTipoOtroPago.ReadOnly = True
        Me.clTipoOtroPago.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clTipoOtroPago.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clTipoOtroPago.Width = 40
        '
        'clClaveOtroPago
        '
        Me.clClaveOtroPago.HeaderText = "Clave"
        Me.clClaveOtroPago.Name = "clClaveOtroPago"
        Me.clClaveOtroPago.ReadOnly = True
        Me.clClaveOtroPago.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clClaveOtroPago.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clClaveOtroPago.Width = 70
        '
        'clConceptoOtroPago
        '
        Me.clConceptoOtroPago.HeaderText = "Concepto"
        Me.clConceptoOtroPago.Name = "clConceptoOtroPago"
        Me.clConceptoOtroPago.ReadOnly = True
        Me.clConceptoOtroPago.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clConceptoOtroPago.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clConceptoOtroPago.Width = 200
        '
        'clImporteOtroPago
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "c2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.clImporteOtroPago.DefaultCellStyle = DataGridViewCellStyle11
        Me.clImporteOtroPago.HeaderText = "Importe"
        Me.clImporteOtroPago.Name = "clImporteOtroPago"
        Me.clImporteOtroPago.ReadOnly = True
        Me.clImporteOtroPago.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clImporteOtroPago.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clImporteOtroPago.Width = 70
        '
        'clSubsidioCausado
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "c2"
        Me.clSubsidioCausado.DefaultCellStyle = DataGridViewCellStyle12
        Me.clSubsidioCausado.HeaderText = "Subsidio"
        Me.clSubsidioCausado.Name = "clSubsidioCausado"
        Me.clSubsidioCausado.ReadOnly = True
        Me.clSubsidioCausado.Width = 70
        '
        'clSaldoAFavor
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "c2"
        Me.clSaldoAFavor.DefaultCellStyle = DataGridViewCellStyle13
        Me.clSaldoAFavor.HeaderText = "Saldo"
        Me.clSaldoAFavor.Name = "clSaldoAFavor"
        Me.clSaldoAFavor.ReadOnly = True
        Me.clSaldoAFavor.Width = 70
        '
        'clAnno
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.clAnno.DefaultCellStyle = DataGridViewCellStyle4
        Me.clAnno.HeaderText = "Año"
        Me.clAnno.Name = "clAnno"
        Me.clAnno.ReadOnly = True
        Me.clAnno.Width = 70
        '
        'clRemanente
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "c2"
        Me.clRemanente.DefaultCellStyle = DataGridViewCellStyle5
        Me.clRemanente.HeaderText = "Remanente"
        Me.clRemanente.Name = "clRemanente"
        Me.clRemanente.ReadOnly = True
        Me.clRemanente.Width = 70
        '
        'clEliminarOtroPago
        '
        Me.clEliminarOtroPago.HeaderText = "Eliminar"
        Me.clEliminarOtroPago.Name = "clEliminarOtroPago"
        Me.clEliminarOtroPago.ReadOnly = True
        Me.clEliminarOtroPago.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clEliminarOtroPago.Text = "Eliminar"
        Me.clEliminarOtroPago.UseColumnTextForButtonValue = True
        Me.clEliminarOtroPago.Width = 60
        '
        'txtImporteOtroPago
        '
        Me.txtImporteOtroPago.Location = New System.Drawing.Point(114, 59)
        Me.txtImporteOtroPago.MaxLength = 20
        Me.txtImporteOtroPago.Name = "txtImporteOtroPago"
        Me.txtImporteOtroPago.Size = New System.Drawing.Size(93, 20)
        Me.txtImporteOtroPago.TabIndex = 7
        Me.txtImporteOtroPago.Tag = "Precio"
        Me.txtImporteOtroPago.Text = "0"
        Me.txtImporteOtroPago.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTipoOtroPago
        '
        Me.txtTipoOtroPago.AcceptsReturn = True
        Me.txtTipoOtroPago.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipoOtroPago.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoOtroPago.Location = New System.Drawing.Point(112, 12)
        Me.txtTipoOtroPago.MaxLength = 3
        Me.txtTipoOtroPago.Name = "txtTipoOtroPago"
        Me.txtTipoOtroPago.Size = New System.Drawing.Size(42, 20)
        Me.txtTipoOtroPago.TabIndex = 1
        Me.txtTipoOtroPago.Tag = "TipoDeduccion"
        Me.txtTipoOtroPago.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(50, 62)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Importe:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(15, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(92, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Tipo otro pago:"
        '
        'txtClaveOtroPago
        '
        Me.txtClaveOtroPago.AcceptsReturn = True
        Me.txtClaveOtroPago.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtClaveOtroPago.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClaveOtroPago.Location = New System.Drawing.Point(112, 35)
        Me.txtClaveOtroPago.MaxLength = 15
        Me.txtClaveOtroPago.Name = "txtClaveOtroPago"
        Me.txtClaveOtroPago.Size = New System.Drawing.Size(189, 20)
        Me.txtClaveOtroPago.TabIndex = 5
        Me.txtClaveOtroPago.Tag = "ClaveDeduccion"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtTotalOtroPago)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Location = New System.Drawing.Point(11, 269)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(956, 25)
        Me.Panel2.TabIndex = 18
        '
        'txtTotalOtroPago
        '
        Me.txtTotalOtroPago.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalOtroPago.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalOtroPago.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalOtroPago.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalOtroPago.Enabled = False
        Me.txtTotalOtroPago.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalOtroPago.Location = New System.Drawing.Point(840, 6)
        Me.txtTotalOtroPago.MaxLength = 20
        Me.txtTotalOtroPago.Name = "txtTotalOtroPago"
        Me.txtTotalOtroPago.ReadOnly = True
        Me.txtTotalOtroPago.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalOtroPago.TabIndex = 1
        Me.txtTotalOtroPago.TabStop = False
        Me.txtTotalOtroPago.Tag = ""
        Me.txtTotalOtroPago.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(740, 6)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(97, 13)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Total otro pago:"
        '
        'btnAgregarOtroPago
        '
        Me.btnAgregarOtroPago.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregarOtroPago.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregarOtroPago.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarOtroPago.Image = My.Resources.Resources.Add
        Me.btnAgregarOtroPago.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAgregarOtroPago.Location = New System.Drawing.Point(223, 55)
        Me.btnAgregarOtroPago.Name = "btnAgregarOtroPago"
        Me.btnAgregarOtroPago.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarOtroPago.Size = New System.Drawing.Size(33, 30)
        Me.btnAgregarOtroPago.TabIndex = 8
        Me.btnAgregarOtroPago.TabStop = False
        Me.btnAgregarOtroPago.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTipoOtroPago
        '
        Me.lblTipoOtroPago.AutoScroll = True
        Me.lblTipoOtroPago.AutoSize = False
        Me.lblTipoOtroPago.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTipoOtroPago.Location = New System.Drawing.Point(160, 12)
        Me.lblTipoOtroPago.Name = "lblTipoOtroPago"
        Me.lblTipoOtroPago.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTipoOtroPago.RootElement.StretchHorizontally = True
        Me.lblTipoOtroPago.RootElement.StretchVertically = True
        Me.lblTipoOtroPago.Size = New System.Drawing.Size(406, 20)
        Me.lblTipoOtroPago.TabIndex = 3
        '
        'txtSubsidioCausado
        '
        Me.txtSubsidioCausado.Location = New System.Drawing.Point(874, 36)
        Me.txtSubsidioCausado.MaxLength = 20
        Me.txtSubsidioCausado.Name = "txtSubsidioCausado"
        Me.txtSubsidioCausado.Size = New System.Drawing.Size(93, 20)
        Me.txtSubsidioCausado.TabIndex = 10
        Me.txtSubsidioCausado.Tag = "Precio"
        Me.txtSubsidioCausado.Text = "0"
        Me.txtSubsidioCausado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSubsidioCausado.Visible = False
        '
        'txtSaldoAFavor
        '
        Me.txtSaldoAFavor.Location = New System.Drawing.Point(874, 62)
        Me.txtSaldoAFavor.MaxLength = 20
        Me.txtSaldoAFavor.Name = "txtSaldoAFavor"
        Me.txtSaldoAFavor.Size = New System.Drawing.Size(93, 20)
        Me.txtSaldoAFavor.TabIndex = 12
        Me.txtSaldoAFavor.Tag = "Precio"
        Me.txtSaldoAFavor.Text = "0"
        Me.txtSaldoAFavor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSaldoAFavor.Visible = False
        '
        'txtRemanenteSalFav
        '
        Me.txtRemanenteSalFav.Location = New System.Drawing.Point(874, 114)
        Me.txtRemanenteSalFav.MaxLength = 20
        Me.txtRemanenteSalFav.Name = "txtRemanenteSalFav"
        Me.txtRemanenteSalFav.Size = New System.Drawing.Size(93, 20)
        Me.txtRemanenteSalFav.TabIndex = 16
        Me.txtRemanenteSalFav.Tag = "Precio"
        Me.txtRemanenteSalFav.Text = "0"
        Me.txtRemanenteSalFav.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRemanenteSalFav.Visible = False
        '
        'txtAnno
        '
        Me.txtAnno.Location = New System.Drawing.Point(874, 88)
        Me.txtAnno.MaxLength = 20
        Me.txtAnno.Name = "txtAnno"
        Me.txtAnno.Size = New System.Drawing.Size(93, 20)
        Me.txtAnno.TabIndex = 14
        Me.txtAnno.Tag = "Precio"
        Me.txtAnno.Text = "0"
        Me.txtAnno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAnno.Visible = False
        '
        'lblSubsidioCausado
        '
        Me.lblSubsidioCausado.AutoSize = True
        Me.lblSubsidioCausado.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubsidioCausado.Location = New System.Drawing.Point(762, 40)
        Me.lblSubsidioCausado.Name = "lblSubsidioCausado"
        Me.lblSubsidioCausado.Size = New System.Drawing.Size(107, 13)
        Me.lblSubsidioCausado.TabIndex = 9
        Me.lblSubsidioCausado.Text = "Subsidio causado:"
        Me.lblSubsidioCausado.Visible = False
        '
        'lblSaldoAFavor
        '
        Me.lblSaldoAFavor.AutoSize = True
        Me.lblSaldoAFavor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaldoAFavor.Location = New System.Drawing.Point(785, 65)
        Me.lblSaldoAFavor.Name = "lblSaldoAFavor"
        Me.lblSaldoAFavor.Size = New System.Drawing.Size(84, 13)
        Me.lblSaldoAFavor.TabIndex = 11
        Me.lblSaldoAFavor.Text = "Saldo a favor:"
        Me.lblSaldoAFavor.Visible = False
        '
        'lblAnno
        '
        Me.lblAnno.AutoSize = True
        Me.lblAnno.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnno.Location = New System.Drawing.Point(837, 92)
        Me.lblAnno.Name = "lblAnno"
        Me.lblAnno.Size = New System.Drawing.Size(32, 13)
        Me.lblAnno.TabIndex = 13
        Me.lblAnno.Text = "Año:"
        Me.lblAnno.Visible = False
        '
        'lblRemanenteSalFav
        '
        Me.lblRemanenteSalFav.AutoSize = True
        Me.lblRemanenteSalFav.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemanenteSalFav.Location = New System.Drawing.Point(793, 117)
        Me.lblRemanenteSalFav.Name = "lblRemanenteSalFav"
        Me.lblRemanenteSalFav.Size = New System.Drawing.Size(76, 13)
        Me.lblRemanenteSalFav.TabIndex = 15
        Me.lblRemanenteSalFav.Text = "Remanente:"
        Me.lblRemanenteSalFav.Visible = False
        '
        'frmOtrosPagos33
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(979, 389)
        Me.Controls.Add(Me.lblRemanenteSalFav)
        Me.Controls.Add(Me.lblAnno)
        Me.Controls.Add(Me.lblSaldoAFavor)
        Me.Controls.Add(Me.lblSubsidioCausado)
        Me.Controls.Add(Me.txtAnno)
        Me.Controls.Add(Me.txtRemanenteSalFav)
        Me.Controls.Add(Me.txtSaldoAFavor)
        Me.Controls.Add(Me.txtSubsidioCausado)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.dgTipoOtroPago)
        Me.Controls.Add(Me.dgDetalleOtroPago)
        Me.Controls.Add(Me.txtImporteOtroPago)
        Me.Controls.Add(Me.txtTipoOtroPago)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtClaveOtroPago)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Controls.Add(Me.lblTipoOtroPago)
        Me.Controls.Add(Me.btnAgregarOtroPago)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Name = "frmOtrosPagos33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmOtrosPagos33"
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgTipoOtroPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDetalleOtroPago, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.btnAgregarOtroPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTipoOtroPago, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents dgTipoOtroPago As System.Windows.Forms.DataGridView
    Friend WithEvents dgDetalleOtroPago As System.Windows.Forms.DataGridView
    Friend WithEvents txtImporteOtroPago As System.Windows.Forms.TextBox
    Friend WithEvents txtTipoOtroPago As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtClaveOtroPago As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtTotalOtroPago As System.Windows.Forms.TextBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents btnAgregarOtroPago As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblTipoOtroPago As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtSubsidioCausado As System.Windows.Forms.TextBox
    Friend WithEvents txtSaldoAFavor As System.Windows.Forms.TextBox
    Friend WithEvents txtRemanenteSalFav As System.Windows.Forms.TextBox
    Friend WithEvents txtAnno As System.Windows.Forms.TextBox
    Public WithEvents lblSubsidioCausado As System.Windows.Forms.Label
    Public WithEvents lblSaldoAFavor As System.Windows.Forms.Label
    Public WithEvents lblAnno As System.Windows.Forms.Label
    Public WithEvents lblRemanenteSalFav As System.Windows.Forms.Label
    Friend WithEvents clidNominaOtroPago As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTipoOtroPago As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clClaveOtroPago As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clConceptoOtroPago As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clImporteOtroPago As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSubsidioCausado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSaldoAFavor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clAnno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clRemanente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clEliminarOtroPago As System.Windows.Forms.DataGridViewButtonColumn
End Class
