<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditarRecibosNomina33
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditarRecibosNomina33))
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar
        Me.btnSubcontratacion = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.btnOtrosPagos = New Telerik.WinControls.UI.RadButton
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton
        Me.txtUUID = New Telerik.WinControls.UI.RadTextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement
        Me.PanelEncabezado = New Telerik.WinControls.UI.RadPanel
        Me.btnCFDiRelacionados = New Telerik.WinControls.UI.RadButton
        Me.cbOrigenRecurso = New System.Windows.Forms.ComboBox
        Me.lblOrigenRecurso = New Telerik.WinControls.UI.RadLabel
        Me.lblMontoRecurso = New System.Windows.Forms.Label
        Me.txtPrecioMontoRecursoPropio = New System.Windows.Forms.TextBox
        Me.txtRfcPatronOrigen = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtDiasPagados = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtSerie = New System.Windows.Forms.TextBox
        Me.lblNombreEmpleado = New Telerik.WinControls.UI.RadLabel
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtCodigoEmpleado = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtFolio = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtFecha = New System.Windows.Forms.MaskedTextBox
        Me.lblSeleccione = New System.Windows.Forms.Label
        Me.cbSerie = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtFechaPago = New System.Windows.Forms.MaskedTextBox
        Me.txtObservaciones = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtFechaFinalPago = New System.Windows.Forms.MaskedTextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtFechaInicialPago = New System.Windows.Forms.MaskedTextBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LimpiarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EliminarSeleccionadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.txtidEmpleado = New Telerik.WinControls.UI.RadTextBox
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox
        Me.txtidNominaMovimiento = New Telerik.WinControls.UI.RadTextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblIngresoAcumulablePension = New System.Windows.Forms.Label
        Me.lblTotalUnaExhibicion = New System.Windows.Forms.Label
        Me.dgDetalleHorasExtra = New System.Windows.Forms.DataGridView
        Me.clDiasHorasExtra = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clTipoHorasExtra = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clHorasExtra = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clImporteHorasExtra = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clEliminarHorasExtra = New System.Windows.Forms.DataGridViewButtonColumn
        Me.btnAgregarHorasExtra = New Telerik.WinControls.UI.RadButton
        Me.txtImporteHorasExtra = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtHorasExtra = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cbTipoHoras = New System.Windows.Forms.ComboBox
        Me.txtDiasHorasExtra = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.lblClavePercepcion = New System.Windows.Forms.Label
        Me.dgTipoIncapacidad = New System.Windows.Forms.DataGridView
        Me.dgDetalleIncapacidad = New System.Windows.Forms.DataGridView
        Me.clidTipoIncapacidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clTipoIncapacidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clConceptoIncapacidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clDiasIncapacidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clImporteIncapacidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clEliminarIncapacidad = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtDiasIncapacidad = New System.Windows.Forms.TextBox
        Me.btnAgregarIncapacidad = New Telerik.WinControls.UI.RadButton
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtImporteIncapacidad = New System.Windows.Forms.TextBox
        Me.lblTipoIncapacidad = New Telerik.WinControls.UI.RadLabel
        Me.txtTipoIncapacidad = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.dgTipoDeduccion = New System.Windows.Forms.DataGridView
        Me.dgDetalleDeduccion = New System.Windows.Forms.DataGridView
        Me.clidTipoDeduccion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clTipoDeduccion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clClaveDeduccion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clConceptoDeduccion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clImporteDeduccion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clObservacionesDeduccion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clEliminarDeduccion = New System.Windows.Forms.DataGridViewButtonColumn
        Me.txtImporteDeduccion = New System.Windows.Forms.TextBox
        Me.btnAgregarDeducciones = New Telerik.WinControls.UI.RadButton
        Me.lblTipoDeduccion = New Telerik.WinControls.UI.RadLabel
        Me.txtTipoDeduccion = New System.Windows.Forms.TextBox
        Me.dgTipoPercepcion = New System.Windows.Forms.DataGridView
        Me.txtTipoPercepcion = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtImporteGravadoPercepcion = New System.Windows.Forms.TextBox
        Me.lblTipoPercepcion = New Telerik.WinControls.UI.RadLabel
        Me.dgDetallePercepcion = New System.Windows.Forms.DataGridView
        Me.clidTipoPercepcion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clTipoPercepcion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clClavePercepcion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clConceptoPercepcion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clImportePercepcionGravado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clImportePercepcionExento = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clObservacionesPercepcion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clValorMercado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clPrecioAlOtorgarse = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clTotalPagado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clNumAnosServicio = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clUltimoSueldoMensOrd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clIngresoAcumulable = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clIngresoNoAcumulable = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clTotalUnaExhibicion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clTotalParcialidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clMontoDiario = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clIngresoAcumulablePension = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clIngresoNoAcumulablePension = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clEliminarPercepcion = New System.Windows.Forms.DataGridViewButtonColumn
        Me.btnAgregarPercepciones = New Telerik.WinControls.UI.RadButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtImporteExentoPercepcion = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtClaveDeduccion = New System.Windows.Forms.TextBox
        Me.txtClavePercepcion = New System.Windows.Forms.TextBox
        Me.lblPrecioAlOtorgarse = New System.Windows.Forms.Label
        Me.txtPrecioAlOtorgarse = New System.Windows.Forms.TextBox
        Me.lblValorMercado = New System.Windows.Forms.Label
        Me.txtValorMercado = New System.Windows.Forms.TextBox
        Me.lblIngresoNoAcumulable = New System.Windows.Forms.Label
        Me.txtIngresoNoAcumulable = New System.Windows.Forms.TextBox
        Me.lblIngresoAcumulable = New System.Windows.Forms.Label
        Me.txtIngresoAcumulable = New System.Windows.Forms.TextBox
        Me.lblUltimoSueldoMensOrd = New System.Windows.Forms.Label
        Me.txtUltimoSueldoMensOrd = New System.Windows.Forms.TextBox
        Me.lblNumAnosServicios = New System.Windows.Forms.Label
        Me.txtNumAnosServicios = New System.Windows.Forms.TextBox
        Me.lblTotalPagado = New System.Windows.Forms.Label
        Me.txtTotalPagado = New System.Windows.Forms.TextBox
        Me.lblIngresoNoAcumulablePension = New System.Windows.Forms.Label
        Me.txtIngresoNoAcumulablePension = New System.Windows.Forms.TextBox
        Me.txtIngresoAcumulablePension = New System.Windows.Forms.TextBox
        Me.lblMontoDiario = New System.Windows.Forms.Label
        Me.txtMontoDiario = New System.Windows.Forms.TextBox
        Me.lblTotalParcialidad = New System.Windows.Forms.Label
        Me.txtTotalParcialidad = New System.Windows.Forms.TextBox
        Me.txtTotalUnaExhibicion = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtTotalJubilacionPensionRetiro = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtTotalSeparacionIndemnizacion = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtTotalSueldos = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtTotalOtroPago = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtTotalHorasExtra = New System.Windows.Forms.TextBox
        Me.txtTotalIncapacidad = New System.Windows.Forms.TextBox
        Me.txtTotalISR = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.lblEstatus = New System.Windows.Forms.Label
        Me.lblCantidadLetras = New System.Windows.Forms.Label
        Me.txtNetoCobrar = New System.Windows.Forms.TextBox
        Me.txtTotalDeducciones = New System.Windows.Forms.TextBox
        Me.txtTotalPercepciones = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtidNomina = New Telerik.WinControls.UI.RadTextBox
        Me.txtidTipoNomina = New Telerik.WinControls.UI.RadTextBox
        Me.txtTipoRelacion = New Telerik.WinControls.UI.RadTextBox
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnSubcontratacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOtrosPagos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUUID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEncabezado.SuspendLayout()
        CType(Me.btnCFDiRelacionados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOrigenRecurso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNombreEmpleado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lblNombreEmpleado.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.txtidEmpleado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidNominaMovimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.dgDetalleHorasExtra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregarHorasExtra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgTipoIncapacidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDetalleIncapacidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregarIncapacidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTipoIncapacidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgTipoDeduccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDetalleDeduccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregarDeducciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTipoDeduccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgTipoPercepcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTipoPercepcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDetallePercepcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregarPercepciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.txtidNomina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidTipoNomina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoRelacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnSubcontratacion)
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnOtrosPagos)
        Me.RadPanelBar3.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar3.Controls.Add(Me.txtUUID)
        Me.RadPanelBar3.Controls.Add(Me.Label39)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 640)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Size = New System.Drawing.Size(1145, 80)
        Me.RadPanelBar3.TabIndex = 3
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'btnSubcontratacion
        '
        Me.btnSubcontratacion.BackColor = System.Drawing.Color.Transparent
        Me.btnSubcontratacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSubcontratacion.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSubcontratacion.Image = My.Resources.Resources.menuUsuario
        Me.btnSubcontratacion.Location = New System.Drawing.Point(130, 34)
        Me.btnSubcontratacion.Name = "btnSubcontratacion"
        Me.btnSubcontratacion.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSubcontratacion.Size = New System.Drawing.Size(129, 35)
        Me.btnSubcontratacion.TabIndex = 9
        Me.btnSubcontratacion.Text = "&Subcontratación"
        Me.btnSubcontratacion.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnSubcontratacion, "Presione para poder generar su archivo XML.")
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(1043, 34)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(83, 35)
        Me.btnCerrar.TabIndex = 7
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnCerrar, "Cerrar ventana de recibo de nomina")
        '
        'btnOtrosPagos
        '
        Me.btnOtrosPagos.BackColor = System.Drawing.Color.Transparent
        Me.btnOtrosPagos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOtrosPagos.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnOtrosPagos.Image = My.Resources.Resources.money_wallet_icon
        Me.btnOtrosPagos.Location = New System.Drawing.Point(20, 34)
        Me.btnOtrosPagos.Name = "btnOtrosPagos"
        Me.btnOtrosPagos.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnOtrosPagos.Size = New System.Drawing.Size(104, 35)
        Me.btnOtrosPagos.TabIndex = 8
        Me.btnOtrosPagos.Text = "&Otros Pagos"
        Me.btnOtrosPagos.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnOtrosPagos, "Presione para poder generar su archivo XML.")
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(954, 34)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Size = New System.Drawing.Size(83, 35)
        Me.btnGuardar.TabIndex = 2
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnGuardar, "Presione para poder generar su archivo XML.")
        '
        'txtUUID
        '
        Me.txtUUID.ForeColor = System.Drawing.Color.Red
        Me.txtUUID.Location = New System.Drawing.Point(233, 4)
        Me.txtUUID.Name = "txtUUID"
        Me.txtUUID.ReadOnly = True
        Me.txtUUID.RootElement.ForeColor = System.Drawing.Color.Red
        Me.txtUUID.Size = New System.Drawing.Size(268, 20)
        Me.txtUUID.TabIndex = 90
        Me.txtUUID.TabStop = False
        Me.txtUUID.Tag = "UUID"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(163, 8)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 12)
        Me.Label39.TabIndex = 91
        Me.Label39.Text = "Folio fiscal:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Recibos de nómina"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Text = "Recibos de nómina"
        '
        'PanelEncabezado
        '
        Me.PanelEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelEncabezado.Controls.Add(Me.btnCFDiRelacionados)
        Me.PanelEncabezado.Controls.Add(Me.cbOrigenRecurso)
        Me.PanelEncabezado.Controls.Add(Me.lblOrigenRecurso)
        Me.PanelEncabezado.Controls.Add(Me.lblMontoRecurso)
        Me.PanelEncabezado.Controls.Add(Me.txtPrecioMontoRecursoPropio)
        Me.PanelEncabezado.Controls.Add(Me.txtRfcPatronOrigen)
        Me.PanelEncabezado.Controls.Add(Me.Label33)
        Me.PanelEncabezado.Controls.Add(Me.txtDiasPagados)
        Me.PanelEncabezado.Controls.Add(Me.Label29)
        Me.PanelEncabezado.Controls.Add(Me.Label18)
        Me.PanelEncabezado.Controls.Add(Me.txtSerie)
        Me.PanelEncabezado.Controls.Add(Me.lblNombreEmpleado)
        Me.PanelEncabezado.Controls.Add(Me.txtCodigoEmpleado)
        Me.PanelEncabezado.Controls.Add(Me.Label2)
        Me.PanelEncabezado.Controls.Add(Me.Label20)
        Me.PanelEncabezado.Controls.Add(Me.txtFolio)
        Me.PanelEncabezado.Controls.Add(Me.Label5)
        Me.PanelEncabezado.Controls.Add(Me.txtFecha)
        Me.PanelEncabezado.Controls.Add(Me.lblSeleccione)
        Me.PanelEncabezado.Controls.Add(Me.cbSerie)
        Me.PanelEncabezado.Controls.Add(Me.Label27)
        Me.PanelEncabezado.Controls.Add(Me.txtFechaPago)
        Me.PanelEncabezado.Controls.Add(Me.txtObservaciones)
        Me.PanelEncabezado.Controls.Add(Me.Label31)
        Me.PanelEncabezado.Controls.Add(Me.txtFechaFinalPago)
        Me.PanelEncabezado.Controls.Add(Me.Label30)
        Me.PanelEncabezado.Controls.Add(Me.txtFechaInicialPago)
        Me.PanelEncabezado.ForeColor = System.Drawing.Color.MidnightBlue
        Me.PanelEncabezado.Location = New System.Drawing.Point(14, 35)
        Me.PanelEncabezado.Name = "PanelEncabezado"
        Me.PanelEncabezado.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.PanelEncabezado.Size = New System.Drawing.Size(1114, 125)
        Me.PanelEncabezado.TabIndex = 0
        '
        'btnCFDiRelacionados
        '
        Me.btnCFDiRelacionados.BackColor = System.Drawing.Color.Transparent
        Me.btnCFDiRelacionados.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCFDiRelacionados.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCFDiRelacionados.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCFDiRelacionados.Image = My.Resources.Resources._New
        Me.btnCFDiRelacionados.Location = New System.Drawing.Point(612, 45)
        Me.btnCFDiRelacionados.Name = "btnCFDiRelacionados"
        Me.btnCFDiRelacionados.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCFDiRelacionados.Size = New System.Drawing.Size(83, 35)
        Me.btnCFDiRelacionados.TabIndex = 66
        Me.btnCFDiRelacionados.Text = "CFdi Rel."
        Me.btnCFDiRelacionados.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnCFDiRelacionados, "Capturar documentos relacionados")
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
        Me.cbOrigenRecurso.Location = New System.Drawing.Point(936, 61)
        Me.cbOrigenRecurso.Name = "cbOrigenRecurso"
        Me.cbOrigenRecurso.Size = New System.Drawing.Size(141, 22)
        Me.cbOrigenRecurso.TabIndex = 65
        Me.cbOrigenRecurso.Tag = "idOrigenRecurso"
        Me.cbOrigenRecurso.Visible = False
        '
        'lblOrigenRecurso
        '
        Me.lblOrigenRecurso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrigenRecurso.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblOrigenRecurso.Location = New System.Drawing.Point(843, 66)
        Me.lblOrigenRecurso.Name = "lblOrigenRecurso"
        Me.lblOrigenRecurso.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblOrigenRecurso.Size = New System.Drawing.Size(85, 14)
        Me.lblOrigenRecurso.TabIndex = 64
        Me.lblOrigenRecurso.Text = "Origen recurso:"
        Me.lblOrigenRecurso.Visible = False
        '
        'lblMontoRecurso
        '
        Me.lblMontoRecurso.AutoSize = True
        Me.lblMontoRecurso.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoRecurso.Location = New System.Drawing.Point(843, 92)
        Me.lblMontoRecurso.Name = "lblMontoRecurso"
        Me.lblMontoRecurso.Size = New System.Drawing.Size(131, 13)
        Me.lblMontoRecurso.TabIndex = 62
        Me.lblMontoRecurso.Text = "Monto recurso propio:"
        Me.lblMontoRecurso.Visible = False
        '
        'txtPrecioMontoRecursoPropio
        '
        Me.txtPrecioMontoRecursoPropio.Location = New System.Drawing.Point(978, 89)
        Me.txtPrecioMontoRecursoPropio.MaxLength = 20
        Me.txtPrecioMontoRecursoPropio.Name = "txtPrecioMontoRecursoPropio"
        Me.txtPrecioMontoRecursoPropio.Size = New System.Drawing.Size(99, 20)
        Me.txtPrecioMontoRecursoPropio.TabIndex = 63
        Me.txtPrecioMontoRecursoPropio.Tag = "MontoRecursoPropio"
        Me.txtPrecioMontoRecursoPropio.Text = "0"
        Me.txtPrecioMontoRecursoPropio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecioMontoRecursoPropio.Visible = False
        '
        'txtRfcPatronOrigen
        '
        Me.txtRfcPatronOrigen.AcceptsReturn = True
        Me.txtRfcPatronOrigen.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRfcPatronOrigen.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRfcPatronOrigen.Location = New System.Drawing.Point(666, 99)
        Me.txtRfcPatronOrigen.MaxLength = 13
        Me.txtRfcPatronOrigen.Name = "txtRfcPatronOrigen"
        Me.txtRfcPatronOrigen.Size = New System.Drawing.Size(122, 20)
        Me.txtRfcPatronOrigen.TabIndex = 50
        Me.txtRfcPatronOrigen.Tag = "RfcPatronOrigen"
        Me.txtRfcPatronOrigen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(554, 102)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(109, 13)
        Me.Label33.TabIndex = 41
        Me.Label33.Text = "Rfc Patron Origen:"
        '
        'txtDiasPagados
        '
        Me.txtDiasPagados.BackColor = System.Drawing.Color.AliceBlue
        Me.txtDiasPagados.Location = New System.Drawing.Point(849, 34)
        Me.txtDiasPagados.Name = "txtDiasPagados"
        Me.txtDiasPagados.Size = New System.Drawing.Size(37, 20)
        Me.txtDiasPagados.TabIndex = 40
        Me.txtDiasPagados.Tag = "DiasPagados"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(11, 53)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(93, 13)
        Me.Label29.TabIndex = 35
        Me.Label29.Text = "Observaciones:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(308, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 13)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Serie:"
        '
        'txtSerie
        '
        Me.txtSerie.BackColor = System.Drawing.Color.AliceBlue
        Me.txtSerie.Location = New System.Drawing.Point(352, 7)
        Me.txtSerie.MaxLength = 20
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.ReadOnly = True
        Me.txtSerie.Size = New System.Drawing.Size(52, 20)
        Me.txtSerie.TabIndex = 13
        Me.txtSerie.TabStop = False
        Me.txtSerie.Tag = "Folio"
        Me.txtSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNombreEmpleado
        '
        Me.lblNombreEmpleado.AutoScroll = True
        Me.lblNombreEmpleado.AutoSize = False
        Me.lblNombreEmpleado.Controls.Add(Me.Label32)
        Me.lblNombreEmpleado.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblNombreEmpleado.Location = New System.Drawing.Point(250, 33)
        Me.lblNombreEmpleado.Name = "lblNombreEmpleado"
        Me.lblNombreEmpleado.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblNombreEmpleado.RootElement.StretchHorizontally = True
        Me.lblNombreEmpleado.RootElement.StretchVertically = True
        Me.lblNombreEmpleado.Size = New System.Drawing.Size(595, 20)
        Me.lblNombreEmpleado.TabIndex = 20
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(507, 4)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(85, 13)
        Me.Label32.TabIndex = 40
        Me.Label32.Text = "Días Pagados:"
        '
        'txtCodigoEmpleado
        '
        Me.txtCodigoEmpleado.AcceptsReturn = True
        Me.txtCodigoEmpleado.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodigoEmpleado.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoEmpleado.Location = New System.Drawing.Point(118, 33)
        Me.txtCodigoEmpleado.MaxLength = 13
        Me.txtCodigoEmpleado.Name = "txtCodigoEmpleado"
        Me.txtCodigoEmpleado.ReadOnly = True
        Me.txtCodigoEmpleado.Size = New System.Drawing.Size(122, 20)
        Me.txtCodigoEmpleado.TabIndex = 17
        Me.txtCodigoEmpleado.Tag = "CodigoEmpleado"
        Me.txtCodigoEmpleado.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Código Empleado:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(415, 10)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(36, 13)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "Folio:"
        '
        'txtFolio
        '
        Me.txtFolio.BackColor = System.Drawing.Color.AliceBlue
        Me.txtFolio.Location = New System.Drawing.Point(457, 7)
        Me.txtFolio.MaxLength = 20
        Me.txtFolio.Name = "txtFolio"
        Me.txtFolio.ReadOnly = True
        Me.txtFolio.Size = New System.Drawing.Size(61, 20)
        Me.txtFolio.TabIndex = 15
        Me.txtFolio.TabStop = False
        Me.txtFolio.Tag = "Folio"
        Me.txtFolio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(33, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Fecha:"
        '
        'txtFecha
        '
        Me.txtFecha.BackColor = System.Drawing.Color.AliceBlue
        Me.txtFecha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFecha.Location = New System.Drawing.Point(82, 7)
        Me.txtFecha.Mask = "00/00/0000"
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.ReadOnly = True
        Me.txtFecha.Size = New System.Drawing.Size(81, 20)
        Me.txtFecha.TabIndex = 9
        Me.txtFecha.TabStop = False
        Me.txtFecha.Tag = "Fecha"
        Me.txtFecha.ValidatingType = GetType(Date)
        '
        'lblSeleccione
        '
        Me.lblSeleccione.AutoSize = True
        Me.lblSeleccione.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeleccione.Location = New System.Drawing.Point(173, 10)
        Me.lblSeleccione.Name = "lblSeleccione"
        Me.lblSeleccione.Size = New System.Drawing.Size(70, 13)
        Me.lblSeleccione.TabIndex = 10
        Me.lblSeleccione.Text = "Seleccione:"
        Me.lblSeleccione.Visible = False
        '
        'cbSerie
        '
        Me.cbSerie.BackColor = System.Drawing.Color.AliceBlue
        Me.cbSerie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSerie.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbSerie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSerie.FormattingEnabled = True
        Me.cbSerie.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbSerie.Location = New System.Drawing.Point(245, 5)
        Me.cbSerie.Name = "cbSerie"
        Me.cbSerie.Size = New System.Drawing.Size(54, 22)
        Me.cbSerie.TabIndex = 11
        Me.cbSerie.Tag = "TipoDocumento"
        Me.cbSerie.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(528, 10)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(91, 13)
        Me.Label27.TabIndex = 21
        Me.Label27.Text = "Fecha de pago:"
        '
        'txtFechaPago
        '
        Me.txtFechaPago.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.txtFechaPago.BackColor = System.Drawing.Color.AliceBlue
        Me.txtFechaPago.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaPago.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaPago.Location = New System.Drawing.Point(623, 7)
        Me.txtFechaPago.Mask = "00/00/0000"
        Me.txtFechaPago.Name = "txtFechaPago"
        Me.txtFechaPago.Size = New System.Drawing.Size(81, 20)
        Me.txtFechaPago.TabIndex = 22
        Me.txtFechaPago.TabStop = False
        Me.txtFechaPago.Tag = "Fecha"
        Me.txtFechaPago.ValidatingType = GetType(Date)
        '
        'txtObservaciones
        '
        Me.txtObservaciones.AcceptsReturn = True
        Me.txtObservaciones.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservaciones.Location = New System.Drawing.Point(11, 67)
        Me.txtObservaciones.MaxLength = 500
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(536, 51)
        Me.txtObservaciones.TabIndex = 34
        Me.txtObservaciones.Tag = "Observaciones"
        Me.ToolTip1.SetToolTip(Me.txtObservaciones, "Observaciones generarles a su comprobante.")
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(915, 10)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(108, 13)
        Me.Label31.TabIndex = 39
        Me.Label31.Text = "Fecha de fin pago:"
        '
        'txtFechaFinalPago
        '
        Me.txtFechaFinalPago.BackColor = System.Drawing.Color.AliceBlue
        Me.txtFechaFinalPago.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaFinalPago.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaFinalPago.Location = New System.Drawing.Point(1027, 7)
        Me.txtFechaFinalPago.Mask = "00/00/0000"
        Me.txtFechaFinalPago.Name = "txtFechaFinalPago"
        Me.txtFechaFinalPago.Size = New System.Drawing.Size(81, 20)
        Me.txtFechaFinalPago.TabIndex = 38
        Me.txtFechaFinalPago.TabStop = False
        Me.txtFechaFinalPago.Tag = "Fecha"
        Me.txtFechaFinalPago.ValidatingType = GetType(Date)
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(707, 10)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(125, 13)
        Me.Label30.TabIndex = 36
        Me.Label30.Text = "Fecha de Inicio pago:"
        '
        'txtFechaInicialPago
        '
        Me.txtFechaInicialPago.BackColor = System.Drawing.Color.AliceBlue
        Me.txtFechaInicialPago.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaInicialPago.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaInicialPago.Location = New System.Drawing.Point(833, 7)
        Me.txtFechaInicialPago.Mask = "00/00/0000"
        Me.txtFechaInicialPago.Name = "txtFechaInicialPago"
        Me.txtFechaInicialPago.Size = New System.Drawing.Size(81, 20)
        Me.txtFechaInicialPago.TabIndex = 37
        Me.txtFechaInicialPago.TabStop = False
        Me.txtFechaInicialPago.Tag = "Fecha"
        Me.txtFechaInicialPago.ValidatingType = GetType(Date)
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
        'txtidEmpleado
        '
        Me.txtidEmpleado.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidEmpleado.Location = New System.Drawing.Point(199, 12)
        Me.txtidEmpleado.Name = "txtidEmpleado"
        Me.txtidEmpleado.ReadOnly = True
        Me.txtidEmpleado.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidEmpleado.Size = New System.Drawing.Size(37, 20)
        Me.txtidEmpleado.TabIndex = 14
        Me.txtidEmpleado.TabStop = False
        Me.txtidEmpleado.Tag = "idCliente"
        Me.txtidEmpleado.Visible = False
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidEmpresa.Location = New System.Drawing.Point(147, 12)
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.ReadOnly = True
        Me.txtidEmpresa.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidEmpresa.Size = New System.Drawing.Size(42, 20)
        Me.txtidEmpresa.TabIndex = 6
        Me.txtidEmpresa.TabStop = False
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        '
        'txtidNominaMovimiento
        '
        Me.txtidNominaMovimiento.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidNominaMovimiento.Location = New System.Drawing.Point(6, 11)
        Me.txtidNominaMovimiento.Name = "txtidNominaMovimiento"
        Me.txtidNominaMovimiento.ReadOnly = True
        Me.txtidNominaMovimiento.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidNominaMovimiento.Size = New System.Drawing.Size(55, 20)
        Me.txtidNominaMovimiento.TabIndex = 4
        Me.txtidNominaMovimiento.TabStop = False
        Me.txtidNominaMovimiento.Tag = "idFactura"
        Me.txtidNominaMovimiento.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblIngresoAcumulablePension)
        Me.Panel1.Controls.Add(Me.lblTotalUnaExhibicion)
        Me.Panel1.Controls.Add(Me.dgDetalleHorasExtra)
        Me.Panel1.Controls.Add(Me.btnAgregarHorasExtra)
        Me.Panel1.Controls.Add(Me.txtImporteHorasExtra)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.txtHorasExtra)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.cbTipoHoras)
        Me.Panel1.Controls.Add(Me.txtDiasHorasExtra)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.lblClavePercepcion)
        Me.Panel1.Controls.Add(Me.dgTipoIncapacidad)
        Me.Panel1.Controls.Add(Me.dgDetalleIncapacidad)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.txtDiasIncapacidad)
        Me.Panel1.Controls.Add(Me.btnAgregarIncapacidad)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.txtImporteIncapacidad)
        Me.Panel1.Controls.Add(Me.lblTipoIncapacidad)
        Me.Panel1.Controls.Add(Me.txtTipoIncapacidad)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.dgTipoDeduccion)
        Me.Panel1.Controls.Add(Me.dgDetalleDeduccion)
        Me.Panel1.Controls.Add(Me.txtImporteDeduccion)
        Me.Panel1.Controls.Add(Me.btnAgregarDeducciones)
        Me.Panel1.Controls.Add(Me.lblTipoDeduccion)
        Me.Panel1.Controls.Add(Me.txtTipoDeduccion)
        Me.Panel1.Controls.Add(Me.dgTipoPercepcion)
        Me.Panel1.Controls.Add(Me.txtTipoPercepcion)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtImporteGravadoPercepcion)
        Me.Panel1.Controls.Add(Me.lblTipoPercepcion)
        Me.Panel1.Controls.Add(Me.dgDetallePercepcion)
        Me.Panel1.Controls.Add(Me.btnAgregarPercepciones)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtImporteExentoPercepcion)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtClaveDeduccion)
        Me.Panel1.Controls.Add(Me.txtClavePercepcion)
        Me.Panel1.Controls.Add(Me.lblPrecioAlOtorgarse)
        Me.Panel1.Controls.Add(Me.txtPrecioAlOtorgarse)
        Me.Panel1.Controls.Add(Me.lblValorMercado)
        Me.Panel1.Controls.Add(Me.txtValorMercado)
        Me.Panel1.Controls.Add(Me.lblIngresoNoAcumulable)
        Me.Panel1.Controls.Add(Me.txtIngresoNoAcumulable)
        Me.Panel1.Controls.Add(Me.lblIngresoAcumulable)
        Me.Panel1.Controls.Add(Me.txtIngresoAcumulable)
        Me.Panel1.Controls.Add(Me.lblUltimoSueldoMensOrd)
        Me.Panel1.Controls.Add(Me.txtUltimoSueldoMensOrd)
        Me.Panel1.Controls.Add(Me.lblNumAnosServicios)
        Me.Panel1.Controls.Add(Me.txtNumAnosServicios)
        Me.Panel1.Controls.Add(Me.lblTotalPagado)
        Me.Panel1.Controls.Add(Me.txtTotalPagado)
        Me.Panel1.Controls.Add(Me.lblIngresoNoAcumulablePension)
        Me.Panel1.Controls.Add(Me.txtIngresoNoAcumulablePension)
        Me.Panel1.Controls.Add(Me.txtIngresoAcumulablePension)
        Me.Panel1.Controls.Add(Me.lblMontoDiario)
        Me.Panel1.Controls.Add(Me.txtMontoDiario)
        Me.Panel1.Controls.Add(Me.lblTotalParcialidad)
        Me.Panel1.Controls.Add(Me.txtTotalParcialidad)
        Me.Panel1.Controls.Add(Me.txtTotalUnaExhibicion)
        Me.Panel1.Location = New System.Drawing.Point(14, 163)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1114, 389)
        Me.Panel1.TabIndex = 1
        '
        'lblIngresoAcumulablePension
        '
        Me.lblIngresoAcumulablePension.AutoSize = True
        Me.lblIngresoAcumulablePension.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIngresoAcumulablePension.Location = New System.Drawing.Point(22, 100)
        Me.lblIngresoAcumulablePension.Name = "lblIngresoAcumulablePension"
        Me.lblIngresoAcumulablePension.Size = New System.Drawing.Size(88, 13)
        Me.lblIngresoAcumulablePension.TabIndex = 74
        Me.lblIngresoAcumulablePension.Text = "Ingreso acum:"
        Me.lblIngresoAcumulablePension.Visible = False
        '
        'lblTotalUnaExhibicion
        '
        Me.lblTotalUnaExhibicion.AutoSize = True
        Me.lblTotalUnaExhibicion.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalUnaExhibicion.Location = New System.Drawing.Point(14, 78)
        Me.lblTotalUnaExhibicion.Name = "lblTotalUnaExhibicion"
        Me.lblTotalUnaExhibicion.Size = New System.Drawing.Size(97, 13)
        Me.lblTotalUnaExhibicion.TabIndex = 68
        Me.lblTotalUnaExhibicion.Text = "Total una exhib:"
        Me.lblTotalUnaExhibicion.Visible = False
        '
        'dgDetalleHorasExtra
        '
        Me.dgDetalleHorasExtra.AllowUserToAddRows = False
        Me.dgDetalleHorasExtra.AllowUserToDeleteRows = False
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.White
        Me.dgDetalleHorasExtra.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle23
        Me.dgDetalleHorasExtra.BackgroundColor = System.Drawing.Color.White
        Me.dgDetalleHorasExtra.CausesValidation = False
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalleHorasExtra.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.dgDetalleHorasExtra.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDetalleHorasExtra.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clDiasHorasExtra, Me.clTipoHorasExtra, Me.clHorasExtra, Me.clImporteHorasExtra, Me.clEliminarHorasExtra})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDetalleHorasExtra.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgDetalleHorasExtra.Location = New System.Drawing.Point(20, 317)
        Me.dgDetalleHorasExtra.Name = "dgDetalleHorasExtra"
        Me.dgDetalleHorasExtra.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalleHorasExtra.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgDetalleHorasExtra.RowHeadersVisible = False
        Me.dgDetalleHorasExtra.RowTemplate.Height = 24
        Me.dgDetalleHorasExtra.Size = New System.Drawing.Size(468, 56)
        Me.dgDetalleHorasExtra.TabIndex = 53
        Me.dgDetalleHorasExtra.TabStop = False
        '
        'clDiasHorasExtra
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.clDiasHorasExtra.DefaultCellStyle = DataGridViewCellStyle8
        Me.clDiasHorasExtra.HeaderText = "Días"
        Me.clDiasHorasExtra.Name = "clDiasHorasExtra"
        Me.clDiasHorasExtra.ReadOnly = True
        Me.clDiasHorasExtra.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clDiasHorasExtra.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clDiasHorasExtra.Width = 50
        '
        'clTipoHorasExtra
        '
        Me.clTipoHorasExtra.HeaderText = "Tipo"
        Me.clTipoHorasExtra.Name = "clTipoHorasExtra"
        Me.clTipoHorasExtra.ReadOnly = True
        Me.clTipoHorasExtra.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clTipoHorasExtra.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clTipoHorasExtra.Width = 220
        '
        'clHorasExtra
        '
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.clHorasExtra.DefaultCellStyle = DataGridViewCellStyle9
        Me.clHorasExtra.HeaderText = "Horas"
        Me.clHorasExtra.Name = "clHorasExtra"
        Me.clHorasExtra.ReadOnly = True
        Me.clHorasExtra.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clHorasExtra.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clHorasExtra.Width = 40
        '
        'clImporteHorasExtra
        '
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Format = "c2"
        DataGridViewCellStyle36.NullValue = Nothing
        Me.clImporteHorasExtra.DefaultCellStyle = DataGridViewCellStyle36
        Me.clImporteHorasExtra.HeaderText = "Importe "
        Me.clImporteHorasExtra.Name = "clImporteHorasExtra"
        Me.clImporteHorasExtra.ReadOnly = True
        Me.clImporteHorasExtra.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clImporteHorasExtra.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clImporteHorasExtra.Width = 70
        '
        'clEliminarHorasExtra
        '
        Me.clEliminarHorasExtra.HeaderText = "Eliminar"
        Me.clEliminarHorasExtra.Name = "clEliminarHorasExtra"
        Me.clEliminarHorasExtra.ReadOnly = True
        Me.clEliminarHorasExtra.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clEliminarHorasExtra.Text = "Eliminar"
        Me.clEliminarHorasExtra.UseColumnTextForButtonValue = True
        Me.clEliminarHorasExtra.Width = 60
        '
        'btnAgregarHorasExtra
        '
        Me.btnAgregarHorasExtra.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregarHorasExtra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregarHorasExtra.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarHorasExtra.Image = My.Resources.Resources.Add
        Me.btnAgregarHorasExtra.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAgregarHorasExtra.Location = New System.Drawing.Point(369, 282)
        Me.btnAgregarHorasExtra.Name = "btnAgregarHorasExtra"
        Me.btnAgregarHorasExtra.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarHorasExtra.Size = New System.Drawing.Size(33, 30)
        Me.btnAgregarHorasExtra.TabIndex = 52
        Me.btnAgregarHorasExtra.TabStop = False
        Me.btnAgregarHorasExtra.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtImporteHorasExtra
        '
        Me.txtImporteHorasExtra.Location = New System.Drawing.Point(223, 293)
        Me.txtImporteHorasExtra.MaxLength = 20
        Me.txtImporteHorasExtra.Name = "txtImporteHorasExtra"
        Me.txtImporteHorasExtra.Size = New System.Drawing.Size(93, 20)
        Me.txtImporteHorasExtra.TabIndex = 51
        Me.txtImporteHorasExtra.Tag = "Precio"
        Me.txtImporteHorasExtra.Text = "0"
        Me.txtImporteHorasExtra.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(161, 296)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 13)
        Me.Label17.TabIndex = 50
        Me.Label17.Text = "Importe:"
        '
        'txtHorasExtra
        '
        Me.txtHorasExtra.Location = New System.Drawing.Point(90, 293)
        Me.txtHorasExtra.MaxLength = 20
        Me.txtHorasExtra.Name = "txtHorasExtra"
        Me.txtHorasExtra.Size = New System.Drawing.Size(52, 20)
        Me.txtHorasExtra.TabIndex = 49
        Me.txtHorasExtra.Tag = "Precio"
        Me.txtHorasExtra.Text = "0"
        Me.txtHorasExtra.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(10, 296)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(76, 13)
        Me.Label16.TabIndex = 48
        Me.Label16.Text = "Horas Extra:"
        '
        'cbTipoHoras
        '
        Me.cbTipoHoras.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTipoHoras.DropDownHeight = 200
        Me.cbTipoHoras.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoHoras.DropDownWidth = 450
        Me.cbTipoHoras.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTipoHoras.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoHoras.FormattingEnabled = True
        Me.cbTipoHoras.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoHoras.IntegralHeight = False
        Me.cbTipoHoras.Location = New System.Drawing.Point(223, 265)
        Me.cbTipoHoras.Name = "cbTipoHoras"
        Me.cbTipoHoras.Size = New System.Drawing.Size(127, 22)
        Me.cbTipoHoras.TabIndex = 47
        Me.cbTipoHoras.Tag = "TipoDocumento"
        '
        'txtDiasHorasExtra
        '
        Me.txtDiasHorasExtra.Location = New System.Drawing.Point(90, 267)
        Me.txtDiasHorasExtra.MaxLength = 20
        Me.txtDiasHorasExtra.Name = "txtDiasHorasExtra"
        Me.txtDiasHorasExtra.Size = New System.Drawing.Size(52, 20)
        Me.txtDiasHorasExtra.TabIndex = 45
        Me.txtDiasHorasExtra.Tag = "Precio"
        Me.txtDiasHorasExtra.Text = "0"
        Me.txtDiasHorasExtra.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(151, 270)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 13)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "Tipo Horas:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(17, 270)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 13)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "Dias Extra:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(548, 32)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(101, 13)
        Me.Label28.TabIndex = 17
        Me.Label28.Text = "Clave deducción:"
        '
        'lblClavePercepcion
        '
        Me.lblClavePercepcion.AutoSize = True
        Me.lblClavePercepcion.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClavePercepcion.Location = New System.Drawing.Point(3, 32)
        Me.lblClavePercepcion.Name = "lblClavePercepcion"
        Me.lblClavePercepcion.Size = New System.Drawing.Size(106, 13)
        Me.lblClavePercepcion.TabIndex = 4
        Me.lblClavePercepcion.Text = "Clave percepción:"
        '
        'dgTipoIncapacidad
        '
        Me.dgTipoIncapacidad.AllowUserToAddRows = False
        Me.dgTipoIncapacidad.AllowUserToDeleteRows = False
        Me.dgTipoIncapacidad.AllowUserToOrderColumns = True
        Me.dgTipoIncapacidad.AllowUserToResizeRows = False
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.Color.White
        Me.dgTipoIncapacidad.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle38
        Me.dgTipoIncapacidad.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgTipoIncapacidad.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTipoIncapacidad.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgTipoIncapacidad.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgTipoIncapacidad.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgTipoIncapacidad.Location = New System.Drawing.Point(784, 263)
        Me.dgTipoIncapacidad.MultiSelect = False
        Me.dgTipoIncapacidad.Name = "dgTipoIncapacidad"
        Me.dgTipoIncapacidad.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTipoIncapacidad.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgTipoIncapacidad.RowHeadersVisible = False
        Me.dgTipoIncapacidad.RowTemplate.Height = 24
        Me.dgTipoIncapacidad.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTipoIncapacidad.Size = New System.Drawing.Size(304, 124)
        Me.dgTipoIncapacidad.TabIndex = 27
        Me.dgTipoIncapacidad.Visible = False
        '
        'dgDetalleIncapacidad
        '
        Me.dgDetalleIncapacidad.AllowUserToAddRows = False
        Me.dgDetalleIncapacidad.AllowUserToDeleteRows = False
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.Color.White
        Me.dgDetalleIncapacidad.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle44
        Me.dgDetalleIncapacidad.BackgroundColor = System.Drawing.Color.White
        Me.dgDetalleIncapacidad.CausesValidation = False
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle45.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalleIncapacidad.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle45
        Me.dgDetalleIncapacidad.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDetalleIncapacidad.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidTipoIncapacidad, Me.clTipoIncapacidad, Me.clConceptoIncapacidad, Me.clDiasIncapacidad, Me.clImporteIncapacidad, Me.clEliminarIncapacidad})
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDetalleIncapacidad.DefaultCellStyle = DataGridViewCellStyle15
        Me.dgDetalleIncapacidad.Location = New System.Drawing.Point(554, 317)
        Me.dgDetalleIncapacidad.Name = "dgDetalleIncapacidad"
        Me.dgDetalleIncapacidad.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalleIncapacidad.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgDetalleIncapacidad.RowHeadersVisible = False
        Me.dgDetalleIncapacidad.RowTemplate.Height = 24
        Me.dgDetalleIncapacidad.Size = New System.Drawing.Size(534, 56)
        Me.dgDetalleIncapacidad.TabIndex = 33
        Me.dgDetalleIncapacidad.TabStop = False
        '
        'clidTipoIncapacidad
        '
        Me.clidTipoIncapacidad.HeaderText = "idTipoIncapacidad"
        Me.clidTipoIncapacidad.Name = "clidTipoIncapacidad"
        Me.clidTipoIncapacidad.ReadOnly = True
        Me.clidTipoIncapacidad.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clidTipoIncapacidad.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clidTipoIncapacidad.Visible = False
        '
        'clTipoIncapacidad
        '
        Me.clTipoIncapacidad.HeaderText = "Tipo"
        Me.clTipoIncapacidad.Name = "clTipoIncapacidad"
        Me.clTipoIncapacidad.ReadOnly = True
        Me.clTipoIncapacidad.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clTipoIncapacidad.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clTipoIncapacidad.Width = 40
        '
        'clConceptoIncapacidad
        '
        Me.clConceptoIncapacidad.HeaderText = "Concepto"
        Me.clConceptoIncapacidad.Name = "clConceptoIncapacidad"
        Me.clConceptoIncapacidad.ReadOnly = True
        Me.clConceptoIncapacidad.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clConceptoIncapacidad.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clConceptoIncapacidad.Width = 200
        '
        'clDiasIncapacidad
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.NullValue = Nothing
        Me.clDiasIncapacidad.DefaultCellStyle = DataGridViewCellStyle10
        Me.clDiasIncapacidad.HeaderText = "Días"
        Me.clDiasIncapacidad.Name = "clDiasIncapacidad"
        Me.clDiasIncapacidad.ReadOnly = True
        Me.clDiasIncapacidad.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clDiasIncapacidad.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clDiasIncapacidad.Width = 60
        '
        'clImporteIncapacidad
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle40.Format = "c2"
        DataGridViewCellStyle40.NullValue = Nothing
        Me.clImporteIncapacidad.DefaultCellStyle = DataGridViewCellStyle40
        Me.clImporteIncapacidad.HeaderText = "Importe "
        Me.clImporteIncapacidad.Name = "clImporteIncapacidad"
        Me.clImporteIncapacidad.ReadOnly = True
        Me.clImporteIncapacidad.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clImporteIncapacidad.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clImporteIncapacidad.Width = 70
        '
        'clEliminarIncapacidad
        '
        Me.clEliminarIncapacidad.HeaderText = "Eliminar"
        Me.clEliminarIncapacidad.Name = "clEliminarIncapacidad"
        Me.clEliminarIncapacidad.ReadOnly = True
        Me.clEliminarIncapacidad.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clEliminarIncapacidad.Text = "Eliminar"
        Me.clEliminarIncapacidad.UseColumnTextForButtonValue = True
        Me.clEliminarIncapacidad.Width = 60
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(620, 294)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 13)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Días:"
        '
        'txtDiasIncapacidad
        '
        Me.txtDiasIncapacidad.Location = New System.Drawing.Point(660, 291)
        Me.txtDiasIncapacidad.MaxLength = 20
        Me.txtDiasIncapacidad.Name = "txtDiasIncapacidad"
        Me.txtDiasIncapacidad.Size = New System.Drawing.Size(93, 20)
        Me.txtDiasIncapacidad.TabIndex = 29
        Me.txtDiasIncapacidad.Tag = "Precio"
        Me.txtDiasIncapacidad.Text = "0"
        Me.txtDiasIncapacidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnAgregarIncapacidad
        '
        Me.btnAgregarIncapacidad.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregarIncapacidad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregarIncapacidad.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarIncapacidad.Image = My.Resources.Resources.Add
        Me.btnAgregarIncapacidad.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAgregarIncapacidad.Location = New System.Drawing.Point(973, 291)
        Me.btnAgregarIncapacidad.Name = "btnAgregarIncapacidad"
        Me.btnAgregarIncapacidad.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarIncapacidad.Size = New System.Drawing.Size(33, 30)
        Me.btnAgregarIncapacidad.TabIndex = 32
        Me.btnAgregarIncapacidad.TabStop = False
        Me.btnAgregarIncapacidad.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(769, 294)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 13)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "Importe:"
        '
        'txtImporteIncapacidad
        '
        Me.txtImporteIncapacidad.Location = New System.Drawing.Point(833, 291)
        Me.txtImporteIncapacidad.MaxLength = 20
        Me.txtImporteIncapacidad.Name = "txtImporteIncapacidad"
        Me.txtImporteIncapacidad.Size = New System.Drawing.Size(93, 20)
        Me.txtImporteIncapacidad.TabIndex = 31
        Me.txtImporteIncapacidad.Tag = "Precio"
        Me.txtImporteIncapacidad.Text = "0"
        Me.txtImporteIncapacidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTipoIncapacidad
        '
        Me.lblTipoIncapacidad.AutoScroll = True
        Me.lblTipoIncapacidad.AutoSize = False
        Me.lblTipoIncapacidad.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTipoIncapacidad.Location = New System.Drawing.Point(789, 266)
        Me.lblTipoIncapacidad.Name = "lblTipoIncapacidad"
        Me.lblTipoIncapacidad.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTipoIncapacidad.RootElement.StretchHorizontally = True
        Me.lblTipoIncapacidad.RootElement.StretchVertically = True
        Me.lblTipoIncapacidad.Size = New System.Drawing.Size(287, 20)
        Me.lblTipoIncapacidad.TabIndex = 22
        '
        'txtTipoIncapacidad
        '
        Me.txtTipoIncapacidad.AcceptsReturn = True
        Me.txtTipoIncapacidad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipoIncapacidad.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoIncapacidad.Location = New System.Drawing.Point(661, 266)
        Me.txtTipoIncapacidad.MaxLength = 13
        Me.txtTipoIncapacidad.Name = "txtTipoIncapacidad"
        Me.txtTipoIncapacidad.Size = New System.Drawing.Size(122, 20)
        Me.txtTipoIncapacidad.TabIndex = 26
        Me.txtTipoIncapacidad.Tag = "TipoIncapacidad"
        Me.txtTipoIncapacidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(549, 270)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(106, 13)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Tipo Incapacidad:"
        '
        'dgTipoDeduccion
        '
        Me.dgTipoDeduccion.AllowUserToAddRows = False
        Me.dgTipoDeduccion.AllowUserToDeleteRows = False
        Me.dgTipoDeduccion.AllowUserToOrderColumns = True
        Me.dgTipoDeduccion.AllowUserToResizeRows = False
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle46.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.Color.White
        Me.dgTipoDeduccion.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle46
        Me.dgTipoDeduccion.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTipoDeduccion.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.dgTipoDeduccion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgTipoDeduccion.DefaultCellStyle = DataGridViewCellStyle13
        Me.dgTipoDeduccion.Location = New System.Drawing.Point(695, 5)
        Me.dgTipoDeduccion.MultiSelect = False
        Me.dgTipoDeduccion.Name = "dgTipoDeduccion"
        Me.dgTipoDeduccion.ReadOnly = True
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTipoDeduccion.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dgTipoDeduccion.RowHeadersVisible = False
        Me.dgTipoDeduccion.RowTemplate.Height = 24
        Me.dgTipoDeduccion.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTipoDeduccion.Size = New System.Drawing.Size(393, 254)
        Me.dgTipoDeduccion.TabIndex = 15
        Me.dgTipoDeduccion.Visible = False
        '
        'dgDetalleDeduccion
        '
        Me.dgDetalleDeduccion.AllowDrop = True
        Me.dgDetalleDeduccion.AllowUserToAddRows = False
        Me.dgDetalleDeduccion.AllowUserToDeleteRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        Me.dgDetalleDeduccion.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.dgDetalleDeduccion.BackgroundColor = System.Drawing.Color.White
        Me.dgDetalleDeduccion.CausesValidation = False
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalleDeduccion.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dgDetalleDeduccion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDetalleDeduccion.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidTipoDeduccion, Me.clTipoDeduccion, Me.clClaveDeduccion, Me.clConceptoDeduccion, Me.clImporteDeduccion, Me.clObservacionesDeduccion, Me.clEliminarDeduccion})
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDetalleDeduccion.DefaultCellStyle = DataGridViewCellStyle25
        Me.dgDetalleDeduccion.Location = New System.Drawing.Point(553, 78)
        Me.dgDetalleDeduccion.Name = "dgDetalleDeduccion"
        Me.dgDetalleDeduccion.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalleDeduccion.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgDetalleDeduccion.RowHeadersVisible = False
        Me.dgDetalleDeduccion.RowTemplate.Height = 24
        Me.dgDetalleDeduccion.Size = New System.Drawing.Size(535, 182)
        Me.dgDetalleDeduccion.TabIndex = 24
        Me.dgDetalleDeduccion.TabStop = False
        '
        'clidTipoDeduccion
        '
        Me.clidTipoDeduccion.HeaderText = "idTipoPercepcion"
        Me.clidTipoDeduccion.Name = "clidTipoDeduccion"
        Me.clidTipoDeduccion.ReadOnly = True
        Me.clidTipoDeduccion.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clidTipoDeduccion.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clidTipoDeduccion.Visible = False
        '
        'clTipoDeduccion
        '
        Me.clTipoDeduccion.HeaderText = "Tipo"
        Me.clTipoDeduccion.Name = "clTipoDeduccion"
        Me.clTipoDeduccion.ReadOnly = True
        Me.clTipoDeduccion.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clTipoDeduccion.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clTipoDeduccion.Width = 40
        '
        'clClaveDeduccion
        '
        Me.clClaveDeduccion.HeaderText = "Clave"
        Me.clClaveDeduccion.Name = "clClaveDeduccion"
        Me.clClaveDeduccion.ReadOnly = True
        Me.clClaveDeduccion.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clClaveDeduccion.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clClaveDeduccion.Width = 70
        '
        'clConceptoDeduccion
        '
        Me.clConceptoDeduccion.HeaderText = "Concepto"
        Me.clConceptoDeduccion.Name = "clConceptoDeduccion"
        Me.clConceptoDeduccion.ReadOnly = True
        Me.clConceptoDeduccion.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clConceptoDeduccion.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clConceptoDeduccion.Width = 160
        '
        'clImporteDeduccion
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "c2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.clImporteDeduccion.DefaultCellStyle = DataGridViewCellStyle16
        Me.clImporteDeduccion.HeaderText = "Importe"
        Me.clImporteDeduccion.Name = "clImporteDeduccion"
        Me.clImporteDeduccion.ReadOnly = True
        Me.clImporteDeduccion.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clImporteDeduccion.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clImporteDeduccion.Width = 70
        '
        'clObservacionesDeduccion
        '
        Me.clObservacionesDeduccion.HeaderText = "Observ."
        Me.clObservacionesDeduccion.Name = "clObservacionesDeduccion"
        Me.clObservacionesDeduccion.ReadOnly = True
        Me.clObservacionesDeduccion.Width = 80
        '
        'clEliminarDeduccion
        '
        Me.clEliminarDeduccion.HeaderText = "Eliminar"
        Me.clEliminarDeduccion.Name = "clEliminarDeduccion"
        Me.clEliminarDeduccion.ReadOnly = True
        Me.clEliminarDeduccion.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clEliminarDeduccion.Text = "Eliminar"
        Me.clEliminarDeduccion.UseColumnTextForButtonValue = True
        Me.clEliminarDeduccion.Width = 60
        '
        'txtImporteDeduccion
        '
        Me.txtImporteDeduccion.Location = New System.Drawing.Point(654, 52)
        Me.txtImporteDeduccion.MaxLength = 20
        Me.txtImporteDeduccion.Name = "txtImporteDeduccion"
        Me.txtImporteDeduccion.Size = New System.Drawing.Size(93, 20)
        Me.txtImporteDeduccion.TabIndex = 20
        Me.txtImporteDeduccion.Tag = "Precio"
        Me.txtImporteDeduccion.Text = "0"
        Me.txtImporteDeduccion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnAgregarDeducciones
        '
        Me.btnAgregarDeducciones.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregarDeducciones.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregarDeducciones.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarDeducciones.Image = My.Resources.Resources.Add
        Me.btnAgregarDeducciones.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAgregarDeducciones.Location = New System.Drawing.Point(847, 48)
        Me.btnAgregarDeducciones.Name = "btnAgregarDeducciones"
        Me.btnAgregarDeducciones.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarDeducciones.Size = New System.Drawing.Size(33, 30)
        Me.btnAgregarDeducciones.TabIndex = 23
        Me.btnAgregarDeducciones.TabStop = False
        Me.btnAgregarDeducciones.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTipoDeduccion
        '
        Me.lblTipoDeduccion.AutoScroll = True
        Me.lblTipoDeduccion.AutoSize = False
        Me.lblTipoDeduccion.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTipoDeduccion.Location = New System.Drawing.Point(700, 5)
        Me.lblTipoDeduccion.Name = "lblTipoDeduccion"
        Me.lblTipoDeduccion.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTipoDeduccion.RootElement.StretchHorizontally = True
        Me.lblTipoDeduccion.RootElement.StretchVertically = True
        Me.lblTipoDeduccion.Size = New System.Drawing.Size(406, 20)
        Me.lblTipoDeduccion.TabIndex = 16
        '
        'txtTipoDeduccion
        '
        Me.txtTipoDeduccion.AcceptsReturn = True
        Me.txtTipoDeduccion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipoDeduccion.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoDeduccion.Location = New System.Drawing.Point(652, 5)
        Me.txtTipoDeduccion.MaxLength = 3
        Me.txtTipoDeduccion.Name = "txtTipoDeduccion"
        Me.txtTipoDeduccion.Size = New System.Drawing.Size(42, 20)
        Me.txtTipoDeduccion.TabIndex = 14
        Me.txtTipoDeduccion.Tag = "TipoDeduccion"
        Me.txtTipoDeduccion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dgTipoPercepcion
        '
        Me.dgTipoPercepcion.AllowUserToAddRows = False
        Me.dgTipoPercepcion.AllowUserToDeleteRows = False
        Me.dgTipoPercepcion.AllowUserToOrderColumns = True
        Me.dgTipoPercepcion.AllowUserToResizeRows = False
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.White
        Me.dgTipoPercepcion.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.dgTipoPercepcion.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTipoPercepcion.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.dgTipoPercepcion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgTipoPercepcion.DefaultCellStyle = DataGridViewCellStyle22
        Me.dgTipoPercepcion.Location = New System.Drawing.Point(162, 5)
        Me.dgTipoPercepcion.MultiSelect = False
        Me.dgTipoPercepcion.Name = "dgTipoPercepcion"
        Me.dgTipoPercepcion.ReadOnly = True
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTipoPercepcion.RowHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.dgTipoPercepcion.RowHeadersVisible = False
        Me.dgTipoPercepcion.RowTemplate.Height = 24
        Me.dgTipoPercepcion.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTipoPercepcion.Size = New System.Drawing.Size(384, 255)
        Me.dgTipoPercepcion.TabIndex = 2
        Me.dgTipoPercepcion.Visible = False
        '
        'txtTipoPercepcion
        '
        Me.txtTipoPercepcion.AcceptsReturn = True
        Me.txtTipoPercepcion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipoPercepcion.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoPercepcion.Location = New System.Drawing.Point(115, 5)
        Me.txtTipoPercepcion.MaxLength = 3
        Me.txtTipoPercepcion.Name = "txtTipoPercepcion"
        Me.txtTipoPercepcion.Size = New System.Drawing.Size(45, 20)
        Me.txtTipoPercepcion.TabIndex = 1
        Me.txtTipoPercepcion.Tag = "ClavePercepcion"
        Me.txtTipoPercepcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Tipo percepción:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Importe gravado:"
        '
        'txtImporteGravadoPercepcion
        '
        Me.txtImporteGravadoPercepcion.Location = New System.Drawing.Point(115, 52)
        Me.txtImporteGravadoPercepcion.MaxLength = 20
        Me.txtImporteGravadoPercepcion.Name = "txtImporteGravadoPercepcion"
        Me.txtImporteGravadoPercepcion.Size = New System.Drawing.Size(62, 20)
        Me.txtImporteGravadoPercepcion.TabIndex = 8
        Me.txtImporteGravadoPercepcion.Tag = "Precio"
        Me.txtImporteGravadoPercepcion.Text = "0"
        Me.txtImporteGravadoPercepcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTipoPercepcion
        '
        Me.lblTipoPercepcion.AutoScroll = True
        Me.lblTipoPercepcion.AutoSize = False
        Me.lblTipoPercepcion.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTipoPercepcion.Location = New System.Drawing.Point(166, 5)
        Me.lblTipoPercepcion.Name = "lblTipoPercepcion"
        Me.lblTipoPercepcion.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTipoPercepcion.RootElement.StretchHorizontally = True
        Me.lblTipoPercepcion.RootElement.StretchVertically = True
        Me.lblTipoPercepcion.Size = New System.Drawing.Size(380, 20)
        Me.lblTipoPercepcion.TabIndex = 3
        '
        'dgDetallePercepcion
        '
        Me.dgDetallePercepcion.AllowDrop = True
        Me.dgDetallePercepcion.AllowUserToAddRows = False
        Me.dgDetallePercepcion.AllowUserToDeleteRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.White
        Me.dgDetallePercepcion.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.dgDetallePercepcion.BackgroundColor = System.Drawing.Color.White
        Me.dgDetallePercepcion.CausesValidation = False
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetallePercepcion.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.dgDetallePercepcion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDetallePercepcion.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidTipoPercepcion, Me.clTipoPercepcion, Me.clClavePercepcion, Me.clConceptoPercepcion, Me.clImportePercepcionGravado, Me.clImportePercepcionExento, Me.clObservacionesPercepcion, Me.clValorMercado, Me.clPrecioAlOtorgarse, Me.clTotalPagado, Me.clNumAnosServicio, Me.clUltimoSueldoMensOrd, Me.clIngresoAcumulable, Me.clIngresoNoAcumulable, Me.clTotalUnaExhibicion, Me.clTotalParcialidad, Me.clMontoDiario, Me.clIngresoAcumulablePension, Me.clIngresoNoAcumulablePension, Me.clEliminarPercepcion})
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDetallePercepcion.DefaultCellStyle = DataGridViewCellStyle37
        Me.dgDetallePercepcion.Location = New System.Drawing.Point(10, 123)
        Me.dgDetallePercepcion.Name = "dgDetallePercepcion"
        Me.dgDetallePercepcion.ReadOnly = True
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetallePercepcion.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.dgDetallePercepcion.RowHeadersVisible = False
        Me.dgDetallePercepcion.RowTemplate.Height = 24
        Me.dgDetallePercepcion.Size = New System.Drawing.Size(536, 138)
        Me.dgDetallePercepcion.TabIndex = 12
        Me.dgDetallePercepcion.TabStop = False
        '
        'clidTipoPercepcion
        '
        Me.clidTipoPercepcion.HeaderText = "idTipoPercepcion"
        Me.clidTipoPercepcion.Name = "clidTipoPercepcion"
        Me.clidTipoPercepcion.ReadOnly = True
        Me.clidTipoPercepcion.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clidTipoPercepcion.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clidTipoPercepcion.Visible = False
        '
        'clTipoPercepcion
        '
        Me.clTipoPercepcion.HeaderText = "Tipo"
        Me.clTipoPercepcion.Name = "clTipoPercepcion"
        Me.clTipoPercepcion.ReadOnly = True
        Me.clTipoPercepcion.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clTipoPercepcion.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clTipoPercepcion.Width = 40
        '
        'clClavePercepcion
        '
        Me.clClavePercepcion.HeaderText = "Clave"
        Me.clClavePercepcion.Name = "clClavePercepcion"
        Me.clClavePercepcion.ReadOnly = True
        Me.clClavePercepcion.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clClavePercepcion.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clClavePercepcion.Width = 70
        '
        'clConceptoPercepcion
        '
        Me.clConceptoPercepcion.HeaderText = "Concepto"
        Me.clConceptoPercepcion.Name = "clConceptoPercepcion"
        Me.clConceptoPercepcion.ReadOnly = True
        Me.clConceptoPercepcion.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clConceptoPercepcion.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clConceptoPercepcion.Width = 120
        '
        'clImportePercepcionGravado
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "c2"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.clImportePercepcionGravado.DefaultCellStyle = DataGridViewCellStyle19
        Me.clImportePercepcionGravado.HeaderText = "Importe Gravado"
        Me.clImportePercepcionGravado.Name = "clImportePercepcionGravado"
        Me.clImportePercepcionGravado.ReadOnly = True
        Me.clImportePercepcionGravado.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clImportePercepcionGravado.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clImportePercepcionGravado.Width = 70
        '
        'clImportePercepcionExento
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "c2"
        DataGridViewCellStyle28.NullValue = Nothing
        Me.clImportePercepcionExento.DefaultCellStyle = DataGridViewCellStyle28
        Me.clImportePercepcionExento.HeaderText = "Importe Exento"
        Me.clImportePercepcionExento.Name = "clImportePercepcionExento"
        Me.clImportePercepcionExento.ReadOnly = True
        Me.clImportePercepcionExento.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clImportePercepcionExento.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clImportePercepcionExento.Width = 70
        '
        'clObservacionesPercepcion
        '
        Me.clObservacionesPercepcion.HeaderText = "Observ."
        Me.clObservacionesPercepcion.Name = "clObservacionesPercepcion"
        Me.clObservacionesPercepcion.ReadOnly = True
        Me.clObservacionesPercepcion.Width = 80
        '
        'clValorMercado
        '
        Me.clValorMercado.HeaderText = "Valor mercado"
        Me.clValorMercado.Name = "clValorMercado"
        Me.clValorMercado.ReadOnly = True
        Me.clValorMercado.Visible = False
        '
        'clPrecioAlOtorgarse
        '
        Me.clPrecioAlOtorgarse.HeaderText = "PrecioAlOtorgarse"
        Me.clPrecioAlOtorgarse.Name = "clPrecioAlOtorgarse"
        Me.clPrecioAlOtorgarse.ReadOnly = True
        Me.clPrecioAlOtorgarse.Visible = False
        '
        'clTotalPagado
        '
        Me.clTotalPagado.HeaderText = "TotalPagado"
        Me.clTotalPagado.Name = "clTotalPagado"
        Me.clTotalPagado.ReadOnly = True
        Me.clTotalPagado.Visible = False
        '
        'clNumAnosServicio
        '
        Me.clNumAnosServicio.HeaderText = "NumAnosServicio"
        Me.clNumAnosServicio.Name = "clNumAnosServicio"
        Me.clNumAnosServicio.ReadOnly = True
        Me.clNumAnosServicio.Visible = False
        '
        'clUltimoSueldoMensOrd
        '
        Me.clUltimoSueldoMensOrd.HeaderText = "UltimoSueldoMensOrd"
        Me.clUltimoSueldoMensOrd.Name = "clUltimoSueldoMensOrd"
        Me.clUltimoSueldoMensOrd.ReadOnly = True
        Me.clUltimoSueldoMensOrd.Visible = False
        '
        'clIngresoAcumulable
        '
        Me.clIngresoAcumulable.HeaderText = "IngresoAcumulable"
        Me.clIngresoAcumulable.Name = "clIngresoAcumulable"
        Me.clIngresoAcumulable.ReadOnly = True
        Me.clIngresoAcumulable.Visible = False
        '
        'clIngresoNoAcumulable
        '
        Me.clIngresoNoAcumulable.HeaderText = "IngresoNoAcumulable"
        Me.clIngresoNoAcumulable.Name = "clIngresoNoAcumulable"
        Me.clIngresoNoAcumulable.ReadOnly = True
        Me.clIngresoNoAcumulable.Visible = False
        '
        'clTotalUnaExhibicion
        '
        Me.clTotalUnaExhibicion.HeaderText = "TotalUnaExhibicion"
        Me.clTotalUnaExhibicion.Name = "clTotalUnaExhibicion"
        Me.clTotalUnaExhibicion.ReadOnly = True
        Me.clTotalUnaExhibicion.Visible = False
        '
        'clTotalParcialidad
        '
        Me.clTotalParcialidad.HeaderText = "TotalParcialidad"
        Me.clTotalParcialidad.Name = "clTotalParcialidad"
        Me.clTotalParcialidad.ReadOnly = True
        Me.clTotalParcialidad.Visible = False
        '
        'clMontoDiario
        '
        Me.clMontoDiario.HeaderText = "MontoDiario"
        Me.clMontoDiario.Name = "clMontoDiario"
        Me.clMontoDiario.ReadOnly = True
        Me.clMontoDiario.Visible = False
        '
        'clIngresoAcumulablePension
        '
        Me.clIngresoAcumulablePension.HeaderText = "IngresoAcumulablePension"
        Me.clIngresoAcumulablePension.Name = "clIngresoAcumulablePension"
        Me.clIngresoAcumulablePension.ReadOnly = True
        Me.clIngresoAcumulablePension.Visible = False
        '
        'clIngresoNoAcumulablePension
        '
        Me.clIngresoNoAcumulablePension.HeaderText = "IngresoNoAcumulablePension"
        Me.clIngresoNoAcumulablePension.Name = "clIngresoNoAcumulablePension"
        Me.clIngresoNoAcumulablePension.ReadOnly = True
        Me.clIngresoNoAcumulablePension.Visible = False
        '
        'clEliminarPercepcion
        '
        Me.clEliminarPercepcion.HeaderText = "Eliminar"
        Me.clEliminarPercepcion.Name = "clEliminarPercepcion"
        Me.clEliminarPercepcion.ReadOnly = True
        Me.clEliminarPercepcion.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clEliminarPercepcion.Text = "Eliminar"
        Me.clEliminarPercepcion.UseColumnTextForButtonValue = True
        Me.clEliminarPercepcion.Width = 60
        '
        'btnAgregarPercepciones
        '
        Me.btnAgregarPercepciones.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregarPercepciones.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregarPercepciones.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarPercepciones.Image = My.Resources.Resources.Add
        Me.btnAgregarPercepciones.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAgregarPercepciones.Location = New System.Drawing.Point(354, 48)
        Me.btnAgregarPercepciones.Name = "btnAgregarPercepciones"
        Me.btnAgregarPercepciones.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarPercepciones.Size = New System.Drawing.Size(33, 30)
        Me.btnAgregarPercepciones.TabIndex = 11
        Me.btnAgregarPercepciones.TabStop = False
        Me.btnAgregarPercepciones.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(180, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Importe exento:"
        '
        'txtImporteExentoPercepcion
        '
        Me.txtImporteExentoPercepcion.Location = New System.Drawing.Point(284, 52)
        Me.txtImporteExentoPercepcion.MaxLength = 20
        Me.txtImporteExentoPercepcion.Name = "txtImporteExentoPercepcion"
        Me.txtImporteExentoPercepcion.Size = New System.Drawing.Size(64, 20)
        Me.txtImporteExentoPercepcion.TabIndex = 10
        Me.txtImporteExentoPercepcion.Tag = "Precio"
        Me.txtImporteExentoPercepcion.Text = "0"
        Me.txtImporteExentoPercepcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(592, 55)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Importe:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(555, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Tipo deducción:"
        '
        'txtClaveDeduccion
        '
        Me.txtClaveDeduccion.AcceptsReturn = True
        Me.txtClaveDeduccion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtClaveDeduccion.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClaveDeduccion.Location = New System.Drawing.Point(652, 28)
        Me.txtClaveDeduccion.MaxLength = 15
        Me.txtClaveDeduccion.Name = "txtClaveDeduccion"
        Me.txtClaveDeduccion.Size = New System.Drawing.Size(189, 20)
        Me.txtClaveDeduccion.TabIndex = 18
        Me.txtClaveDeduccion.Tag = "ClaveDeduccion"
        '
        'txtClavePercepcion
        '
        Me.txtClavePercepcion.AcceptsReturn = True
        Me.txtClavePercepcion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtClavePercepcion.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClavePercepcion.Location = New System.Drawing.Point(115, 28)
        Me.txtClavePercepcion.MaxLength = 15
        Me.txtClavePercepcion.Name = "txtClavePercepcion"
        Me.txtClavePercepcion.Size = New System.Drawing.Size(62, 20)
        Me.txtClavePercepcion.TabIndex = 6
        Me.txtClavePercepcion.Tag = "ClavePercepcion"
        '
        'lblPrecioAlOtorgarse
        '
        Me.lblPrecioAlOtorgarse.AutoSize = True
        Me.lblPrecioAlOtorgarse.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecioAlOtorgarse.Location = New System.Drawing.Point(348, 31)
        Me.lblPrecioAlOtorgarse.Name = "lblPrecioAlOtorgarse"
        Me.lblPrecioAlOtorgarse.Size = New System.Drawing.Size(45, 13)
        Me.lblPrecioAlOtorgarse.TabIndex = 56
        Me.lblPrecioAlOtorgarse.Text = "Precio:"
        Me.lblPrecioAlOtorgarse.Visible = False
        '
        'txtPrecioAlOtorgarse
        '
        Me.txtPrecioAlOtorgarse.Location = New System.Drawing.Point(395, 28)
        Me.txtPrecioAlOtorgarse.MaxLength = 20
        Me.txtPrecioAlOtorgarse.Name = "txtPrecioAlOtorgarse"
        Me.txtPrecioAlOtorgarse.Size = New System.Drawing.Size(62, 20)
        Me.txtPrecioAlOtorgarse.TabIndex = 57
        Me.txtPrecioAlOtorgarse.Tag = "Precio"
        Me.txtPrecioAlOtorgarse.Text = "0"
        Me.txtPrecioAlOtorgarse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecioAlOtorgarse.Visible = False
        '
        'lblValorMercado
        '
        Me.lblValorMercado.AutoSize = True
        Me.lblValorMercado.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorMercado.Location = New System.Drawing.Point(192, 32)
        Me.lblValorMercado.Name = "lblValorMercado"
        Me.lblValorMercado.Size = New System.Drawing.Size(92, 13)
        Me.lblValorMercado.TabIndex = 54
        Me.lblValorMercado.Text = "Valor mercado:"
        Me.lblValorMercado.Visible = False
        '
        'txtValorMercado
        '
        Me.txtValorMercado.Location = New System.Drawing.Point(285, 29)
        Me.txtValorMercado.MaxLength = 20
        Me.txtValorMercado.Name = "txtValorMercado"
        Me.txtValorMercado.Size = New System.Drawing.Size(62, 20)
        Me.txtValorMercado.TabIndex = 55
        Me.txtValorMercado.Tag = "Precio"
        Me.txtValorMercado.Text = "0"
        Me.txtValorMercado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtValorMercado.Visible = False
        '
        'lblIngresoNoAcumulable
        '
        Me.lblIngresoNoAcumulable.AutoSize = True
        Me.lblIngresoNoAcumulable.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIngresoNoAcumulable.Location = New System.Drawing.Point(178, 100)
        Me.lblIngresoNoAcumulable.Name = "lblIngresoNoAcumulable"
        Me.lblIngresoNoAcumulable.Size = New System.Drawing.Size(105, 13)
        Me.lblIngresoNoAcumulable.TabIndex = 66
        Me.lblIngresoNoAcumulable.Text = "Ingreso no acum:"
        Me.lblIngresoNoAcumulable.Visible = False
        '
        'txtIngresoNoAcumulable
        '
        Me.txtIngresoNoAcumulable.Location = New System.Drawing.Point(284, 97)
        Me.txtIngresoNoAcumulable.MaxLength = 20
        Me.txtIngresoNoAcumulable.Name = "txtIngresoNoAcumulable"
        Me.txtIngresoNoAcumulable.Size = New System.Drawing.Size(62, 20)
        Me.txtIngresoNoAcumulable.TabIndex = 67
        Me.txtIngresoNoAcumulable.Tag = "Precio"
        Me.txtIngresoNoAcumulable.Text = "0"
        Me.txtIngresoNoAcumulable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtIngresoNoAcumulable.Visible = False
        '
        'lblIngresoAcumulable
        '
        Me.lblIngresoAcumulable.AutoSize = True
        Me.lblIngresoAcumulable.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIngresoAcumulable.Location = New System.Drawing.Point(22, 100)
        Me.lblIngresoAcumulable.Name = "lblIngresoAcumulable"
        Me.lblIngresoAcumulable.Size = New System.Drawing.Size(88, 13)
        Me.lblIngresoAcumulable.TabIndex = 64
        Me.lblIngresoAcumulable.Text = "Ingreso acum:"
        Me.lblIngresoAcumulable.Visible = False
        '
        'txtIngresoAcumulable
        '
        Me.txtIngresoAcumulable.Location = New System.Drawing.Point(115, 97)
        Me.txtIngresoAcumulable.MaxLength = 20
        Me.txtIngresoAcumulable.Name = "txtIngresoAcumulable"
        Me.txtIngresoAcumulable.Size = New System.Drawing.Size(62, 20)
        Me.txtIngresoAcumulable.TabIndex = 65
        Me.txtIngresoAcumulable.Tag = "Precio"
        Me.txtIngresoAcumulable.Text = "0"
        Me.txtIngresoAcumulable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtIngresoAcumulable.Visible = False
        '
        'lblUltimoSueldoMensOrd
        '
        Me.lblUltimoSueldoMensOrd.AutoSize = True
        Me.lblUltimoSueldoMensOrd.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUltimoSueldoMensOrd.Location = New System.Drawing.Point(362, 78)
        Me.lblUltimoSueldoMensOrd.Name = "lblUltimoSueldoMensOrd"
        Me.lblUltimoSueldoMensOrd.Size = New System.Drawing.Size(70, 13)
        Me.lblUltimoSueldoMensOrd.TabIndex = 62
        Me.lblUltimoSueldoMensOrd.Text = "Ult. Sueldo:"
        Me.lblUltimoSueldoMensOrd.Visible = False
        '
        'txtUltimoSueldoMensOrd
        '
        Me.txtUltimoSueldoMensOrd.Location = New System.Drawing.Point(435, 75)
        Me.txtUltimoSueldoMensOrd.MaxLength = 20
        Me.txtUltimoSueldoMensOrd.Name = "txtUltimoSueldoMensOrd"
        Me.txtUltimoSueldoMensOrd.Size = New System.Drawing.Size(62, 20)
        Me.txtUltimoSueldoMensOrd.TabIndex = 63
        Me.txtUltimoSueldoMensOrd.Tag = "Precio"
        Me.txtUltimoSueldoMensOrd.Text = "0"
        Me.txtUltimoSueldoMensOrd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtUltimoSueldoMensOrd.Visible = False
        '
        'lblNumAnosServicios
        '
        Me.lblNumAnosServicios.AutoSize = True
        Me.lblNumAnosServicios.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumAnosServicios.Location = New System.Drawing.Point(191, 78)
        Me.lblNumAnosServicios.Name = "lblNumAnosServicios"
        Me.lblNumAnosServicios.Size = New System.Drawing.Size(85, 13)
        Me.lblNumAnosServicios.TabIndex = 60
        Me.lblNumAnosServicios.Text = "Años servicio:"
        Me.lblNumAnosServicios.Visible = False
        '
        'txtNumAnosServicios
        '
        Me.txtNumAnosServicios.Location = New System.Drawing.Point(284, 75)
        Me.txtNumAnosServicios.MaxLength = 20
        Me.txtNumAnosServicios.Name = "txtNumAnosServicios"
        Me.txtNumAnosServicios.Size = New System.Drawing.Size(62, 20)
        Me.txtNumAnosServicios.TabIndex = 61
        Me.txtNumAnosServicios.Tag = "Precio"
        Me.txtNumAnosServicios.Text = "0"
        Me.txtNumAnosServicios.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNumAnosServicios.Visible = False
        '
        'lblTotalPagado
        '
        Me.lblTotalPagado.AutoSize = True
        Me.lblTotalPagado.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPagado.Location = New System.Drawing.Point(23, 78)
        Me.lblTotalPagado.Name = "lblTotalPagado"
        Me.lblTotalPagado.Size = New System.Drawing.Size(84, 13)
        Me.lblTotalPagado.TabIndex = 58
        Me.lblTotalPagado.Text = "Total pagado:"
        Me.lblTotalPagado.Visible = False
        '
        'txtTotalPagado
        '
        Me.txtTotalPagado.Location = New System.Drawing.Point(116, 75)
        Me.txtTotalPagado.MaxLength = 20
        Me.txtTotalPagado.Name = "txtTotalPagado"
        Me.txtTotalPagado.Size = New System.Drawing.Size(62, 20)
        Me.txtTotalPagado.TabIndex = 59
        Me.txtTotalPagado.Tag = "Precio"
        Me.txtTotalPagado.Text = "0"
        Me.txtTotalPagado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalPagado.Visible = False
        '
        'lblIngresoNoAcumulablePension
        '
        Me.lblIngresoNoAcumulablePension.AutoSize = True
        Me.lblIngresoNoAcumulablePension.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIngresoNoAcumulablePension.Location = New System.Drawing.Point(178, 100)
        Me.lblIngresoNoAcumulablePension.Name = "lblIngresoNoAcumulablePension"
        Me.lblIngresoNoAcumulablePension.Size = New System.Drawing.Size(105, 13)
        Me.lblIngresoNoAcumulablePension.TabIndex = 76
        Me.lblIngresoNoAcumulablePension.Text = "Ingreso no acum:"
        Me.lblIngresoNoAcumulablePension.Visible = False
        '
        'txtIngresoNoAcumulablePension
        '
        Me.txtIngresoNoAcumulablePension.Location = New System.Drawing.Point(284, 97)
        Me.txtIngresoNoAcumulablePension.MaxLength = 20
        Me.txtIngresoNoAcumulablePension.Name = "txtIngresoNoAcumulablePension"
        Me.txtIngresoNoAcumulablePension.Size = New System.Drawing.Size(62, 20)
        Me.txtIngresoNoAcumulablePension.TabIndex = 77
        Me.txtIngresoNoAcumulablePension.Tag = "Precio"
        Me.txtIngresoNoAcumulablePension.Text = "0"
        Me.txtIngresoNoAcumulablePension.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtIngresoNoAcumulablePension.Visible = False
        '
        'txtIngresoAcumulablePension
        '
        Me.txtIngresoAcumulablePension.Location = New System.Drawing.Point(115, 97)
        Me.txtIngresoAcumulablePension.MaxLength = 20
        Me.txtIngresoAcumulablePension.Name = "txtIngresoAcumulablePension"
        Me.txtIngresoAcumulablePension.Size = New System.Drawing.Size(62, 20)
        Me.txtIngresoAcumulablePension.TabIndex = 75
        Me.txtIngresoAcumulablePension.Tag = "Precio"
        Me.txtIngresoAcumulablePension.Text = "0"
        Me.txtIngresoAcumulablePension.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtIngresoAcumulablePension.Visible = False
        '
        'lblMontoDiario
        '
        Me.lblMontoDiario.AutoSize = True
        Me.lblMontoDiario.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoDiario.Location = New System.Drawing.Point(351, 78)
        Me.lblMontoDiario.Name = "lblMontoDiario"
        Me.lblMontoDiario.Size = New System.Drawing.Size(82, 13)
        Me.lblMontoDiario.TabIndex = 72
        Me.lblMontoDiario.Text = "Monto Diario:"
        Me.lblMontoDiario.Visible = False
        '
        'txtMontoDiario
        '
        Me.txtMontoDiario.Location = New System.Drawing.Point(435, 75)
        Me.txtMontoDiario.MaxLength = 20
        Me.txtMontoDiario.Name = "txtMontoDiario"
        Me.txtMontoDiario.Size = New System.Drawing.Size(62, 20)
        Me.txtMontoDiario.TabIndex = 73
        Me.txtMontoDiario.Tag = "Precio"
        Me.txtMontoDiario.Text = "0"
        Me.txtMontoDiario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMontoDiario.Visible = False
        '
        'lblTotalParcialidad
        '
        Me.lblTotalParcialidad.AutoSize = True
        Me.lblTotalParcialidad.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalParcialidad.Location = New System.Drawing.Point(180, 78)
        Me.lblTotalParcialidad.Name = "lblTotalParcialidad"
        Me.lblTotalParcialidad.Size = New System.Drawing.Size(104, 13)
        Me.lblTotalParcialidad.TabIndex = 70
        Me.lblTotalParcialidad.Text = "Total Parcialidad:"
        Me.lblTotalParcialidad.Visible = False
        '
        'txtTotalParcialidad
        '
        Me.txtTotalParcialidad.Location = New System.Drawing.Point(284, 75)
        Me.txtTotalParcialidad.MaxLength = 20
        Me.txtTotalParcialidad.Name = "txtTotalParcialidad"
        Me.txtTotalParcialidad.Size = New System.Drawing.Size(62, 20)
        Me.txtTotalParcialidad.TabIndex = 71
        Me.txtTotalParcialidad.Tag = "Precio"
        Me.txtTotalParcialidad.Text = "0"
        Me.txtTotalParcialidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalParcialidad.Visible = False
        '
        'txtTotalUnaExhibicion
        '
        Me.txtTotalUnaExhibicion.Location = New System.Drawing.Point(116, 75)
        Me.txtTotalUnaExhibicion.MaxLength = 20
        Me.txtTotalUnaExhibicion.Name = "txtTotalUnaExhibicion"
        Me.txtTotalUnaExhibicion.Size = New System.Drawing.Size(62, 20)
        Me.txtTotalUnaExhibicion.TabIndex = 69
        Me.txtTotalUnaExhibicion.Tag = "Precio"
        Me.txtTotalUnaExhibicion.Text = "0"
        Me.txtTotalUnaExhibicion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalUnaExhibicion.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtTotalJubilacionPensionRetiro)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.txtTotalSeparacionIndemnizacion)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.txtTotalSueldos)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.txtTotalOtroPago)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.txtTotalHorasExtra)
        Me.Panel2.Controls.Add(Me.txtTotalIncapacidad)
        Me.Panel2.Controls.Add(Me.txtTotalISR)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label40)
        Me.Panel2.Controls.Add(Me.lblEstatus)
        Me.Panel2.Controls.Add(Me.lblCantidadLetras)
        Me.Panel2.Controls.Add(Me.txtNetoCobrar)
        Me.Panel2.Controls.Add(Me.txtTotalDeducciones)
        Me.Panel2.Controls.Add(Me.txtTotalPercepciones)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Location = New System.Drawing.Point(14, 554)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1114, 54)
        Me.Panel2.TabIndex = 2
        '
        'txtTotalJubilacionPensionRetiro
        '
        Me.txtTotalJubilacionPensionRetiro.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalJubilacionPensionRetiro.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalJubilacionPensionRetiro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalJubilacionPensionRetiro.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalJubilacionPensionRetiro.Enabled = False
        Me.txtTotalJubilacionPensionRetiro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalJubilacionPensionRetiro.Location = New System.Drawing.Point(304, 34)
        Me.txtTotalJubilacionPensionRetiro.MaxLength = 20
        Me.txtTotalJubilacionPensionRetiro.Name = "txtTotalJubilacionPensionRetiro"
        Me.txtTotalJubilacionPensionRetiro.ReadOnly = True
        Me.txtTotalJubilacionPensionRetiro.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalJubilacionPensionRetiro.TabIndex = 101
        Me.txtTotalJubilacionPensionRetiro.TabStop = False
        Me.txtTotalJubilacionPensionRetiro.Tag = ""
        Me.txtTotalJubilacionPensionRetiro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(117, 33)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(183, 13)
        Me.Label36.TabIndex = 100
        Me.Label36.Text = "Total Jubilacion Pension Retiro:"
        '
        'txtTotalSeparacionIndemnizacion
        '
        Me.txtTotalSeparacionIndemnizacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalSeparacionIndemnizacion.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalSeparacionIndemnizacion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalSeparacionIndemnizacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalSeparacionIndemnizacion.Enabled = False
        Me.txtTotalSeparacionIndemnizacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalSeparacionIndemnizacion.Location = New System.Drawing.Point(305, 20)
        Me.txtTotalSeparacionIndemnizacion.MaxLength = 20
        Me.txtTotalSeparacionIndemnizacion.Name = "txtTotalSeparacionIndemnizacion"
        Me.txtTotalSeparacionIndemnizacion.ReadOnly = True
        Me.txtTotalSeparacionIndemnizacion.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalSeparacionIndemnizacion.TabIndex = 99
        Me.txtTotalSeparacionIndemnizacion.TabStop = False
        Me.txtTotalSeparacionIndemnizacion.Tag = ""
        Me.txtTotalSeparacionIndemnizacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(110, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(191, 13)
        Me.Label35.TabIndex = 98
        Me.Label35.Text = "Total Separacion Indemnizacion:"
        '
        'txtTotalSueldos
        '
        Me.txtTotalSueldos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalSueldos.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalSueldos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalSueldos.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalSueldos.Enabled = False
        Me.txtTotalSueldos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalSueldos.Location = New System.Drawing.Point(305, 7)
        Me.txtTotalSueldos.MaxLength = 20
        Me.txtTotalSueldos.Name = "txtTotalSueldos"
        Me.txtTotalSueldos.ReadOnly = True
        Me.txtTotalSueldos.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalSueldos.TabIndex = 97
        Me.txtTotalSueldos.TabStop = False
        Me.txtTotalSueldos.Tag = ""
        Me.txtTotalSueldos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(215, 7)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(85, 13)
        Me.Label34.TabIndex = 96
        Me.Label34.Text = "Total sueldos:"
        '
        'txtTotalOtroPago
        '
        Me.txtTotalOtroPago.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalOtroPago.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalOtroPago.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalOtroPago.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalOtroPago.Enabled = False
        Me.txtTotalOtroPago.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalOtroPago.Location = New System.Drawing.Point(570, 7)
        Me.txtTotalOtroPago.MaxLength = 20
        Me.txtTotalOtroPago.Name = "txtTotalOtroPago"
        Me.txtTotalOtroPago.ReadOnly = True
        Me.txtTotalOtroPago.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalOtroPago.TabIndex = 95
        Me.txtTotalOtroPago.TabStop = False
        Me.txtTotalOtroPago.Tag = ""
        Me.txtTotalOtroPago.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(464, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 13)
        Me.Label4.TabIndex = 94
        Me.Label4.Text = "Total otro pago:"
        '
        'txtTotalHorasExtra
        '
        Me.txtTotalHorasExtra.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalHorasExtra.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalHorasExtra.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalHorasExtra.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalHorasExtra.Enabled = False
        Me.txtTotalHorasExtra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalHorasExtra.Location = New System.Drawing.Point(774, 19)
        Me.txtTotalHorasExtra.MaxLength = 20
        Me.txtTotalHorasExtra.Name = "txtTotalHorasExtra"
        Me.txtTotalHorasExtra.ReadOnly = True
        Me.txtTotalHorasExtra.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalHorasExtra.TabIndex = 73
        Me.txtTotalHorasExtra.TabStop = False
        Me.txtTotalHorasExtra.Tag = ""
        Me.txtTotalHorasExtra.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalIncapacidad
        '
        Me.txtTotalIncapacidad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalIncapacidad.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalIncapacidad.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalIncapacidad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalIncapacidad.Enabled = False
        Me.txtTotalIncapacidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalIncapacidad.Location = New System.Drawing.Point(774, 5)
        Me.txtTotalIncapacidad.MaxLength = 20
        Me.txtTotalIncapacidad.Name = "txtTotalIncapacidad"
        Me.txtTotalIncapacidad.ReadOnly = True
        Me.txtTotalIncapacidad.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalIncapacidad.TabIndex = 72
        Me.txtTotalIncapacidad.TabStop = False
        Me.txtTotalIncapacidad.Tag = ""
        Me.txtTotalIncapacidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalISR
        '
        Me.txtTotalISR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalISR.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalISR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalISR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalISR.Enabled = False
        Me.txtTotalISR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalISR.Location = New System.Drawing.Point(774, 33)
        Me.txtTotalISR.MaxLength = 20
        Me.txtTotalISR.Name = "txtTotalISR"
        Me.txtTotalISR.ReadOnly = True
        Me.txtTotalISR.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalISR.TabIndex = 71
        Me.txtTotalISR.TabStop = False
        Me.txtTotalISR.Tag = ""
        Me.txtTotalISR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(659, 19)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(109, 13)
        Me.Label25.TabIndex = 44
        Me.Label25.Text = "Total Horas extra:"
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(657, 5)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(111, 13)
        Me.Label24.TabIndex = 43
        Me.Label24.Text = "Total Incapacidad:"
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(738, 33)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(30, 13)
        Me.Label23.TabIndex = 42
        Me.Label23.Text = "ISR:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(8, 26)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(48, 12)
        Me.Label40.TabIndex = 93
        Me.Label40.Text = "Estatus:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEstatus
        '
        Me.lblEstatus.AutoSize = True
        Me.lblEstatus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstatus.Location = New System.Drawing.Point(61, 26)
        Me.lblEstatus.Name = "lblEstatus"
        Me.lblEstatus.Size = New System.Drawing.Size(43, 13)
        Me.lblEstatus.TabIndex = 92
        Me.lblEstatus.Text = "Activa"
        '
        'lblCantidadLetras
        '
        Me.lblCantidadLetras.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCantidadLetras.AutoSize = True
        Me.lblCantidadLetras.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantidadLetras.Location = New System.Drawing.Point(5, 35)
        Me.lblCantidadLetras.Name = "lblCantidadLetras"
        Me.lblCantidadLetras.Size = New System.Drawing.Size(93, 13)
        Me.lblCantidadLetras.TabIndex = 75
        Me.lblCantidadLetras.Text = "Cantidad letras"
        Me.lblCantidadLetras.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNetoCobrar
        '
        Me.txtNetoCobrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNetoCobrar.BackColor = System.Drawing.Color.AliceBlue
        Me.txtNetoCobrar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNetoCobrar.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNetoCobrar.Enabled = False
        Me.txtNetoCobrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNetoCobrar.Location = New System.Drawing.Point(998, 35)
        Me.txtNetoCobrar.MaxLength = 20
        Me.txtNetoCobrar.Name = "txtNetoCobrar"
        Me.txtNetoCobrar.ReadOnly = True
        Me.txtNetoCobrar.Size = New System.Drawing.Size(82, 13)
        Me.txtNetoCobrar.TabIndex = 74
        Me.txtNetoCobrar.TabStop = False
        Me.txtNetoCobrar.Tag = ""
        Me.txtNetoCobrar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalDeducciones
        '
        Me.txtTotalDeducciones.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalDeducciones.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalDeducciones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalDeducciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalDeducciones.Enabled = False
        Me.txtTotalDeducciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDeducciones.Location = New System.Drawing.Point(998, 20)
        Me.txtTotalDeducciones.MaxLength = 20
        Me.txtTotalDeducciones.Name = "txtTotalDeducciones"
        Me.txtTotalDeducciones.ReadOnly = True
        Me.txtTotalDeducciones.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalDeducciones.TabIndex = 70
        Me.txtTotalDeducciones.TabStop = False
        Me.txtTotalDeducciones.Tag = ""
        Me.txtTotalDeducciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalPercepciones
        '
        Me.txtTotalPercepciones.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalPercepciones.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalPercepciones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalPercepciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalPercepciones.Enabled = False
        Me.txtTotalPercepciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalPercepciones.Location = New System.Drawing.Point(998, 5)
        Me.txtTotalPercepciones.MaxLength = 20
        Me.txtTotalPercepciones.Name = "txtTotalPercepciones"
        Me.txtTotalPercepciones.ReadOnly = True
        Me.txtTotalPercepciones.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalPercepciones.TabIndex = 69
        Me.txtTotalPercepciones.TabStop = False
        Me.txtTotalPercepciones.Tag = ""
        Me.txtTotalPercepciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(911, 35)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(82, 13)
        Me.Label26.TabIndex = 45
        Me.Label26.Text = "Neto a pagar:"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(879, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(113, 13)
        Me.Label22.TabIndex = 41
        Me.Label22.Text = "Total Deducciones:"
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(875, 5)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(117, 13)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Total Percepciones:"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 1000
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolTip1.InitialDelay = 10
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.UseAnimation = False
        Me.ToolTip1.UseFading = False
        '
        'txtidNomina
        '
        Me.txtidNomina.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidNomina.Location = New System.Drawing.Point(242, 12)
        Me.txtidNomina.Name = "txtidNomina"
        Me.txtidNomina.ReadOnly = True
        Me.txtidNomina.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidNomina.Size = New System.Drawing.Size(37, 20)
        Me.txtidNomina.TabIndex = 15
        Me.txtidNomina.TabStop = False
        Me.txtidNomina.Tag = "idNomina"
        Me.txtidNomina.Visible = False
        '
        'txtidTipoNomina
        '
        Me.txtidTipoNomina.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidTipoNomina.Location = New System.Drawing.Point(300, 9)
        Me.txtidTipoNomina.Name = "txtidTipoNomina"
        Me.txtidTipoNomina.ReadOnly = True
        Me.txtidTipoNomina.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidTipoNomina.Size = New System.Drawing.Size(37, 20)
        Me.txtidTipoNomina.TabIndex = 16
        Me.txtidTipoNomina.TabStop = False
        Me.txtidTipoNomina.Tag = "idTipoNomina"
        Me.txtidTipoNomina.Visible = False
        '
        'txtTipoRelacion
        '
        Me.txtTipoRelacion.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtTipoRelacion.Location = New System.Drawing.Point(351, 12)
        Me.txtTipoRelacion.Multiline = True
        Me.txtTipoRelacion.Name = "txtTipoRelacion"
        Me.txtTipoRelacion.ReadOnly = True
        Me.txtTipoRelacion.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtTipoRelacion.RootElement.StretchVertically = True
        Me.txtTipoRelacion.Size = New System.Drawing.Size(57, 16)
        Me.txtTipoRelacion.TabIndex = 36
        Me.txtTipoRelacion.TabStop = False
        Me.txtTipoRelacion.Tag = "TipoRelacion"
        Me.txtTipoRelacion.Text = "0"
        Me.txtTipoRelacion.Visible = False
        '
        'frmEditarRecibosNomina33
        '
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1145, 720)
        Me.Controls.Add(Me.txtTipoRelacion)
        Me.Controls.Add(Me.txtidTipoNomina)
        Me.Controls.Add(Me.txtidNomina)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelEncabezado)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.txtidNominaMovimiento)
        Me.Controls.Add(Me.txtidEmpleado)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmEditarRecibosNomina33"
        Me.Text = ""
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnSubcontratacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOtrosPagos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUUID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEncabezado.ResumeLayout(False)
        Me.PanelEncabezado.PerformLayout()
        CType(Me.btnCFDiRelacionados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOrigenRecurso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNombreEmpleado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lblNombreEmpleado.ResumeLayout(False)
        Me.lblNombreEmpleado.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.txtidEmpleado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidNominaMovimiento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgDetalleHorasExtra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregarHorasExtra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgTipoIncapacidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDetalleIncapacidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregarIncapacidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTipoIncapacidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgTipoDeduccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDetalleDeduccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregarDeducciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTipoDeduccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgTipoPercepcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTipoPercepcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDetallePercepcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregarPercepciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.txtidNomina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidTipoNomina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoRelacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnSubcontratacion As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnOtrosPagos As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtUUID As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents PanelEncabezado As Telerik.WinControls.UI.RadPanel
    Friend WithEvents btnCFDiRelacionados As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblOrigenRecurso As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtRfcPatronOrigen As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtDiasPagados As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtSerie As System.Windows.Forms.TextBox
    Friend WithEvents lblNombreEmpleado As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtCodigoEmpleado As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtFolio As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtFecha As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblSeleccione As System.Windows.Forms.Label
    Friend WithEvents cbSerie As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtFechaPago As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtObservaciones As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtFechaFinalPago As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtFechaInicialPago As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LimpiarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EliminarSeleccionadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtidEmpleado As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtidEmpresa As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblIngresoAcumulablePension As System.Windows.Forms.Label
    Friend WithEvents lblTotalUnaExhibicion As System.Windows.Forms.Label
    Friend WithEvents dgDetalleHorasExtra As System.Windows.Forms.DataGridView
    Friend WithEvents clDiasHorasExtra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTipoHorasExtra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clHorasExtra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clImporteHorasExtra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clEliminarHorasExtra As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents btnAgregarHorasExtra As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtImporteHorasExtra As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtHorasExtra As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cbTipoHoras As System.Windows.Forms.ComboBox
    Friend WithEvents txtDiasHorasExtra As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lblClavePercepcion As System.Windows.Forms.Label
    Friend WithEvents dgTipoIncapacidad As System.Windows.Forms.DataGridView
    Friend WithEvents dgDetalleIncapacidad As System.Windows.Forms.DataGridView
    Friend WithEvents clidTipoIncapacidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTipoIncapacidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clConceptoIncapacidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clDiasIncapacidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clImporteIncapacidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clEliminarIncapacidad As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtDiasIncapacidad As System.Windows.Forms.TextBox
    Friend WithEvents btnAgregarIncapacidad As Telerik.WinControls.UI.RadButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtImporteIncapacidad As System.Windows.Forms.TextBox
    Friend WithEvents lblTipoIncapacidad As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtTipoIncapacidad As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents dgTipoDeduccion As System.Windows.Forms.DataGridView
    Friend WithEvents dgDetalleDeduccion As System.Windows.Forms.DataGridView
    Friend WithEvents clidTipoDeduccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTipoDeduccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clClaveDeduccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clImporteDeduccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clObservacionesDeduccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clEliminarDeduccion As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents txtImporteDeduccion As System.Windows.Forms.TextBox
    Friend WithEvents btnAgregarDeducciones As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblTipoDeduccion As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtTipoDeduccion As System.Windows.Forms.TextBox
    Friend WithEvents dgTipoPercepcion As System.Windows.Forms.DataGridView
    Friend WithEvents txtTipoPercepcion As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtImporteGravadoPercepcion As System.Windows.Forms.TextBox
    Friend WithEvents lblTipoPercepcion As Telerik.WinControls.UI.RadLabel
    Friend WithEvents dgDetallePercepcion As System.Windows.Forms.DataGridView
    Friend WithEvents clidTipoPercepcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTipoPercepcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clClavePercepcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clObservacionesPercepcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clValorMercado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecioAlOtorgarse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTotalPagado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clNumAnosServicio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clUltimoSueldoMensOrd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIngresoAcumulable As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIngresoNoAcumulable As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTotalUnaExhibicion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTotalParcialidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clMontoDiario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIngresoAcumulablePension As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIngresoNoAcumulablePension As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clEliminarPercepcion As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents btnAgregarPercepciones As Telerik.WinControls.UI.RadButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtImporteExentoPercepcion As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtClaveDeduccion As System.Windows.Forms.TextBox
    Friend WithEvents txtClavePercepcion As System.Windows.Forms.TextBox
    Friend WithEvents lblPrecioAlOtorgarse As System.Windows.Forms.Label
    Friend WithEvents txtPrecioAlOtorgarse As System.Windows.Forms.TextBox
    Friend WithEvents lblValorMercado As System.Windows.Forms.Label
    Friend WithEvents txtValorMercado As System.Windows.Forms.TextBox
    Friend WithEvents lblIngresoNoAcumulable As System.Windows.Forms.Label
    Friend WithEvents txtIngresoNoAcumulable As System.Windows.Forms.TextBox
    Friend WithEvents lblIngresoAcumulable As System.Windows.Forms.Label
    Friend WithEvents txtIngresoAcumulable As System.Windows.Forms.TextBox
    Friend WithEvents lblUltimoSueldoMensOrd As System.Windows.Forms.Label
    Friend WithEvents txtUltimoSueldoMensOrd As System.Windows.Forms.TextBox
    Friend WithEvents lblNumAnosServicios As System.Windows.Forms.Label
    Friend WithEvents txtNumAnosServicios As System.Windows.Forms.TextBox
    Friend WithEvents lblTotalPagado As System.Windows.Forms.Label
    Friend WithEvents txtTotalPagado As System.Windows.Forms.TextBox
    Friend WithEvents lblIngresoNoAcumulablePension As System.Windows.Forms.Label
    Friend WithEvents txtIngresoNoAcumulablePension As System.Windows.Forms.TextBox
    Friend WithEvents txtIngresoAcumulablePension As System.Windows.Forms.TextBox
    Friend WithEvents lblMontoDiario As System.Windows.Forms.Label
    Friend WithEvents txtMontoDiario As System.Windows.Forms.TextBox
    Friend WithEvents lblTotalParcialidad As System.Windows.Forms.Label
    Friend WithEvents txtTotalParcialidad As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalUnaExhibicion As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtTotalJubilacionPensionRetiro As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtTotalSeparacionIndemnizacion As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtTotalSueldos As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtTotalOtroPago As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTotalHorasExtra As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalIncapacidad As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalISR As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents lblEstatus As System.Windows.Forms.Label
    Friend WithEvents lblCantidadLetras As System.Windows.Forms.Label
    Friend WithEvents txtNetoCobrar As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalDeducciones As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalPercepciones As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtidNomina As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtidTipoNomina As Telerik.WinControls.UI.RadTextBox
End Class
