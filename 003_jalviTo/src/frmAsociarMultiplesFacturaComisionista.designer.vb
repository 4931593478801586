<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAsociarMultiplesFacturaComisionista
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
    Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAsociarMultiplesFacturaComisionista))
    Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
    Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
    Me.btnImprimir = New Telerik.WinControls.UI.RadButton()
    Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
    Me.btnPagos = New Telerik.WinControls.UI.RadButton()
    Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
    Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
    Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
    Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.RadPanel1 = New Telerik.WinControls.UI.RadPanel()
    Me.cbMes = New Telerik.WinControls.UI.RadComboBox()
    Me.RadComboBoxItem1 = New Telerik.WinControls.UI.RadComboBoxItem()
    Me.RadComboBoxItem2 = New Telerik.WinControls.UI.RadComboBoxItem()
    Me.RadComboBoxItem3 = New Telerik.WinControls.UI.RadComboBoxItem()
    Me.RadComboBoxItem4 = New Telerik.WinControls.UI.RadComboBoxItem()
    Me.RadComboBoxItem5 = New Telerik.WinControls.UI.RadComboBoxItem()
    Me.RadComboBoxItem6 = New Telerik.WinControls.UI.RadComboBoxItem()
    Me.RadComboBoxItem7 = New Telerik.WinControls.UI.RadComboBoxItem()
    Me.RadComboBoxItem8 = New Telerik.WinControls.UI.RadComboBoxItem()
    Me.RadComboBoxItem9 = New Telerik.WinControls.UI.RadComboBoxItem()
    Me.RadComboBoxItem10 = New Telerik.WinControls.UI.RadComboBoxItem()
    Me.RadComboBoxItem11 = New Telerik.WinControls.UI.RadComboBoxItem()
    Me.RadComboBoxItem12 = New Telerik.WinControls.UI.RadComboBoxItem()
    Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
    Me.txtAnno = New Telerik.WinControls.UI.RadTextBox()
    Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
    Me.dgFacturas = New System.Windows.Forms.DataGridView()
    Me.Comisionado = New System.Windows.Forms.DataGridViewCheckBoxColumn()
    Me.Serie = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Folio = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.RFC = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Cliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.idFactura = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.SubTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.IVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Total = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Comisionista = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.RadPanel2 = New Telerik.WinControls.UI.RadPanel()
    Me.txtTotalComisiones = New System.Windows.Forms.TextBox()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.txtPorcentajeComision = New System.Windows.Forms.TextBox()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.txtTotal = New System.Windows.Forms.TextBox()
    Me.Label17 = New System.Windows.Forms.Label()
    Me.btnBuscarComisionista = New Telerik.WinControls.UI.RadButton()
    Me.txtCodigoComisionista = New System.Windows.Forms.TextBox()
    Me.dgComisionistas = New System.Windows.Forms.DataGridView()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.lblNombreComisionista = New Telerik.WinControls.UI.RadLabel()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.txtComentarios = New Telerik.WinControls.UI.RadTextBox()
    CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.RadPanelBar1.SuspendLayout()
    CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.btnPagos, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RadPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.RadPanel1.SuspendLayout()
    CType(Me.cbMes, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAnno, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dgFacturas, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RadPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.RadPanel2.SuspendLayout()
    CType(Me.btnBuscarComisionista, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dgComisionistas, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblNombreComisionista, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtComentarios, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'RadPanelBar1
    '
    Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
    Me.RadPanelBar1.Caption = "Default Caption"
    Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
    Me.RadPanelBar1.Controls.Add(Me.btnImprimir)
    Me.RadPanelBar1.Controls.Add(Me.btnLimpiar)
    Me.RadPanelBar1.Controls.Add(Me.btnPagos)
    Me.RadPanelBar1.Controls.Add(Me.btnGuardar)
    Me.RadPanelBar1.Controls.Add(Me.btnBuscar)
    Me.RadPanelBar1.Controls.Add(Me.btnEliminar)
    Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
    Me.RadPanelBar1.Location = New System.Drawing.Point(0, 487)
    Me.RadPanelBar1.Name = "RadPanelBar1"
    Me.RadPanelBar1.Size = New System.Drawing.Size(996, 84)
    Me.RadPanelBar1.TabIndex = 9
    Me.RadPanelBar1.Text = "Mantenimiento a comisionistas"
    '
    'btnCerrar
    '
    Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
    Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnCerrar.Image = Global.jalviTo.My.Resources.Resources.Close1
    Me.btnCerrar.Location = New System.Drawing.Point(904, 37)
    Me.btnCerrar.Name = "btnCerrar"
    Me.btnCerrar.Size = New System.Drawing.Size(80, 37)
    Me.btnCerrar.TabIndex = 5
    Me.btnCerrar.Text = "&Cerrar"
    Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
    '
    'btnImprimir
    '
    Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnImprimir.BackColor = System.Drawing.Color.Transparent
    Me.btnImprimir.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnImprimir.Image = CType(resources.GetObject("btnImprimir.Image"), System.Drawing.Image)
    Me.btnImprimir.Location = New System.Drawing.Point(736, 37)
    Me.btnImprimir.Name = "btnImprimir"
    Me.btnImprimir.Size = New System.Drawing.Size(80, 37)
    Me.btnImprimir.TabIndex = 3
    Me.btnImprimir.Text = "Im&primir"
    Me.btnImprimir.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
    '
    'btnLimpiar
    '
    Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
    Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnLimpiar.Image = Global.jalviTo.My.Resources.Resources.Limpiar
    Me.btnLimpiar.Location = New System.Drawing.Point(564, 37)
    Me.btnLimpiar.Name = "btnLimpiar"
    Me.btnLimpiar.Size = New System.Drawing.Size(80, 37)
    Me.btnLimpiar.TabIndex = 1
    Me.btnLimpiar.Text = "&Limpiar"
    Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
    '
    'btnPagos
    '
    Me.btnPagos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.btnPagos.BackColor = System.Drawing.Color.Transparent
    Me.btnPagos.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnPagos.Image = Global.jalviTo.My.Resources.Resources.Dinero
    Me.btnPagos.Location = New System.Drawing.Point(30, 37)
    Me.btnPagos.Name = "btnPagos"
    Me.btnPagos.Size = New System.Drawing.Size(80, 37)
    Me.btnPagos.TabIndex = 6
    Me.btnPagos.Text = "Pagos"
    Me.btnPagos.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
    '
    'btnGuardar
    '
    Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
    Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnGuardar.Image = Global.jalviTo.My.Resources.Resources.Save
    Me.btnGuardar.Location = New System.Drawing.Point(650, 37)
    Me.btnGuardar.Name = "btnGuardar"
    Me.btnGuardar.Size = New System.Drawing.Size(80, 37)
    Me.btnGuardar.TabIndex = 2
    Me.btnGuardar.Text = "&Guardar"
    Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
    '
    'btnBuscar
    '
    Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
    Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnBuscar.Image = Global.jalviTo.My.Resources.Resources.Buscar2uscar
    Me.btnBuscar.Location = New System.Drawing.Point(478, 37)
    Me.btnBuscar.Name = "btnBuscar"
    Me.btnBuscar.Size = New System.Drawing.Size(80, 37)
    Me.btnBuscar.TabIndex = 0
    Me.btnBuscar.Text = "&Buscar"
    Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
    '
    'btnEliminar
    '
    Me.btnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnEliminar.BackColor = System.Drawing.Color.Transparent
    Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnEliminar.Image = Global.jalviTo.My.Resources.Resources.Actions_trash_empty_icon
    Me.btnEliminar.Location = New System.Drawing.Point(822, 37)
    Me.btnEliminar.Name = "btnEliminar"
    Me.btnEliminar.Size = New System.Drawing.Size(76, 37)
    Me.btnEliminar.TabIndex = 4
    Me.btnEliminar.Text = "&Eliminar"
    Me.btnEliminar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
    '
    'RadPanelBarGroupElement1
    '
    Me.RadPanelBarGroupElement1.Caption = "Asociar factura a comisionista"
    Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
    Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
    Me.RadPanelBarGroupElement1.Expanded = True
    Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
    Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
    Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
    Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
    Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
    Me.RadPanelBarGroupElement1.Selected = True
    Me.RadPanelBarGroupElement1.Text = "Mantenimiento a comisionistas"
    '
    'Label9
    '
    Me.Label9.AutoSize = True
    Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label9.Location = New System.Drawing.Point(267, 35)
    Me.Label9.Name = "Label9"
    Me.Label9.Size = New System.Drawing.Size(316, 19)
    Me.Label9.TabIndex = 0
    Me.Label9.Text = "ASOCIAR FACTURA A COMISIONISTA"
    '
    'RadPanel1
    '
    Me.RadPanel1.Controls.Add(Me.cbMes)
    Me.RadPanel1.Controls.Add(Me.RadLabel1)
    Me.RadPanel1.Controls.Add(Me.txtAnno)
    Me.RadPanel1.Controls.Add(Me.RadLabel2)
    Me.RadPanel1.Location = New System.Drawing.Point(12, 66)
    Me.RadPanel1.Name = "RadPanel1"
    Me.RadPanel1.Size = New System.Drawing.Size(402, 55)
    Me.RadPanel1.TabIndex = 1
    '
    'cbMes
    '
    Me.cbMes.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
    Me.cbMes.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadComboBoxItem1, Me.RadComboBoxItem2, Me.RadComboBoxItem3, Me.RadComboBoxItem4, Me.RadComboBoxItem5, Me.RadComboBoxItem6, Me.RadComboBoxItem7, Me.RadComboBoxItem8, Me.RadComboBoxItem9, Me.RadComboBoxItem10, Me.RadComboBoxItem11, Me.RadComboBoxItem12})
    Me.cbMes.Location = New System.Drawing.Point(52, 19)
    Me.cbMes.Name = "cbMes"
    Me.cbMes.RootElement.AutoSizeMode = Telerik.WinControls.RadAutoSizeMode.WrapAroundChildren
    Me.cbMes.Size = New System.Drawing.Size(200, 20)
    Me.cbMes.TabIndex = 1
    '
    'RadComboBoxItem1
    '
    Me.RadComboBoxItem1.Name = "RadComboBoxItem1"
    Me.RadComboBoxItem1.Text = "Enero"
    '
    'RadComboBoxItem2
    '
    Me.RadComboBoxItem2.Name = "RadComboBoxItem2"
    Me.RadComboBoxItem2.Text = "Febrero"
    '
    'RadComboBoxItem3
    '
    Me.RadComboBoxItem3.Name = "RadComboBoxItem3"
    Me.RadComboBoxItem3.Text = "Marzo"
    '
    'RadComboBoxItem4
    '
    Me.RadComboBoxItem4.Name = "RadComboBoxItem4"
    Me.RadComboBoxItem4.Text = "Abril"
    '
    'RadComboBoxItem5
    '
    Me.RadComboBoxItem5.Name = "RadComboBoxItem5"
    Me.RadComboBoxItem5.Text = "Mayo"
    '
    'RadComboBoxItem6
    '
    Me.RadComboBoxItem6.Name = "RadComboBoxItem6"
    Me.RadComboBoxItem6.Text = "Junio"
    '
    'RadComboBoxItem7
    '
    Me.RadComboBoxItem7.Name = "RadComboBoxItem7"
    Me.RadComboBoxItem7.Text = "Julio"
    '
    'RadComboBoxItem8
    '
    Me.RadComboBoxItem8.Name = "RadComboBoxItem8"
    Me.RadComboBoxItem8.Text = "Agosto"
    '
    'RadComboBoxItem9
    '
    Me.RadComboBoxItem9.Name = "RadComboBoxItem9"
    Me.RadComboBoxItem9.Text = "Septiembre"
    '
    'RadComboBoxItem10
    '
    Me.RadComboBoxItem10.Name = "RadComboBoxItem10"
    Me.RadComboBoxItem10.Text = "Octubre"
    '
    'RadComboBoxItem11
    '
    Me.RadComboBoxItem11.Name = "RadComboBoxItem11"
    Me.RadComboBoxItem11.Text = "Noviembre"
    '
    'RadComboBoxItem12
    '
    Me.RadComboBoxItem12.Name = "RadComboBoxItem12"
    Me.RadComboBoxItem12.Text = "Diciembre"
    '
    'RadLabel1
    '
    Me.RadLabel1.Location = New System.Drawing.Point(17, 22)
    Me.RadLabel1.Name = "RadLabel1"
    Me.RadLabel1.Size = New System.Drawing.Size(29, 14)
    Me.RadLabel1.TabIndex = 0
    Me.RadLabel1.Text = "Mes:"
    '
    'txtAnno
    '
    Me.txtAnno.Location = New System.Drawing.Point(316, 19)
    Me.txtAnno.MaxLength = 4
    Me.txtAnno.Name = "txtAnno"
    Me.txtAnno.Size = New System.Drawing.Size(72, 20)
    Me.txtAnno.TabIndex = 3
    '
    'RadLabel2
    '
    Me.RadLabel2.Location = New System.Drawing.Point(283, 22)
    Me.RadLabel2.Name = "RadLabel2"
    Me.RadLabel2.Size = New System.Drawing.Size(27, 14)
    Me.RadLabel2.TabIndex = 2
    Me.RadLabel2.Text = "Año:"
    '
    'dgFacturas
    '
    Me.dgFacturas.AllowUserToAddRows = False
    Me.dgFacturas.AllowUserToDeleteRows = False
    Me.dgFacturas.AllowUserToResizeColumns = False
    Me.dgFacturas.AllowUserToResizeRows = False
    DataGridViewCellStyle11.BackColor = System.Drawing.Color.AliceBlue
    DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
    DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
    DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
    Me.dgFacturas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
    Me.dgFacturas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.dgFacturas.BackgroundColor = System.Drawing.Color.White
    DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.dgFacturas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
    Me.dgFacturas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.dgFacturas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Comisionado, Me.Serie, Me.Folio, Me.RFC, Me.Cliente, Me.idFactura, Me.SubTotal, Me.IVA, Me.Total, Me.Comisionista})
    DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.dgFacturas.DefaultCellStyle = DataGridViewCellStyle21
    Me.dgFacturas.Location = New System.Drawing.Point(12, 182)
    Me.dgFacturas.MultiSelect = False
    Me.dgFacturas.Name = "dgFacturas"
    DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.dgFacturas.RowHeadersDefaultCellStyle = DataGridViewCellStyle22
    Me.dgFacturas.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
    Me.dgFacturas.Size = New System.Drawing.Size(969, 267)
    Me.dgFacturas.TabIndex = 7
    Me.dgFacturas.Visible = False
    '
    'Comisionado
    '
    Me.Comisionado.Frozen = True
    Me.Comisionado.HeaderText = "Comisionado"
    Me.Comisionado.Name = "Comisionado"
    Me.Comisionado.Width = 80
    '
    'Serie
    '
    Me.Serie.Frozen = True
    Me.Serie.HeaderText = "Serie"
    Me.Serie.Name = "Serie"
    '
    'Folio
    '
    Me.Folio.Frozen = True
    Me.Folio.HeaderText = "Folio"
    Me.Folio.Name = "Folio"
    Me.Folio.ReadOnly = True
    Me.Folio.Width = 50
    '
    'RFC
    '
    Me.RFC.Frozen = True
    Me.RFC.HeaderText = "RFC"
    Me.RFC.Name = "RFC"
    Me.RFC.ReadOnly = True
    Me.RFC.Width = 120
    '
    'Cliente
    '
    Me.Cliente.Frozen = True
    Me.Cliente.HeaderText = "Cliente"
    Me.Cliente.Name = "Cliente"
    Me.Cliente.ReadOnly = True
    Me.Cliente.Width = 300
    '
    'idFactura
    '
    Me.idFactura.Frozen = True
    Me.idFactura.HeaderText = "idFactura"
    Me.idFactura.Name = "idFactura"
    Me.idFactura.ReadOnly = True
    Me.idFactura.Visible = False
    '
    'SubTotal
    '
    DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle23.Format = "c"
    Me.SubTotal.DefaultCellStyle = DataGridViewCellStyle23
    Me.SubTotal.Frozen = True
    Me.SubTotal.HeaderText = "SubTotal"
    Me.SubTotal.Name = "SubTotal"
    Me.SubTotal.ReadOnly = True
    '
    'IVA
    '
    DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle14.Format = "c"
    Me.IVA.DefaultCellStyle = DataGridViewCellStyle14
    Me.IVA.Frozen = True
    Me.IVA.HeaderText = "IVA"
    Me.IVA.Name = "IVA"
    Me.IVA.ReadOnly = True
    '
    'Total
    '
    DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle15.Format = "c"
    DataGridViewCellStyle15.NullValue = Nothing
    Me.Total.DefaultCellStyle = DataGridViewCellStyle15
    Me.Total.Frozen = True
    Me.Total.HeaderText = "Total"
    Me.Total.Name = "Total"
    Me.Total.ReadOnly = True
    '
    'Comisionista
    '
    Me.Comisionista.Frozen = True
    Me.Comisionista.HeaderText = "Comisionista"
    Me.Comisionista.Name = "Comisionista"
    '
    'RadPanel2
    '
    Me.RadPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.RadPanel2.Controls.Add(Me.txtTotalComisiones)
    Me.RadPanel2.Controls.Add(Me.Label2)
    Me.RadPanel2.Controls.Add(Me.txtPorcentajeComision)
    Me.RadPanel2.Controls.Add(Me.Label4)
    Me.RadPanel2.Controls.Add(Me.txtTotal)
    Me.RadPanel2.Controls.Add(Me.Label17)
    Me.RadPanel2.Location = New System.Drawing.Point(12, 455)
    Me.RadPanel2.Name = "RadPanel2"
    Me.RadPanel2.Size = New System.Drawing.Size(968, 29)
    Me.RadPanel2.TabIndex = 8
    '
    'txtTotalComisiones
    '
    Me.txtTotalComisiones.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txtTotalComisiones.BackColor = System.Drawing.Color.AliceBlue
    Me.txtTotalComisiones.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtTotalComisiones.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.txtTotalComisiones.Enabled = False
    Me.txtTotalComisiones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtTotalComisiones.Location = New System.Drawing.Point(866, 6)
    Me.txtTotalComisiones.MaxLength = 20
    Me.txtTotalComisiones.Name = "txtTotalComisiones"
    Me.txtTotalComisiones.ReadOnly = True
    Me.txtTotalComisiones.Size = New System.Drawing.Size(82, 13)
    Me.txtTotalComisiones.TabIndex = 5
    Me.txtTotalComisiones.TabStop = False
    Me.txtTotalComisiones.Tag = ""
    Me.txtTotalComisiones.Text = "0.00"
    Me.txtTotalComisiones.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Label2
    '
    Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(760, 6)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(105, 13)
    Me.Label2.TabIndex = 4
    Me.Label2.Text = "Total comisiones:"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'txtPorcentajeComision
    '
    Me.txtPorcentajeComision.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txtPorcentajeComision.BackColor = System.Drawing.Color.AliceBlue
    Me.txtPorcentajeComision.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtPorcentajeComision.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.txtPorcentajeComision.Enabled = False
    Me.txtPorcentajeComision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtPorcentajeComision.Location = New System.Drawing.Point(653, 6)
    Me.txtPorcentajeComision.MaxLength = 20
    Me.txtPorcentajeComision.Name = "txtPorcentajeComision"
    Me.txtPorcentajeComision.ReadOnly = True
    Me.txtPorcentajeComision.Size = New System.Drawing.Size(82, 13)
    Me.txtPorcentajeComision.TabIndex = 3
    Me.txtPorcentajeComision.TabStop = False
    Me.txtPorcentajeComision.Tag = ""
    Me.txtPorcentajeComision.Text = "0"
    Me.txtPorcentajeComision.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Label4
    '
    Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label4.AutoSize = True
    Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.Location = New System.Drawing.Point(570, 6)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(77, 13)
    Me.Label4.TabIndex = 2
    Me.Label4.Text = "% Comisión:"
    '
    'txtTotal
    '
    Me.txtTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txtTotal.BackColor = System.Drawing.Color.AliceBlue
    Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtTotal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.txtTotal.Enabled = False
    Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtTotal.Location = New System.Drawing.Point(451, 6)
    Me.txtTotal.MaxLength = 20
    Me.txtTotal.Name = "txtTotal"
    Me.txtTotal.ReadOnly = True
    Me.txtTotal.Size = New System.Drawing.Size(82, 13)
    Me.txtTotal.TabIndex = 1
    Me.txtTotal.TabStop = False
    Me.txtTotal.Tag = ""
    Me.txtTotal.Text = "0.00"
    Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Label17
    '
    Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label17.AutoSize = True
    Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label17.Location = New System.Drawing.Point(351, 6)
    Me.Label17.Name = "Label17"
    Me.Label17.Size = New System.Drawing.Size(89, 13)
    Me.Label17.TabIndex = 0
    Me.Label17.Text = "Total facturas:"
    Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'btnBuscarComisionista
    '
    Me.btnBuscarComisionista.BackColor = System.Drawing.Color.Transparent
    Me.btnBuscarComisionista.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnBuscarComisionista.Image = Global.jalviTo.My.Resources.Resources.Search
    Me.btnBuscarComisionista.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnBuscarComisionista.Location = New System.Drawing.Point(230, 124)
    Me.btnBuscarComisionista.Name = "btnBuscarComisionista"
    Me.btnBuscarComisionista.Size = New System.Drawing.Size(31, 32)
    Me.btnBuscarComisionista.TabIndex = 5
    Me.btnBuscarComisionista.TabStop = False
    Me.btnBuscarComisionista.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
    '
    'txtCodigoComisionista
    '
    Me.txtCodigoComisionista.AcceptsReturn = True
    Me.txtCodigoComisionista.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.txtCodigoComisionista.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtCodigoComisionista.Location = New System.Drawing.Point(102, 130)
    Me.txtCodigoComisionista.MaxLength = 13
    Me.txtCodigoComisionista.Name = "txtCodigoComisionista"
    Me.txtCodigoComisionista.Size = New System.Drawing.Size(122, 20)
    Me.txtCodigoComisionista.TabIndex = 3
    Me.txtCodigoComisionista.Tag = "CodigoCliente"
    Me.txtCodigoComisionista.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'dgComisionistas
    '
    Me.dgComisionistas.AllowUserToAddRows = False
    Me.dgComisionistas.AllowUserToDeleteRows = False
    Me.dgComisionistas.AllowUserToOrderColumns = True
    Me.dgComisionistas.AllowUserToResizeRows = False
    DataGridViewCellStyle16.BackColor = System.Drawing.Color.AliceBlue
    DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
    DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
    DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.White
    Me.dgComisionistas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
    Me.dgComisionistas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.dgComisionistas.BackgroundColor = System.Drawing.Color.White
    DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.dgComisionistas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
    Me.dgComisionistas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.dgComisionistas.DefaultCellStyle = DataGridViewCellStyle18
    Me.dgComisionistas.Location = New System.Drawing.Point(267, 124)
    Me.dgComisionistas.MultiSelect = False
    Me.dgComisionistas.Name = "dgComisionistas"
    Me.dgComisionistas.ReadOnly = True
    DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.dgComisionistas.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
    Me.dgComisionistas.RowHeadersVisible = False
    Me.dgComisionistas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.dgComisionistas.Size = New System.Drawing.Size(714, 325)
    Me.dgComisionistas.TabIndex = 4
    Me.dgComisionistas.Visible = False
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(14, 130)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(82, 13)
    Me.Label1.TabIndex = 2
    Me.Label1.Text = "Comisionista:"
    '
    'lblNombreComisionista
    '
    Me.lblNombreComisionista.AutoScroll = True
    Me.lblNombreComisionista.AutoSize = False
    Me.lblNombreComisionista.Location = New System.Drawing.Point(276, 130)
    Me.lblNombreComisionista.Name = "lblNombreComisionista"
    Me.lblNombreComisionista.RootElement.StretchHorizontally = True
    Me.lblNombreComisionista.RootElement.StretchVertically = True
    Me.lblNombreComisionista.Size = New System.Drawing.Size(631, 20)
    Me.lblNombreComisionista.TabIndex = 6
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.Location = New System.Drawing.Point(15, 160)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(82, 13)
    Me.Label6.TabIndex = 26
    Me.Label6.Text = "Comentarios:"
    '
    'txtComentarios
    '
    Me.txtComentarios.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.txtComentarios.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtComentarios.Location = New System.Drawing.Point(102, 156)
    Me.txtComentarios.MaxLength = 250
    Me.txtComentarios.Name = "txtComentarios"
    Me.txtComentarios.Size = New System.Drawing.Size(736, 20)
    Me.txtComentarios.TabIndex = 25
    Me.txtComentarios.Tag = ""
    '
    'frmAsociarMultiplesFacturaComisionista
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.AliceBlue
    Me.ClientSize = New System.Drawing.Size(996, 571)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.btnBuscarComisionista)
    Me.Controls.Add(Me.txtCodigoComisionista)
    Me.Controls.Add(Me.dgComisionistas)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.lblNombreComisionista)
    Me.Controls.Add(Me.RadPanel2)
    Me.Controls.Add(Me.dgFacturas)
    Me.Controls.Add(Me.RadPanel1)
    Me.Controls.Add(Me.Label9)
    Me.Controls.Add(Me.RadPanelBar1)
    Me.Controls.Add(Me.txtComentarios)
    Me.Name = "frmAsociarMultiplesFacturaComisionista"
    Me.Text = "frmAsociarMultiplesFacturaComisionista"
    CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.RadPanelBar1.ResumeLayout(False)
    Me.RadPanelBar1.PerformLayout()
    CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.btnPagos, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RadPanel1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.RadPanel1.ResumeLayout(False)
    Me.RadPanel1.PerformLayout()
    CType(Me.cbMes, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtAnno, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dgFacturas, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RadPanel2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.RadPanel2.ResumeLayout(False)
    Me.RadPanel2.PerformLayout()
    CType(Me.btnBuscarComisionista, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dgComisionistas, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblNombreComisionista, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtComentarios, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
  Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
  Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
  Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
  Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
  Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
  Friend WithEvents RadPanelBarGroupElement1 As Telerik.WinControls.UI.RadPanelBarGroupElement
  Public WithEvents Label9 As System.Windows.Forms.Label
  Friend WithEvents btnPagos As Telerik.WinControls.UI.RadButton
  Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
  Friend WithEvents RadPanel1 As Telerik.WinControls.UI.RadPanel
  Friend WithEvents cbMes As Telerik.WinControls.UI.RadComboBox
  Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
  Friend WithEvents txtAnno As Telerik.WinControls.UI.RadTextBox
  Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
  Friend WithEvents RadComboBoxItem1 As Telerik.WinControls.UI.RadComboBoxItem
  Friend WithEvents RadComboBoxItem2 As Telerik.WinControls.UI.RadComboBoxItem
  Friend WithEvents RadComboBoxItem3 As Telerik.WinControls.UI.RadComboBoxItem
  Friend WithEvents RadComboBoxItem4 As Telerik.WinControls.UI.RadComboBoxItem
  Friend WithEvents RadComboBoxItem5 As Telerik.WinControls.UI.RadComboBoxItem
  Friend WithEvents RadComboBoxItem6 As Telerik.WinControls.UI.RadComboBoxItem
  Friend WithEvents RadComboBoxItem7 As Telerik.WinControls.UI.RadComboBoxItem
  Friend WithEvents RadComboBoxItem8 As Telerik.WinControls.UI.RadComboBoxItem
  Friend WithEvents RadComboBoxItem9 As Telerik.WinControls.UI.RadComboBoxItem
  Friend WithEvents RadComboBoxItem10 As Telerik.WinControls.UI.RadComboBoxItem
  Friend WithEvents RadComboBoxItem11 As Telerik.WinControls.UI.RadComboBoxItem
  Friend WithEvents RadComboBoxItem12 As Telerik.WinControls.UI.RadComboBoxItem
  Friend WithEvents dgFacturas As System.Windows.Forms.DataGridView
  Friend WithEvents RadPanel2 As Telerik.WinControls.UI.RadPanel
  Friend WithEvents txtTotal As System.Windows.Forms.TextBox
  Public WithEvents Label17 As System.Windows.Forms.Label
  Friend WithEvents btnBuscarComisionista As Telerik.WinControls.UI.RadButton
  Friend WithEvents txtCodigoComisionista As System.Windows.Forms.TextBox
  Public WithEvents dgComisionistas As System.Windows.Forms.DataGridView
  Public WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents lblNombreComisionista As Telerik.WinControls.UI.RadLabel
  Public WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents txtPorcentajeComision As System.Windows.Forms.TextBox
  Friend WithEvents txtTotalComisiones As System.Windows.Forms.TextBox
  Public WithEvents Label2 As System.Windows.Forms.Label
  Public WithEvents Label6 As System.Windows.Forms.Label
  Public WithEvents txtComentarios As Telerik.WinControls.UI.RadTextBox
  Friend WithEvents Comisionado As System.Windows.Forms.DataGridViewCheckBoxColumn
  Friend WithEvents Serie As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Folio As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents RFC As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Cliente As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents idFactura As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents SubTotal As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents IVA As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Total As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Comisionista As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
