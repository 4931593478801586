<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmpresaFolios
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmpresaFolios))
        Me.txtUltimoFolioUsado = New Telerik.WinControls.UI.RadTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox()
        Me.dgFolios = New System.Windows.Forms.DataGridView()
        Me.txtidEmpresaFolio = New Telerik.WinControls.UI.RadTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtFolioInicial = New Telerik.WinControls.UI.RadTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtFolioSerie = New Telerik.WinControls.UI.RadTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cbTipoDocumento = New System.Windows.Forms.ComboBox()
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.cbEstatus = New System.Windows.Forms.ComboBox()
        Me.RadLabel30 = New Telerik.WinControls.UI.RadLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbUsuarioUtiliza = New System.Windows.Forms.ComboBox()
        CType(Me.txtUltimoFolioUsado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgFolios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresaFolio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFolioInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFolioSerie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtUltimoFolioUsado
        '
        Me.txtUltimoFolioUsado.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUltimoFolioUsado.Location = New System.Drawing.Point(207, 62)
        Me.txtUltimoFolioUsado.MaxLength = 50
        Me.txtUltimoFolioUsado.Name = "txtUltimoFolioUsado"
        Me.txtUltimoFolioUsado.ReadOnly = True
        Me.txtUltimoFolioUsado.Size = New System.Drawing.Size(51, 20)
        Me.txtUltimoFolioUsado.TabIndex = 9
        Me.txtUltimoFolioUsado.TabStop = False
        Me.txtUltimoFolioUsado.Tag = "UltimoFolioUsado"
        Me.ToolTip1.SetToolTip(Me.txtUltimoFolioUsado, "Automaticamente le asignara el ultimo folio utilizado.")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label15.Location = New System.Drawing.Point(76, 66)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(125, 13)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "Ultimo folio utilizado:"
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.Location = New System.Drawing.Point(41, 10)
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.Size = New System.Drawing.Size(100, 20)
        Me.txtidEmpresa.TabIndex = 0
        Me.txtidEmpresa.TabStop = False
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        '
        'dgFolios
        '
        Me.dgFolios.AllowUserToAddRows = False
        Me.dgFolios.AllowUserToDeleteRows = False
        Me.dgFolios.AllowUserToOrderColumns = True
        Me.dgFolios.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.dgFolios.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgFolios.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgFolios.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgFolios.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgFolios.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgFolios.Location = New System.Drawing.Point(9, 92)
        Me.dgFolios.MultiSelect = False
        Me.dgFolios.Name = "dgFolios"
        Me.dgFolios.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgFolios.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgFolios.RowHeadersVisible = False
        Me.dgFolios.RowTemplate.Height = 24
        Me.dgFolios.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgFolios.Size = New System.Drawing.Size(801, 369)
        Me.dgFolios.TabIndex = 14
        '
        'txtidEmpresaFolio
        '
        Me.txtidEmpresaFolio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidEmpresaFolio.Location = New System.Drawing.Point(159, 10)
        Me.txtidEmpresaFolio.MaxLength = 20
        Me.txtidEmpresaFolio.Name = "txtidEmpresaFolio"
        Me.txtidEmpresaFolio.Size = New System.Drawing.Size(69, 20)
        Me.txtidEmpresaFolio.TabIndex = 1
        Me.txtidEmpresaFolio.TabStop = False
        Me.txtidEmpresaFolio.Tag = "idEmpresaFolio"
        Me.txtidEmpresaFolio.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Location = New System.Drawing.Point(130, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Folio inicial:"
        '
        'txtFolioInicial
        '
        Me.txtFolioInicial.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFolioInicial.Location = New System.Drawing.Point(207, 36)
        Me.txtFolioInicial.MaxLength = 50
        Me.txtFolioInicial.Name = "txtFolioInicial"
        Me.txtFolioInicial.Size = New System.Drawing.Size(51, 20)
        Me.txtFolioInicial.TabIndex = 5
        Me.txtFolioInicial.Tag = "FolioInicial"
        Me.ToolTip1.SetToolTip(Me.txtFolioInicial, "Ingrese el folio en el cual quiere iniciar.")
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label12.Location = New System.Drawing.Point(20, 39)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Serie:"
        '
        'txtFolioSerie
        '
        Me.txtFolioSerie.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFolioSerie.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFolioSerie.Location = New System.Drawing.Point(65, 36)
        Me.txtFolioSerie.MaxLength = 10
        Me.txtFolioSerie.Name = "txtFolioSerie"
        Me.txtFolioSerie.Size = New System.Drawing.Size(57, 20)
        Me.txtFolioSerie.TabIndex = 3
        Me.txtFolioSerie.Tag = "Serie"
        Me.ToolTip1.SetToolTip(Me.txtFolioSerie, "Ingrese la serie asignar a su CFDI.")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label14.Location = New System.Drawing.Point(270, 38)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(119, 13)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Tipo de Documento:"
        '
        'cbTipoDocumento
        '
        Me.cbTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoDocumento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoDocumento.FormattingEnabled = True
        Me.cbTipoDocumento.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoDocumento.Location = New System.Drawing.Point(392, 35)
        Me.cbTipoDocumento.Name = "cbTipoDocumento"
        Me.cbTipoDocumento.Size = New System.Drawing.Size(202, 22)
        Me.cbTipoDocumento.TabIndex = 7
        Me.cbTipoDocumento.Tag = "TipoDocumento"
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar1.Controls.Add(Me.btnEliminar)
        Me.RadPanelBar1.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar1.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar1.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 467)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.Size = New System.Drawing.Size(822, 83)
        Me.RadPanelBar1.TabIndex = 15
        Me.RadPanelBar1.Text = "RadPanelBar1"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(728, 37)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(78, 35)
        Me.btnCerrar.TabIndex = 4
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnEliminar
        '
        Me.btnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminar.BackColor = System.Drawing.Color.Transparent
        Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminar.Image = My.Resources.Resources.Actions_trash_empty_icon
        Me.btnEliminar.Location = New System.Drawing.Point(647, 37)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(78, 35)
        Me.btnEliminar.TabIndex = 3
        Me.btnEliminar.Text = "&Eliminar"
        Me.btnEliminar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(566, 37)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(78, 35)
        Me.btnGuardar.TabIndex = 2
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.Image = My.Resources.Resources._38
        Me.btnLimpiar.Location = New System.Drawing.Point(485, 37)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(78, 35)
        Me.btnLimpiar.TabIndex = 1
        Me.btnLimpiar.Text = "&Limpiar"
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.Location = New System.Drawing.Point(404, 37)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(78, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement1
        '
        Me.RadPanelBarGroupElement1.Caption = "Mantenimiento a folios"
        Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement1.Expanded = True
        Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
        Me.RadPanelBarGroupElement1.Text = "Mantenimiento a folios autorizados"
        '
        'cbEstatus
        '
        Me.cbEstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEstatus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEstatus.FormattingEnabled = True
        Me.cbEstatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEstatus.Location = New System.Drawing.Point(313, 60)
        Me.cbEstatus.Name = "cbEstatus"
        Me.cbEstatus.Size = New System.Drawing.Size(108, 22)
        Me.cbEstatus.TabIndex = 11
        Me.cbEstatus.Tag = ""
        '
        'RadLabel30
        '
        Me.RadLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel30.Location = New System.Drawing.Point(259, 64)
        Me.RadLabel30.Name = "RadLabel30"
        Me.RadLabel30.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel30.Size = New System.Drawing.Size(47, 14)
        Me.RadLabel30.TabIndex = 10
        Me.RadLabel30.Text = "Estatus:"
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(428, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Seleccione Usuario:"
        '
        'cbUsuarioUtiliza
        '
        Me.cbUsuarioUtiliza.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbUsuarioUtiliza.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUsuarioUtiliza.FormattingEnabled = True
        Me.cbUsuarioUtiliza.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbUsuarioUtiliza.Items.AddRange(New Object() {"Formato general", "Formato Morelia"})
        Me.cbUsuarioUtiliza.Location = New System.Drawing.Point(548, 62)
        Me.cbUsuarioUtiliza.Name = "cbUsuarioUtiliza"
        Me.cbUsuarioUtiliza.Size = New System.Drawing.Size(262, 22)
        Me.cbUsuarioUtiliza.TabIndex = 17
        Me.cbUsuarioUtiliza.Tag = "TipoDocumento"
        '
        'frmEmpresaFolios
        '
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(822, 550)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbUsuarioUtiliza)
        Me.Controls.Add(Me.cbEstatus)
        Me.Controls.Add(Me.RadLabel30)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.Controls.Add(Me.txtUltimoFolioUsado)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.dgFolios)
        Me.Controls.Add(Me.txtidEmpresaFolio)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtFolioInicial)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtFolioSerie)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.cbTipoDocumento)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmEmpresaFolios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmEmpresaFolios"
        CType(Me.txtUltimoFolioUsado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgFolios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresaFolio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFolioInicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFolioSerie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents txtUltimoFolioUsado As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtidEmpresa As Telerik.WinControls.UI.RadTextBox
    Public WithEvents dgFolios As System.Windows.Forms.DataGridView
    Public WithEvents txtidEmpresaFolio As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents txtFolioInicial As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents txtFolioSerie As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents cbTipoDocumento As System.Windows.Forms.ComboBox
    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement1 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Public WithEvents cbEstatus As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel30 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents cbUsuarioUtiliza As System.Windows.Forms.ComboBox
End Class
