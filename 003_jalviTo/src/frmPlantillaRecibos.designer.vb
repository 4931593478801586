Partial Class frmPlantillaRecibos
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlantillaRecibos))
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.PanelEncabezado = New Telerik.WinControls.UI.RadPanel()
        Me.txtNombrePlantilla = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidPlantillaRecibo = New Telerik.WinControls.UI.RadTextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblClavePercepcion = New System.Windows.Forms.Label()
        Me.dgTipoDeduccion = New System.Windows.Forms.DataGridView()
        Me.txtImporteGravadoDeduccion = New System.Windows.Forms.TextBox()
        Me.btnAgregarDeducciones = New Telerik.WinControls.UI.RadButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtImporteExentoDeduccion = New System.Windows.Forms.TextBox()
        Me.lblTipoDeduccion = New Telerik.WinControls.UI.RadLabel()
        Me.txtTipoDeduccion = New System.Windows.Forms.TextBox()
        Me.dgTipoPercepcion = New System.Windows.Forms.DataGridView()
        Me.txtTipoPercepcion = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtImporteGravadoPercepcion = New System.Windows.Forms.TextBox()
        Me.lblTipoPercepcion = New Telerik.WinControls.UI.RadLabel()
        Me.btnAgregarPercepciones = New Telerik.WinControls.UI.RadButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtImporteExentoPercepcion = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dgDetalleDeduccion = New System.Windows.Forms.DataGridView()
        Me.clidTipoDeduccion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clTipoDeduccion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clClaveDeduccion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clConceptoDeduccion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clImporteDeduccionGravado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clImporteDeduccionExento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clEliminarDeduccion = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.dgDetallePercepcion = New System.Windows.Forms.DataGridView()
        Me.clidTipoPercepcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clTipoPercepcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clClavePercepcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clConceptoPercepcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clImportePercepcionGravado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clImportePercepcionExento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clEliminarPercepcion = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.txtClaveDeduccion = New System.Windows.Forms.TextBox()
        Me.txtClavePercepcion = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtTotalPercepciones = New System.Windows.Forms.TextBox()
        Me.txtTotalDeducciones = New System.Windows.Forms.TextBox()
        Me.txtTotalISR = New System.Windows.Forms.TextBox()
        Me.txtNetoCobrar = New System.Windows.Forms.TextBox()
        Me.lblCantidadLetras = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtTotalOtroPago = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dgTipoOtroPago = New System.Windows.Forms.DataGridView()
        Me.dgDetalleOtroPago = New System.Windows.Forms.DataGridView()
        Me.clidNominaOtroPago = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clTipoOtroPago = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clClaveOtroPago = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clConceptoOtroPago = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clImporteOtroPago = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clSubsidioCausado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clEliminarOtroPago = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.txtImporteOtroPago = New System.Windows.Forms.TextBox()
        Me.txtTipoOtroPago = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtClaveOtroPago = New System.Windows.Forms.TextBox()
        Me.lblTipoOtroPago = New Telerik.WinControls.UI.RadLabel()
        Me.btnAgregarOtroPago = New Telerik.WinControls.UI.RadButton()
        Me.lblSubsidioCausado = New System.Windows.Forms.Label()
        Me.txtSubsidioCausado = New System.Windows.Forms.TextBox()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEncabezado.SuspendLayout()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidPlantillaRecibo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.dgTipoDeduccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregarDeducciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTipoDeduccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgTipoPercepcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTipoPercepcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregarPercepciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDetalleDeduccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDetallePercepcion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.dgTipoOtroPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDetalleOtroPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTipoOtroPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregarOtroPago, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnEliminar)
        Me.RadPanelBar3.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar3.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar3.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 528)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Size = New System.Drawing.Size(1136, 89)
        Me.RadPanelBar3.TabIndex = 3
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
        Me.btnCerrar.Location = New System.Drawing.Point(1044, 41)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 7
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
        Me.btnEliminar.Location = New System.Drawing.Point(962, 41)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEliminar.Size = New System.Drawing.Size(76, 35)
        Me.btnEliminar.TabIndex = 8
        Me.btnEliminar.Text = "&Eliminar"
        Me.btnEliminar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(878, 41)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Size = New System.Drawing.Size(80, 35)
        Me.btnGuardar.TabIndex = 2
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLimpiar.Image = My.Resources.Resources.Nueva_Factura
        Me.btnLimpiar.Location = New System.Drawing.Point(792, 41)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLimpiar.Size = New System.Drawing.Size(80, 35)
        Me.btnLimpiar.TabIndex = 1
        Me.btnLimpiar.Text = "&Nueva"
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.Location = New System.Drawing.Point(706, 41)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Size = New System.Drawing.Size(80, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Plantillas de recibos de nómina"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Selected = True
        Me.RadPanelBarGroupElement3.Text = "Plantillas de recibos de nómina"
        '
        'PanelEncabezado
        '
        Me.PanelEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelEncabezado.Controls.Add(Me.txtNombrePlantilla)
        Me.PanelEncabezado.Controls.Add(Me.Label2)
        Me.PanelEncabezado.ForeColor = System.Drawing.Color.MidnightBlue
        Me.PanelEncabezado.Location = New System.Drawing.Point(14, 35)
        Me.PanelEncabezado.Name = "PanelEncabezado"
        Me.PanelEncabezado.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.PanelEncabezado.Size = New System.Drawing.Size(1113, 31)
        Me.PanelEncabezado.TabIndex = 0
        '
        'txtNombrePlantilla
        '
        Me.txtNombrePlantilla.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombrePlantilla.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombrePlantilla.Location = New System.Drawing.Point(250, 6)
        Me.txtNombrePlantilla.MaxLength = 25
        Me.txtNombrePlantilla.Name = "txtNombrePlantilla"
        Me.txtNombrePlantilla.Size = New System.Drawing.Size(467, 20)
        Me.txtNombrePlantilla.TabIndex = 17
        Me.txtNombrePlantilla.Tag = "NombrePlantilla"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(233, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Descripción de la plantilla para el recibo:"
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
        'txtidPlantillaRecibo
        '
        Me.txtidPlantillaRecibo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidPlantillaRecibo.Location = New System.Drawing.Point(6, 11)
        Me.txtidPlantillaRecibo.Name = "txtidPlantillaRecibo"
        Me.txtidPlantillaRecibo.ReadOnly = True
        Me.txtidPlantillaRecibo.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidPlantillaRecibo.Size = New System.Drawing.Size(55, 20)
        Me.txtidPlantillaRecibo.TabIndex = 4
        Me.txtidPlantillaRecibo.TabStop = False
        Me.txtidPlantillaRecibo.Tag = "idPlantillaRecibo"
        Me.txtidPlantillaRecibo.Visible = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.lblClavePercepcion)
        Me.Panel1.Controls.Add(Me.dgTipoDeduccion)
        Me.Panel1.Controls.Add(Me.txtImporteGravadoDeduccion)
        Me.Panel1.Controls.Add(Me.btnAgregarDeducciones)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.txtImporteExentoDeduccion)
        Me.Panel1.Controls.Add(Me.lblTipoDeduccion)
        Me.Panel1.Controls.Add(Me.txtTipoDeduccion)
        Me.Panel1.Controls.Add(Me.dgTipoPercepcion)
        Me.Panel1.Controls.Add(Me.txtTipoPercepcion)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtImporteGravadoPercepcion)
        Me.Panel1.Controls.Add(Me.lblTipoPercepcion)
        Me.Panel1.Controls.Add(Me.btnAgregarPercepciones)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtImporteExentoPercepcion)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.dgDetalleDeduccion)
        Me.Panel1.Controls.Add(Me.dgDetallePercepcion)
        Me.Panel1.Controls.Add(Me.txtClaveDeduccion)
        Me.Panel1.Controls.Add(Me.txtClavePercepcion)
        Me.Panel1.Location = New System.Drawing.Point(14, 70)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1112, 200)
        Me.Panel1.TabIndex = 1
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(547, 34)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(101, 13)
        Me.Label28.TabIndex = 16
        Me.Label28.Text = "Clave deducción:"
        '
        'lblClavePercepcion
        '
        Me.lblClavePercepcion.AutoSize = True
        Me.lblClavePercepcion.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClavePercepcion.Location = New System.Drawing.Point(7, 34)
        Me.lblClavePercepcion.Name = "lblClavePercepcion"
        Me.lblClavePercepcion.Size = New System.Drawing.Size(106, 13)
        Me.lblClavePercepcion.TabIndex = 4
        Me.lblClavePercepcion.Text = "Clave percepción:"
        '
        'dgTipoDeduccion
        '
        Me.dgTipoDeduccion.AllowUserToAddRows = False
        Me.dgTipoDeduccion.AllowUserToDeleteRows = False
        Me.dgTipoDeduccion.AllowUserToOrderColumns = True
        Me.dgTipoDeduccion.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.White
        Me.dgTipoDeduccion.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.dgTipoDeduccion.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTipoDeduccion.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.dgTipoDeduccion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgTipoDeduccion.DefaultCellStyle = DataGridViewCellStyle22
        Me.dgTipoDeduccion.Location = New System.Drawing.Point(704, 5)
        Me.dgTipoDeduccion.MultiSelect = False
        Me.dgTipoDeduccion.Name = "dgTipoDeduccion"
        Me.dgTipoDeduccion.ReadOnly = True
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTipoDeduccion.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.dgTipoDeduccion.RowHeadersVisible = False
        Me.dgTipoDeduccion.RowTemplate.Height = 24
        Me.dgTipoDeduccion.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTipoDeduccion.Size = New System.Drawing.Size(366, 190)
        Me.dgTipoDeduccion.TabIndex = 14
        Me.dgTipoDeduccion.Visible = False
        '
        'txtImporteGravadoDeduccion
        '
        Me.txtImporteGravadoDeduccion.Location = New System.Drawing.Point(652, 56)
        Me.txtImporteGravadoDeduccion.MaxLength = 20
        Me.txtImporteGravadoDeduccion.Name = "txtImporteGravadoDeduccion"
        Me.txtImporteGravadoDeduccion.Size = New System.Drawing.Size(93, 20)
        Me.txtImporteGravadoDeduccion.TabIndex = 19
        Me.txtImporteGravadoDeduccion.Tag = "Precio"
        Me.txtImporteGravadoDeduccion.Text = "0"
        Me.txtImporteGravadoDeduccion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnAgregarDeducciones
        '
        Me.btnAgregarDeducciones.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregarDeducciones.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregarDeducciones.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarDeducciones.Image = My.Resources.Resources.Add
        Me.btnAgregarDeducciones.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAgregarDeducciones.Location = New System.Drawing.Point(751, 52)
        Me.btnAgregarDeducciones.Name = "btnAgregarDeducciones"
        Me.btnAgregarDeducciones.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarDeducciones.Size = New System.Drawing.Size(33, 30)
        Me.btnAgregarDeducciones.TabIndex = 22
        Me.btnAgregarDeducciones.TabStop = False
        Me.btnAgregarDeducciones.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(761, 59)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Importe exento:"
        Me.Label10.Visible = False
        '
        'txtImporteExentoDeduccion
        '
        Me.txtImporteExentoDeduccion.Location = New System.Drawing.Point(865, 56)
        Me.txtImporteExentoDeduccion.MaxLength = 20
        Me.txtImporteExentoDeduccion.Name = "txtImporteExentoDeduccion"
        Me.txtImporteExentoDeduccion.Size = New System.Drawing.Size(93, 20)
        Me.txtImporteExentoDeduccion.TabIndex = 21
        Me.txtImporteExentoDeduccion.Tag = "Precio"
        Me.txtImporteExentoDeduccion.Text = "0"
        Me.txtImporteExentoDeduccion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtImporteExentoDeduccion.Visible = False
        '
        'lblTipoDeduccion
        '
        Me.lblTipoDeduccion.AutoScroll = True
        Me.lblTipoDeduccion.AutoSize = False
        Me.lblTipoDeduccion.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTipoDeduccion.Location = New System.Drawing.Point(701, 5)
        Me.lblTipoDeduccion.Name = "lblTipoDeduccion"
        Me.lblTipoDeduccion.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTipoDeduccion.RootElement.StretchHorizontally = True
        Me.lblTipoDeduccion.RootElement.StretchVertically = True
        Me.lblTipoDeduccion.Size = New System.Drawing.Size(405, 20)
        Me.lblTipoDeduccion.TabIndex = 15
        '
        'txtTipoDeduccion
        '
        Me.txtTipoDeduccion.AcceptsReturn = True
        Me.txtTipoDeduccion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipoDeduccion.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoDeduccion.Location = New System.Drawing.Point(652, 5)
        Me.txtTipoDeduccion.MaxLength = 3
        Me.txtTipoDeduccion.Name = "txtTipoDeduccion"
        Me.txtTipoDeduccion.Size = New System.Drawing.Size(43, 20)
        Me.txtTipoDeduccion.TabIndex = 13
        Me.txtTipoDeduccion.Tag = "TipoDeduccion"
        Me.txtTipoDeduccion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dgTipoPercepcion
        '
        Me.dgTipoPercepcion.AllowUserToAddRows = False
        Me.dgTipoPercepcion.AllowUserToDeleteRows = False
        Me.dgTipoPercepcion.AllowUserToOrderColumns = True
        Me.dgTipoPercepcion.AllowUserToResizeRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.White
        Me.dgTipoPercepcion.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.dgTipoPercepcion.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTipoPercepcion.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.dgTipoPercepcion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgTipoPercepcion.DefaultCellStyle = DataGridViewCellStyle25
        Me.dgTipoPercepcion.Location = New System.Drawing.Point(171, 5)
        Me.dgTipoPercepcion.MultiSelect = False
        Me.dgTipoPercepcion.Name = "dgTipoPercepcion"
        Me.dgTipoPercepcion.ReadOnly = True
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTipoPercepcion.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.dgTipoPercepcion.RowHeadersVisible = False
        Me.dgTipoPercepcion.RowTemplate.Height = 24
        Me.dgTipoPercepcion.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTipoPercepcion.Size = New System.Drawing.Size(370, 190)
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
        Me.txtTipoPercepcion.Size = New System.Drawing.Size(47, 20)
        Me.txtTipoPercepcion.TabIndex = 1
        Me.txtTipoPercepcion.Tag = "TipoPercepcion"
        Me.txtTipoPercepcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Tipo percepción:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Importe gravado:"
        '
        'txtImporteGravadoPercepcion
        '
        Me.txtImporteGravadoPercepcion.Location = New System.Drawing.Point(116, 56)
        Me.txtImporteGravadoPercepcion.MaxLength = 20
        Me.txtImporteGravadoPercepcion.Name = "txtImporteGravadoPercepcion"
        Me.txtImporteGravadoPercepcion.Size = New System.Drawing.Size(93, 20)
        Me.txtImporteGravadoPercepcion.TabIndex = 7
        Me.txtImporteGravadoPercepcion.Tag = "Precio"
        Me.txtImporteGravadoPercepcion.Text = "0"
        Me.txtImporteGravadoPercepcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTipoPercepcion
        '
        Me.lblTipoPercepcion.AutoScroll = True
        Me.lblTipoPercepcion.AutoSize = False
        Me.lblTipoPercepcion.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTipoPercepcion.Location = New System.Drawing.Point(168, 5)
        Me.lblTipoPercepcion.Name = "lblTipoPercepcion"
        Me.lblTipoPercepcion.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTipoPercepcion.RootElement.StretchHorizontally = True
        Me.lblTipoPercepcion.RootElement.StretchVertically = True
        Me.lblTipoPercepcion.Size = New System.Drawing.Size(378, 20)
        Me.lblTipoPercepcion.TabIndex = 3
        '
        'btnAgregarPercepciones
        '
        Me.btnAgregarPercepciones.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregarPercepciones.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregarPercepciones.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarPercepciones.Image = My.Resources.Resources.Add
        Me.btnAgregarPercepciones.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAgregarPercepciones.Location = New System.Drawing.Point(429, 53)
        Me.btnAgregarPercepciones.Name = "btnAgregarPercepciones"
        Me.btnAgregarPercepciones.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarPercepciones.Size = New System.Drawing.Size(33, 30)
        Me.btnAgregarPercepciones.TabIndex = 10
        Me.btnAgregarPercepciones.TabStop = False
        Me.btnAgregarPercepciones.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(226, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Importe exento:"
        '
        'txtImporteExentoPercepcion
        '
        Me.txtImporteExentoPercepcion.Location = New System.Drawing.Point(330, 56)
        Me.txtImporteExentoPercepcion.MaxLength = 20
        Me.txtImporteExentoPercepcion.Name = "txtImporteExentoPercepcion"
        Me.txtImporteExentoPercepcion.Size = New System.Drawing.Size(93, 20)
        Me.txtImporteExentoPercepcion.TabIndex = 9
        Me.txtImporteExentoPercepcion.Tag = "Precio"
        Me.txtImporteExentoPercepcion.Text = "0"
        Me.txtImporteExentoPercepcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(590, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Importe:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(555, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Tipo deducción:"
        '
        'dgDetalleDeduccion
        '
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
        Me.dgDetalleDeduccion.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidTipoDeduccion, Me.clTipoDeduccion, Me.clClaveDeduccion, Me.clConceptoDeduccion, Me.clImporteDeduccionGravado, Me.clImporteDeduccionExento, Me.clEliminarDeduccion})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDetalleDeduccion.DefaultCellStyle = DataGridViewCellStyle14
        Me.dgDetalleDeduccion.Location = New System.Drawing.Point(579, 82)
        Me.dgDetalleDeduccion.Name = "dgDetalleDeduccion"
        Me.dgDetalleDeduccion.ReadOnly = True
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalleDeduccion.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.dgDetalleDeduccion.RowHeadersVisible = False
        Me.dgDetalleDeduccion.RowTemplate.Height = 24
        Me.dgDetalleDeduccion.Size = New System.Drawing.Size(491, 113)
        Me.dgDetalleDeduccion.TabIndex = 23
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
        '
        'clConceptoDeduccion
        '
        Me.clConceptoDeduccion.HeaderText = "Concepto"
        Me.clConceptoDeduccion.Name = "clConceptoDeduccion"
        Me.clConceptoDeduccion.ReadOnly = True
        Me.clConceptoDeduccion.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clConceptoDeduccion.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clConceptoDeduccion.Width = 120
        '
        'clImporteDeduccionGravado
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "c2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.clImporteDeduccionGravado.DefaultCellStyle = DataGridViewCellStyle16
        Me.clImporteDeduccionGravado.HeaderText = "Importe Gravado"
        Me.clImporteDeduccionGravado.Name = "clImporteDeduccionGravado"
        Me.clImporteDeduccionGravado.ReadOnly = True
        Me.clImporteDeduccionGravado.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clImporteDeduccionGravado.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clImporteDeduccionGravado.Width = 70
        '
        'clImporteDeduccionExento
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "c2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.clImporteDeduccionExento.DefaultCellStyle = DataGridViewCellStyle17
        Me.clImporteDeduccionExento.HeaderText = "Importe Exento"
        Me.clImporteDeduccionExento.Name = "clImporteDeduccionExento"
        Me.clImporteDeduccionExento.ReadOnly = True
        Me.clImporteDeduccionExento.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clImporteDeduccionExento.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clImporteDeduccionExento.Width = 70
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
        'dgDetallePercepcion
        '
        Me.dgDetallePercepcion.AllowUserToAddRows = False
        Me.dgDetallePercepcion.AllowUserToDeleteRows = False
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.White
        Me.dgDetallePercepcion.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle18
        Me.dgDetallePercepcion.BackgroundColor = System.Drawing.Color.White
        Me.dgDetallePercepcion.CausesValidation = False
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetallePercepcion.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.dgDetallePercepcion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDetallePercepcion.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidTipoPercepcion, Me.clTipoPercepcion, Me.clClavePercepcion, Me.clConceptoPercepcion, Me.clImportePercepcionGravado, Me.clImportePercepcionExento, Me.clEliminarPercepcion})
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDetallePercepcion.DefaultCellStyle = DataGridViewCellStyle20
        Me.dgDetallePercepcion.Location = New System.Drawing.Point(6, 82)
        Me.dgDetallePercepcion.Name = "dgDetallePercepcion"
        Me.dgDetallePercepcion.ReadOnly = True
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetallePercepcion.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgDetallePercepcion.RowHeadersVisible = False
        Me.dgDetallePercepcion.RowTemplate.Height = 24
        Me.dgDetallePercepcion.Size = New System.Drawing.Size(536, 113)
        Me.dgDetallePercepcion.TabIndex = 11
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "c2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.clImportePercepcionGravado.DefaultCellStyle = DataGridViewCellStyle2
        Me.clImportePercepcionGravado.HeaderText = "Importe Gravado"
        Me.clImportePercepcionGravado.Name = "clImportePercepcionGravado"
        Me.clImportePercepcionGravado.ReadOnly = True
        Me.clImportePercepcionGravado.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clImportePercepcionGravado.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clImportePercepcionGravado.Width = 70
        '
        'clImportePercepcionExento
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "c2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.clImportePercepcionExento.DefaultCellStyle = DataGridViewCellStyle3
        Me.clImportePercepcionExento.HeaderText = "Importe Exento"
        Me.clImportePercepcionExento.Name = "clImportePercepcionExento"
        Me.clImportePercepcionExento.ReadOnly = True
        Me.clImportePercepcionExento.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clImportePercepcionExento.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clImportePercepcionExento.Width = 70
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
        'txtClaveDeduccion
        '
        Me.txtClaveDeduccion.AcceptsReturn = True
        Me.txtClaveDeduccion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtClaveDeduccion.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClaveDeduccion.Location = New System.Drawing.Point(652, 30)
        Me.txtClaveDeduccion.MaxLength = 15
        Me.txtClaveDeduccion.Name = "txtClaveDeduccion"
        Me.txtClaveDeduccion.Size = New System.Drawing.Size(189, 20)
        Me.txtClaveDeduccion.TabIndex = 17
        Me.txtClaveDeduccion.Tag = "ClaveDeduccion"
        '
        'txtClavePercepcion
        '
        Me.txtClavePercepcion.AcceptsReturn = True
        Me.txtClavePercepcion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtClavePercepcion.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClavePercepcion.Location = New System.Drawing.Point(116, 30)
        Me.txtClavePercepcion.MaxLength = 15
        Me.txtClavePercepcion.Name = "txtClavePercepcion"
        Me.txtClavePercepcion.Size = New System.Drawing.Size(189, 20)
        Me.txtClavePercepcion.TabIndex = 5
        Me.txtClavePercepcion.Tag = "ClavePercepcion"
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(860, 1)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(117, 13)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Total Percepciones:"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(864, 17)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(113, 13)
        Me.Label22.TabIndex = 41
        Me.Label22.Text = "Total Deducciones:"
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(687, 24)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(30, 13)
        Me.Label23.TabIndex = 42
        Me.Label23.Text = "ISR:"
        Me.Label23.Visible = False
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(895, 34)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(82, 13)
        Me.Label26.TabIndex = 45
        Me.Label26.Text = "Neto a pagar:"
        '
        'txtTotalPercepciones
        '
        Me.txtTotalPercepciones.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalPercepciones.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalPercepciones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalPercepciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalPercepciones.Enabled = False
        Me.txtTotalPercepciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalPercepciones.Location = New System.Drawing.Point(1027, 1)
        Me.txtTotalPercepciones.MaxLength = 20
        Me.txtTotalPercepciones.Name = "txtTotalPercepciones"
        Me.txtTotalPercepciones.ReadOnly = True
        Me.txtTotalPercepciones.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalPercepciones.TabIndex = 69
        Me.txtTotalPercepciones.TabStop = False
        Me.txtTotalPercepciones.Tag = ""
        Me.txtTotalPercepciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalDeducciones
        '
        Me.txtTotalDeducciones.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalDeducciones.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalDeducciones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalDeducciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalDeducciones.Enabled = False
        Me.txtTotalDeducciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDeducciones.Location = New System.Drawing.Point(1027, 17)
        Me.txtTotalDeducciones.MaxLength = 20
        Me.txtTotalDeducciones.Name = "txtTotalDeducciones"
        Me.txtTotalDeducciones.ReadOnly = True
        Me.txtTotalDeducciones.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalDeducciones.TabIndex = 70
        Me.txtTotalDeducciones.TabStop = False
        Me.txtTotalDeducciones.Tag = ""
        Me.txtTotalDeducciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalISR
        '
        Me.txtTotalISR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalISR.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalISR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalISR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalISR.Enabled = False
        Me.txtTotalISR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalISR.Location = New System.Drawing.Point(723, 24)
        Me.txtTotalISR.MaxLength = 20
        Me.txtTotalISR.Name = "txtTotalISR"
        Me.txtTotalISR.ReadOnly = True
        Me.txtTotalISR.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalISR.TabIndex = 71
        Me.txtTotalISR.TabStop = False
        Me.txtTotalISR.Tag = ""
        Me.txtTotalISR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalISR.Visible = False
        '
        'txtNetoCobrar
        '
        Me.txtNetoCobrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNetoCobrar.BackColor = System.Drawing.Color.AliceBlue
        Me.txtNetoCobrar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNetoCobrar.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNetoCobrar.Enabled = False
        Me.txtNetoCobrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNetoCobrar.Location = New System.Drawing.Point(1027, 34)
        Me.txtNetoCobrar.MaxLength = 20
        Me.txtNetoCobrar.Name = "txtNetoCobrar"
        Me.txtNetoCobrar.ReadOnly = True
        Me.txtNetoCobrar.Size = New System.Drawing.Size(82, 13)
        Me.txtNetoCobrar.TabIndex = 74
        Me.txtNetoCobrar.TabStop = False
        Me.txtNetoCobrar.Tag = ""
        Me.txtNetoCobrar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCantidadLetras
        '
        Me.lblCantidadLetras.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCantidadLetras.AutoSize = True
        Me.lblCantidadLetras.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantidadLetras.Location = New System.Drawing.Point(5, 34)
        Me.lblCantidadLetras.Name = "lblCantidadLetras"
        Me.lblCantidadLetras.Size = New System.Drawing.Size(93, 13)
        Me.lblCantidadLetras.TabIndex = 75
        Me.lblCantidadLetras.Text = "Cantidad letras"
        Me.lblCantidadLetras.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtTotalOtroPago)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.lblCantidadLetras)
        Me.Panel2.Controls.Add(Me.txtNetoCobrar)
        Me.Panel2.Controls.Add(Me.txtTotalISR)
        Me.Panel2.Controls.Add(Me.txtTotalDeducciones)
        Me.Panel2.Controls.Add(Me.txtTotalPercepciones)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Location = New System.Drawing.Point(14, 474)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1112, 53)
        Me.Panel2.TabIndex = 2
        '
        'txtTotalOtroPago
        '
        Me.txtTotalOtroPago.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalOtroPago.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalOtroPago.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalOtroPago.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalOtroPago.Enabled = False
        Me.txtTotalOtroPago.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalOtroPago.Location = New System.Drawing.Point(726, 8)
        Me.txtTotalOtroPago.MaxLength = 20
        Me.txtTotalOtroPago.Name = "txtTotalOtroPago"
        Me.txtTotalOtroPago.ReadOnly = True
        Me.txtTotalOtroPago.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalOtroPago.TabIndex = 97
        Me.txtTotalOtroPago.TabStop = False
        Me.txtTotalOtroPago.Tag = ""
        Me.txtTotalOtroPago.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(620, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 13)
        Me.Label4.TabIndex = 96
        Me.Label4.Text = "Total otro pago:"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.dgTipoOtroPago)
        Me.Panel3.Controls.Add(Me.dgDetalleOtroPago)
        Me.Panel3.Controls.Add(Me.txtImporteOtroPago)
        Me.Panel3.Controls.Add(Me.txtTipoOtroPago)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.txtClaveOtroPago)
        Me.Panel3.Controls.Add(Me.lblTipoOtroPago)
        Me.Panel3.Controls.Add(Me.btnAgregarOtroPago)
        Me.Panel3.Controls.Add(Me.lblSubsidioCausado)
        Me.Panel3.Controls.Add(Me.txtSubsidioCausado)
        Me.Panel3.Location = New System.Drawing.Point(14, 273)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1112, 168)
        Me.Panel3.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 13)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Clave otro pago:"
        '
        'dgTipoOtroPago
        '
        Me.dgTipoOtroPago.AllowUserToAddRows = False
        Me.dgTipoOtroPago.AllowUserToDeleteRows = False
        Me.dgTipoOtroPago.AllowUserToOrderColumns = True
        Me.dgTipoOtroPago.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        Me.dgTipoOtroPago.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgTipoOtroPago.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTipoOtroPago.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgTipoOtroPago.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgTipoOtroPago.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgTipoOtroPago.Location = New System.Drawing.Point(172, 67)
        Me.dgTipoOtroPago.MultiSelect = False
        Me.dgTipoOtroPago.Name = "dgTipoOtroPago"
        Me.dgTipoOtroPago.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTipoOtroPago.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgTipoOtroPago.RowHeadersVisible = False
        Me.dgTipoOtroPago.RowTemplate.Height = 24
        Me.dgTipoOtroPago.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTipoOtroPago.Size = New System.Drawing.Size(398, 99)
        Me.dgTipoOtroPago.TabIndex = 32
        Me.dgTipoOtroPago.Visible = False
        '
        'dgDetalleOtroPago
        '
        Me.dgDetalleOtroPago.AllowDrop = True
        Me.dgDetalleOtroPago.AllowUserToAddRows = False
        Me.dgDetalleOtroPago.AllowUserToDeleteRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        Me.dgDetalleOtroPago.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.dgDetalleOtroPago.BackgroundColor = System.Drawing.Color.White
        Me.dgDetalleOtroPago.CausesValidation = False
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalleOtroPago.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.dgDetalleOtroPago.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDetalleOtroPago.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidNominaOtroPago, Me.clTipoOtroPago, Me.clClaveOtroPago, Me.clConceptoOtroPago, Me.clImporteOtroPago, Me.clSubsidioCausado, Me.clEliminarOtroPago})
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDetalleOtroPago.DefaultCellStyle = DataGridViewCellStyle27
        Me.dgDetalleOtroPago.Location = New System.Drawing.Point(3, 76)
        Me.dgDetalleOtroPago.Name = "dgDetalleOtroPago"
        Me.dgDetalleOtroPago.ReadOnly = True
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalleOtroPago.RowHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.dgDetalleOtroPago.RowHeadersVisible = False
        Me.dgDetalleOtroPago.RowTemplate.Height = 24
        Me.dgDetalleOtroPago.Size = New System.Drawing.Size(567, 89)
        Me.dgDetalleOtroPago.TabIndex = 39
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
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "c2"
        DataGridViewCellStyle29.NullValue = Nothing
        Me.clImporteOtroPago.DefaultCellStyle = DataGridViewCellStyle29
        Me.clImporteOtroPago.HeaderText = "Importe"
        Me.clImporteOtroPago.Name = "clImporteOtroPago"
        Me.clImporteOtroPago.ReadOnly = True
        Me.clImporteOtroPago.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clImporteOtroPago.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clImporteOtroPago.Width = 70
        '
        'clSubsidioCausado
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Format = "c2"
        Me.clSubsidioCausado.DefaultCellStyle = DataGridViewCellStyle30
        Me.clSubsidioCausado.HeaderText = "SubsidioCausado"
        Me.clSubsidioCausado.Name = "clSubsidioCausado"
        Me.clSubsidioCausado.ReadOnly = True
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
        Me.txtImporteOtroPago.Location = New System.Drawing.Point(117, 47)
        Me.txtImporteOtroPago.MaxLength = 20
        Me.txtImporteOtroPago.Name = "txtImporteOtroPago"
        Me.txtImporteOtroPago.Size = New System.Drawing.Size(80, 20)
        Me.txtImporteOtroPago.TabIndex = 37
        Me.txtImporteOtroPago.Tag = "Precio"
        Me.txtImporteOtroPago.Text = "0"
        Me.txtImporteOtroPago.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTipoOtroPago
        '
        Me.txtTipoOtroPago.AcceptsReturn = True
        Me.txtTipoOtroPago.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipoOtroPago.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoOtroPago.Location = New System.Drawing.Point(116, 2)
        Me.txtTipoOtroPago.MaxLength = 3
        Me.txtTipoOtroPago.Name = "txtTipoOtroPago"
        Me.txtTipoOtroPago.Size = New System.Drawing.Size(47, 20)
        Me.txtTipoOtroPago.TabIndex = 31
        Me.txtTipoOtroPago.Tag = "TipoDeduccion"
        Me.txtTipoOtroPago.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(53, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Importe:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(18, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(92, 13)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Tipo otro pago:"
        '
        'txtClaveOtroPago
        '
        Me.txtClaveOtroPago.AcceptsReturn = True
        Me.txtClaveOtroPago.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtClaveOtroPago.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClaveOtroPago.Location = New System.Drawing.Point(116, 23)
        Me.txtClaveOtroPago.MaxLength = 15
        Me.txtClaveOtroPago.Name = "txtClaveOtroPago"
        Me.txtClaveOtroPago.Size = New System.Drawing.Size(175, 20)
        Me.txtClaveOtroPago.TabIndex = 35
        Me.txtClaveOtroPago.Tag = "ClaveDeduccion"
        '
        'lblTipoOtroPago
        '
        Me.lblTipoOtroPago.AutoScroll = True
        Me.lblTipoOtroPago.AutoSize = False
        Me.lblTipoOtroPago.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTipoOtroPago.Location = New System.Drawing.Point(173, 0)
        Me.lblTipoOtroPago.Name = "lblTipoOtroPago"
        Me.lblTipoOtroPago.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTipoOtroPago.RootElement.StretchHorizontally = True
        Me.lblTipoOtroPago.RootElement.StretchVertically = True
        Me.lblTipoOtroPago.Size = New System.Drawing.Size(370, 20)
        Me.lblTipoOtroPago.TabIndex = 33
        '
        'btnAgregarOtroPago
        '
        Me.btnAgregarOtroPago.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregarOtroPago.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregarOtroPago.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarOtroPago.Image = My.Resources.Resources.Add
        Me.btnAgregarOtroPago.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAgregarOtroPago.Location = New System.Drawing.Point(213, 43)
        Me.btnAgregarOtroPago.Name = "btnAgregarOtroPago"
        Me.btnAgregarOtroPago.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarOtroPago.Size = New System.Drawing.Size(33, 30)
        Me.btnAgregarOtroPago.TabIndex = 38
        Me.btnAgregarOtroPago.TabStop = False
        Me.btnAgregarOtroPago.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSubsidioCausado
        '
        Me.lblSubsidioCausado.AutoSize = True
        Me.lblSubsidioCausado.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubsidioCausado.Location = New System.Drawing.Point(258, 51)
        Me.lblSubsidioCausado.Name = "lblSubsidioCausado"
        Me.lblSubsidioCausado.Size = New System.Drawing.Size(107, 13)
        Me.lblSubsidioCausado.TabIndex = 40
        Me.lblSubsidioCausado.Text = "Subsidio causado:"
        '
        'txtSubsidioCausado
        '
        Me.txtSubsidioCausado.Location = New System.Drawing.Point(370, 47)
        Me.txtSubsidioCausado.MaxLength = 20
        Me.txtSubsidioCausado.Name = "txtSubsidioCausado"
        Me.txtSubsidioCausado.Size = New System.Drawing.Size(93, 20)
        Me.txtSubsidioCausado.TabIndex = 41
        Me.txtSubsidioCausado.Tag = "Precio"
        Me.txtSubsidioCausado.Text = "0"
        Me.txtSubsidioCausado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmPlantillaRecibos
        '
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1136, 617)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelEncabezado)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.txtidPlantillaRecibo)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmPlantillaRecibos"
        Me.Text = "frmPlantillaRecibos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEncabezado.ResumeLayout(False)
        Me.PanelEncabezado.PerformLayout()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidPlantillaRecibo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgTipoDeduccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregarDeducciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTipoDeduccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgTipoPercepcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTipoPercepcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregarPercepciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDetalleDeduccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDetallePercepcion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.dgTipoOtroPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDetalleOtroPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTipoOtroPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregarOtroPago, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
