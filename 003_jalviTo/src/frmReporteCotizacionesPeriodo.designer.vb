<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReporteCotizacionesPeriodo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReporteCotizacionesPeriodo))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.btnExport = New Telerik.WinControls.UI.RadButton
        Me.btnImprimir = New Telerik.WinControls.UI.RadButton
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement
        Me.dgCotizaciones = New System.Windows.Forms.DataGridView
        Me.clEstatus = New System.Windows.Forms.DataGridViewButtonColumn
        Me.clVer = New System.Windows.Forms.DataGridViewButtonColumn
        Me.dtpFechaFinal = New Telerik.WinControls.UI.RadDateTimePicker
        Me.dtpFechaInicial = New Telerik.WinControls.UI.RadDateTimePicker
        Me.Label45 = New System.Windows.Forms.Label
        Me.cbComisionista = New System.Windows.Forms.ComboBox
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbEstatus = New System.Windows.Forms.ComboBox
        Me.lblEstatus = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cbFacturado = New System.Windows.Forms.ComboBox
        Me.cbCanal = New System.Windows.Forms.ComboBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.RadLabel21 = New Telerik.WinControls.UI.RadLabel
        Me.cbGiroComercial = New System.Windows.Forms.ComboBox
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgCotizaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaFinal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnExport)
        Me.RadPanelBar3.Controls.Add(Me.btnImprimir)
        Me.RadPanelBar3.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 457)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.Size = New System.Drawing.Size(913, 89)
        Me.RadPanelBar3.TabIndex = 10
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(814, 41)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(81, 35)
        Me.btnCerrar.TabIndex = 5
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.BackColor = System.Drawing.Color.Transparent
        Me.btnExport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExport.Image = My.Resources.Resources.Exportar
        Me.btnExport.Location = New System.Drawing.Point(727, 41)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(81, 35)
        Me.btnExport.TabIndex = 4
        Me.btnExport.Text = "E&xportar"
        Me.btnExport.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.BackColor = System.Drawing.Color.Transparent
        Me.btnImprimir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImprimir.Image = CType(resources.GetObject("btnImprimir.Image"), System.Drawing.Image)
        Me.btnImprimir.Location = New System.Drawing.Point(640, 41)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(81, 35)
        Me.btnImprimir.TabIndex = 6
        Me.btnImprimir.Text = "Im&primir"
        Me.btnImprimir.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.Image = My.Resources.Resources.Buscar2uscar
        Me.btnBuscar.Location = New System.Drawing.Point(553, 41)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(81, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Reporte de cotizaciones por fecha"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Selected = True
        Me.RadPanelBarGroupElement3.Text = "Reporte de cotizaciones por fecha"
        '
        'dgCotizaciones
        '
        Me.dgCotizaciones.AllowUserToAddRows = False
        Me.dgCotizaciones.AllowUserToDeleteRows = False
        Me.dgCotizaciones.AllowUserToOrderColumns = True
        Me.dgCotizaciones.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.dgCotizaciones.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgCotizaciones.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgCotizaciones.BackgroundColor = System.Drawing.Color.White
        Me.dgCotizaciones.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgCotizaciones.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgCotizaciones.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgCotizaciones.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clEstatus, Me.clVer})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgCotizaciones.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgCotizaciones.Location = New System.Drawing.Point(12, 121)
        Me.dgCotizaciones.Name = "dgCotizaciones"
        Me.dgCotizaciones.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgCotizaciones.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgCotizaciones.RowHeadersVisible = False
        Me.dgCotizaciones.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgCotizaciones.Size = New System.Drawing.Size(889, 330)
        Me.dgCotizaciones.TabIndex = 199
        '
        'clEstatus
        '
        Me.clEstatus.Frozen = True
        Me.clEstatus.HeaderText = "Estatus"
        Me.clEstatus.Name = "clEstatus"
        Me.clEstatus.ReadOnly = True
        Me.clEstatus.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clEstatus.Text = "Estatus"
        Me.clEstatus.ToolTipText = "Cambiar estatus del presupuesto"
        Me.clEstatus.UseColumnTextForButtonValue = True
        '
        'clVer
        '
        Me.clVer.Frozen = True
        Me.clVer.HeaderText = "Ver"
        Me.clVer.Name = "clVer"
        Me.clVer.ReadOnly = True
        Me.clVer.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clVer.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.clVer.Text = "Ver"
        Me.clVer.ToolTipText = "Ver PDF"
        Me.clVer.UseColumnTextForButtonValue = True
        '
        'dtpFechaFinal
        '
        Me.dtpFechaFinal.AutoSize = True
        Me.dtpFechaFinal.Checked = True
        Me.dtpFechaFinal.Culture = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFechaFinal.Location = New System.Drawing.Point(291, 33)
        Me.dtpFechaFinal.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.dtpFechaFinal.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaFinal.Name = "dtpFechaFinal"
        Me.dtpFechaFinal.NullDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaFinal.Size = New System.Drawing.Size(95, 22)
        Me.dtpFechaFinal.TabIndex = 198
        Me.dtpFechaFinal.Text = "Fecha final"
        Me.dtpFechaFinal.Value = New Date(2010, 6, 25, 19, 22, 10, 904)
        '
        'dtpFechaInicial
        '
        Me.dtpFechaInicial.AutoSize = True
        Me.dtpFechaInicial.Checked = True
        Me.dtpFechaInicial.Culture = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaInicial.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFechaInicial.Location = New System.Drawing.Point(103, 33)
        Me.dtpFechaInicial.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.dtpFechaInicial.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaInicial.Name = "dtpFechaInicial"
        Me.dtpFechaInicial.NullDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaInicial.Size = New System.Drawing.Size(95, 22)
        Me.dtpFechaInicial.TabIndex = 197
        Me.dtpFechaInicial.Text = "Fecha inicial"
        Me.dtpFechaInicial.Value = New Date(2010, 6, 25, 19, 22, 10, 904)
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label45.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label45.Location = New System.Drawing.Point(30, 66)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(64, 13)
        Me.Label45.TabIndex = 201
        Me.Label45.Text = "Vendedor:"
        '
        'cbComisionista
        '
        Me.cbComisionista.BackColor = System.Drawing.Color.AliceBlue
        Me.cbComisionista.DropDownHeight = 200
        Me.cbComisionista.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbComisionista.DropDownWidth = 450
        Me.cbComisionista.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbComisionista.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbComisionista.FormattingEnabled = True
        Me.cbComisionista.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbComisionista.IntegralHeight = False
        Me.cbComisionista.Location = New System.Drawing.Point(103, 62)
        Me.cbComisionista.Margin = New System.Windows.Forms.Padding(4)
        Me.cbComisionista.Name = "cbComisionista"
        Me.cbComisionista.Size = New System.Drawing.Size(377, 22)
        Me.cbComisionista.TabIndex = 200
        Me.cbComisionista.Tag = "Comisionista"
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotal.Enabled = False
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(745, 64)
        Me.txtTotal.MaxLength = 20
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(163, 22)
        Me.txtTotal.TabIndex = 203
        Me.txtTotal.TabStop = False
        Me.txtTotal.Tag = ""
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label17.Location = New System.Drawing.Point(688, 64)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(58, 19)
        Me.Label17.TabIndex = 202
        Me.Label17.Text = "Total:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(215, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 205
        Me.Label2.Text = "Fecha final:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(20, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 204
        Me.Label1.Text = "Fecha inicial:"
        '
        'cbEstatus
        '
        Me.cbEstatus.BackColor = System.Drawing.Color.AliceBlue
        Me.cbEstatus.DropDownHeight = 200
        Me.cbEstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEstatus.DropDownWidth = 450
        Me.cbEstatus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbEstatus.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEstatus.FormattingEnabled = True
        Me.cbEstatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEstatus.IntegralHeight = False
        Me.cbEstatus.Location = New System.Drawing.Point(476, 33)
        Me.cbEstatus.Name = "cbEstatus"
        Me.cbEstatus.Size = New System.Drawing.Size(199, 22)
        Me.cbEstatus.TabIndex = 215
        Me.cbEstatus.Tag = "CondicionesPago"
        '
        'lblEstatus
        '
        Me.lblEstatus.AutoSize = True
        Me.lblEstatus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblEstatus.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblEstatus.Location = New System.Drawing.Point(413, 36)
        Me.lblEstatus.Name = "lblEstatus"
        Me.lblEstatus.Size = New System.Drawing.Size(55, 13)
        Me.lblEstatus.TabIndex = 214
        Me.lblEstatus.Text = "Proceso:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Location = New System.Drawing.Point(487, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 13)
        Me.Label7.TabIndex = 216
        Me.Label7.Text = "Facturado:"
        '
        'cbFacturado
        '
        Me.cbFacturado.BackColor = System.Drawing.Color.AliceBlue
        Me.cbFacturado.DropDownHeight = 200
        Me.cbFacturado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFacturado.DropDownWidth = 200
        Me.cbFacturado.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbFacturado.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.cbFacturado.FormattingEnabled = True
        Me.cbFacturado.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFacturado.IntegralHeight = False
        Me.cbFacturado.Location = New System.Drawing.Point(560, 62)
        Me.cbFacturado.Name = "cbFacturado"
        Me.cbFacturado.Size = New System.Drawing.Size(72, 22)
        Me.cbFacturado.TabIndex = 217
        Me.cbFacturado.Tag = "TipoDocumento"
        '
        'cbCanal
        '
        Me.cbCanal.BackColor = System.Drawing.Color.AliceBlue
        Me.cbCanal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCanal.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbCanal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCanal.FormattingEnabled = True
        Me.cbCanal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbCanal.Location = New System.Drawing.Point(465, 92)
        Me.cbCanal.Name = "cbCanal"
        Me.cbCanal.Size = New System.Drawing.Size(229, 22)
        Me.cbCanal.TabIndex = 221
        Me.cbCanal.Tag = "Canal"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label55.Location = New System.Drawing.Point(352, 96)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(107, 13)
        Me.Label55.TabIndex = 220
        Me.Label55.Text = "Canal publicitario:"
        '
        'RadLabel21
        '
        Me.RadLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel21.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel21.Location = New System.Drawing.Point(7, 95)
        Me.RadLabel21.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel21.Name = "RadLabel21"
        Me.RadLabel21.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel21.Size = New System.Drawing.Size(91, 16)
        Me.RadLabel21.TabIndex = 218
        Me.RadLabel21.Text = "Giro comercial:"
        '
        'cbGiroComercial
        '
        Me.cbGiroComercial.BackColor = System.Drawing.Color.AliceBlue
        Me.cbGiroComercial.DropDownHeight = 200
        Me.cbGiroComercial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbGiroComercial.DropDownWidth = 450
        Me.cbGiroComercial.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbGiroComercial.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGiroComercial.FormattingEnabled = True
        Me.cbGiroComercial.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbGiroComercial.IntegralHeight = False
        Me.cbGiroComercial.Location = New System.Drawing.Point(103, 92)
        Me.cbGiroComercial.Margin = New System.Windows.Forms.Padding(4)
        Me.cbGiroComercial.Name = "cbGiroComercial"
        Me.cbGiroComercial.Size = New System.Drawing.Size(236, 22)
        Me.cbGiroComercial.TabIndex = 219
        Me.cbGiroComercial.Tag = "GiroComercial"
        '
        'frmReporteCotizacionesPeriodo
        '
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(913, 546)
        Me.Controls.Add(Me.cbCanal)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.RadLabel21)
        Me.Controls.Add(Me.cbGiroComercial)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cbFacturado)
        Me.Controls.Add(Me.cbEstatus)
        Me.Controls.Add(Me.lblEstatus)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.cbComisionista)
        Me.Controls.Add(Me.dgCotizaciones)
        Me.Controls.Add(Me.dtpFechaFinal)
        Me.Controls.Add(Me.dtpFechaInicial)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Name = "frmReporteCotizacionesPeriodo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmReporteCotizacionesPeriodo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgCotizaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaFinal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnExport As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Public WithEvents dgCotizaciones As System.Windows.Forms.DataGridView
    Friend WithEvents dtpFechaFinal As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents dtpFechaInicial As Telerik.WinControls.UI.RadDateTimePicker
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents cbComisionista As System.Windows.Forms.ComboBox
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents cbEstatus As System.Windows.Forms.ComboBox
    Public WithEvents lblEstatus As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents cbFacturado As System.Windows.Forms.ComboBox
    Public WithEvents cbCanal As System.Windows.Forms.ComboBox
    Public WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents RadLabel21 As Telerik.WinControls.UI.RadLabel
    Public WithEvents cbGiroComercial As System.Windows.Forms.ComboBox
    Friend WithEvents clEstatus As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clVer As System.Windows.Forms.DataGridViewButtonColumn
End Class
