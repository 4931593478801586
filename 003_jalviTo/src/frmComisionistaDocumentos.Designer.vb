<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComisionistaDocumentos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmComisionistaDocumentos))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.lblDescripción = New System.Windows.Forms.Label()
        Me.dgComisionistaDocumento = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDescripcion = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidComisionista = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidComisionistaDocumento = New Telerik.WinControls.UI.RadTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtRutaDocumento = New Telerik.WinControls.UI.RadTextBox()
        Me.btnRutaArchivos = New Telerik.WinControls.UI.RadButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.RadLabel17 = New Telerik.WinControls.UI.RadLabel()
        Me.cbComisionistaTipoDocumento = New System.Windows.Forms.ComboBox()
        Me.RadButton1 = New Telerik.WinControls.UI.RadButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbRevisado = New System.Windows.Forms.ComboBox()
        Me.btnRuta = New Telerik.WinControls.UI.RadButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtRuta = New Telerik.WinControls.UI.RadTextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgComisionistaDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidComisionista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidComisionistaDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnRutaArchivos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnRuta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRuta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnEliminar)
        Me.RadPanelBar3.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar3.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 493)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Size = New System.Drawing.Size(970, 89)
        Me.RadPanelBar3.TabIndex = 12
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'btnEliminar
        '
        Me.btnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminar.BackColor = System.Drawing.Color.Transparent
        Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEliminar.Image = My.Resources.Resources.Actions_trash_empty_icon
        Me.btnEliminar.Location = New System.Drawing.Point(795, 42)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEliminar.Size = New System.Drawing.Size(76, 35)
        Me.btnEliminar.TabIndex = 10
        Me.btnEliminar.Text = "&Eliminar"
        Me.btnEliminar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Image = My.Resources.Resources.Save1
        Me.btnGuardar.Location = New System.Drawing.Point(714, 42)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Size = New System.Drawing.Size(77, 35)
        Me.btnGuardar.TabIndex = 2
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.Location = New System.Drawing.Point(546, 42)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Size = New System.Drawing.Size(77, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(877, 42)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 3
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLimpiar.Image = My.Resources.Resources.Limpiar
        Me.btnLimpiar.Location = New System.Drawing.Point(631, 42)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLimpiar.Size = New System.Drawing.Size(77, 35)
        Me.btnLimpiar.TabIndex = 1
        Me.btnLimpiar.Text = "&Limpiar"
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Documentos del comisionista"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Selected = True
        Me.RadPanelBarGroupElement3.Text = "Documentos del comisionista"
        '
        'lblDescripción
        '
        Me.lblDescripción.AutoSize = True
        Me.lblDescripción.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescripción.Location = New System.Drawing.Point(142, 31)
        Me.lblDescripción.Name = "lblDescripción"
        Me.lblDescripción.Size = New System.Drawing.Size(251, 20)
        Me.lblDescripción.TabIndex = 2
        Me.lblDescripción.Text = "Documentos del Comisionista:"
        '
        'dgComisionistaDocumento
        '
        Me.dgComisionistaDocumento.AllowUserToAddRows = False
        Me.dgComisionistaDocumento.AllowUserToDeleteRows = False
        Me.dgComisionistaDocumento.AllowUserToOrderColumns = True
        Me.dgComisionistaDocumento.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.dgComisionistaDocumento.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgComisionistaDocumento.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgComisionistaDocumento.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgComisionistaDocumento.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgComisionistaDocumento.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgComisionistaDocumento.Location = New System.Drawing.Point(14, 190)
        Me.dgComisionistaDocumento.MultiSelect = False
        Me.dgComisionistaDocumento.Name = "dgComisionistaDocumento"
        Me.dgComisionistaDocumento.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgComisionistaDocumento.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgComisionistaDocumento.RowHeadersVisible = False
        Me.dgComisionistaDocumento.RowTemplate.Height = 24
        Me.dgComisionistaDocumento.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgComisionistaDocumento.Size = New System.Drawing.Size(943, 297)
        Me.dgComisionistaDocumento.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(354, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Descripción:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtDescripcion.Location = New System.Drawing.Point(437, 112)
        Me.txtDescripcion.MaxLength = 500
        Me.txtDescripcion.Multiline = True
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtDescripcion.RootElement.StretchVertically = True
        Me.txtDescripcion.Size = New System.Drawing.Size(520, 72)
        Me.txtDescripcion.TabIndex = 10
        Me.txtDescripcion.Tag = "Descripcion"
        '
        'txtidComisionista
        '
        Me.txtidComisionista.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidComisionista.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidComisionista.Location = New System.Drawing.Point(225, 4)
        Me.txtidComisionista.MaxLength = 20
        Me.txtidComisionista.Name = "txtidComisionista"
        Me.txtidComisionista.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidComisionista.Size = New System.Drawing.Size(69, 20)
        Me.txtidComisionista.TabIndex = 1
        Me.txtidComisionista.Tag = "idComisionista"
        Me.txtidComisionista.Visible = False
        '
        'txtidComisionistaDocumento
        '
        Me.txtidComisionistaDocumento.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidComisionistaDocumento.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidComisionistaDocumento.Location = New System.Drawing.Point(29, 4)
        Me.txtidComisionistaDocumento.MaxLength = 20
        Me.txtidComisionistaDocumento.Name = "txtidComisionistaDocumento"
        Me.txtidComisionistaDocumento.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidComisionistaDocumento.Size = New System.Drawing.Size(69, 20)
        Me.txtidComisionistaDocumento.TabIndex = 0
        Me.txtidComisionistaDocumento.Tag = "idComisionistaDocumento"
        Me.txtidComisionistaDocumento.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(49, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Archivo:"
        '
        'txtRutaDocumento
        '
        Me.txtRutaDocumento.Enabled = False
        Me.txtRutaDocumento.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRutaDocumento.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRutaDocumento.Location = New System.Drawing.Point(108, 54)
        Me.txtRutaDocumento.MaxLength = 500
        Me.txtRutaDocumento.Name = "txtRutaDocumento"
        Me.txtRutaDocumento.ReadOnly = True
        Me.txtRutaDocumento.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRutaDocumento.Size = New System.Drawing.Size(808, 20)
        Me.txtRutaDocumento.TabIndex = 4
        Me.txtRutaDocumento.TabStop = False
        Me.txtRutaDocumento.Tag = "RutaDocumento"
        '
        'btnRutaArchivos
        '
        Me.btnRutaArchivos.BackColor = System.Drawing.Color.Transparent
        Me.btnRutaArchivos.DisplayStyle = Telerik.WinControls.DisplayStyle.Image
        Me.btnRutaArchivos.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnRutaArchivos.Image = My.Resources.Resources.Inbox
        Me.btnRutaArchivos.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRutaArchivos.Location = New System.Drawing.Point(926, 52)
        Me.btnRutaArchivos.Name = "btnRutaArchivos"
        Me.btnRutaArchivos.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnRutaArchivos.Size = New System.Drawing.Size(29, 23)
        Me.btnRutaArchivos.TabIndex = 5
        Me.btnRutaArchivos.ThemeName = "Vista"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'RadLabel17
        '
        Me.RadLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel17.Location = New System.Drawing.Point(15, 114)
        Me.RadLabel17.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel17.Name = "RadLabel17"
        Me.RadLabel17.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel17.Size = New System.Drawing.Size(33, 16)
        Me.RadLabel17.TabIndex = 6
        Me.RadLabel17.Text = "Tipo:"
        '
        'cbComisionistaTipoDocumento
        '
        Me.cbComisionistaTipoDocumento.BackColor = System.Drawing.Color.AliceBlue
        Me.cbComisionistaTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbComisionistaTipoDocumento.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbComisionistaTipoDocumento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbComisionistaTipoDocumento.FormattingEnabled = True
        Me.cbComisionistaTipoDocumento.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbComisionistaTipoDocumento.Items.AddRange(New Object() {"Formato general", "Formato Morelia"})
        Me.cbComisionistaTipoDocumento.Location = New System.Drawing.Point(55, 112)
        Me.cbComisionistaTipoDocumento.Name = "cbComisionistaTipoDocumento"
        Me.cbComisionistaTipoDocumento.Size = New System.Drawing.Size(264, 22)
        Me.cbComisionistaTipoDocumento.TabIndex = 7
        Me.cbComisionistaTipoDocumento.Tag = "idComisionistaTipoDocumento"
        '
        'RadButton1
        '
        Me.RadButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadButton1.DisplayStyle = Telerik.WinControls.DisplayStyle.Image
        Me.RadButton1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadButton1.Image = My.Resources.Resources.Inbox
        Me.RadButton1.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadButton1.Location = New System.Drawing.Point(321, 113)
        Me.RadButton1.Name = "RadButton1"
        Me.RadButton1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadButton1.Size = New System.Drawing.Size(29, 23)
        Me.RadButton1.TabIndex = 8
        Me.RadButton1.ThemeName = "Vista"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(82, 146)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Revisado:"
        '
        'cbRevisado
        '
        Me.cbRevisado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRevisado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRevisado.FormattingEnabled = True
        Me.cbRevisado.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbRevisado.Location = New System.Drawing.Point(146, 140)
        Me.cbRevisado.Name = "cbRevisado"
        Me.cbRevisado.Size = New System.Drawing.Size(55, 22)
        Me.cbRevisado.TabIndex = 14
        Me.cbRevisado.Tag = "idRevisado"
        '
        'btnRuta
        '
        Me.btnRuta.BackColor = System.Drawing.Color.Transparent
        Me.btnRuta.DisplayStyle = Telerik.WinControls.DisplayStyle.Image
        Me.btnRuta.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnRuta.Image = My.Resources.Resources.Inbox
        Me.btnRuta.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRuta.Location = New System.Drawing.Point(926, 78)
        Me.btnRuta.Name = "btnRuta"
        Me.btnRuta.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnRuta.Size = New System.Drawing.Size(29, 23)
        Me.btnRuta.TabIndex = 8
        Me.btnRuta.ThemeName = "Vista"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(49, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Carpeta:"
        '
        'txtRuta
        '
        Me.txtRuta.Enabled = False
        Me.txtRuta.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRuta.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRuta.Location = New System.Drawing.Point(108, 80)
        Me.txtRuta.MaxLength = 500
        Me.txtRuta.Name = "txtRuta"
        Me.txtRuta.ReadOnly = True
        Me.txtRuta.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRuta.Size = New System.Drawing.Size(808, 20)
        Me.txtRuta.TabIndex = 7
        Me.txtRuta.TabStop = False
        Me.txtRuta.Tag = "RutaDocumento"
        '
        'frmComisionistaDocumentos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(970, 582)
        Me.Controls.Add(Me.btnRuta)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbRevisado)
        Me.Controls.Add(Me.txtRuta)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RadButton1)
        Me.Controls.Add(Me.RadLabel17)
        Me.Controls.Add(Me.cbComisionistaTipoDocumento)
        Me.Controls.Add(Me.btnRutaArchivos)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtRutaDocumento)
        Me.Controls.Add(Me.dgComisionistaDocumento)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtDescripcion)
        Me.Controls.Add(Me.txtidComisionista)
        Me.Controls.Add(Me.txtidComisionistaDocumento)
        Me.Controls.Add(Me.lblDescripción)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MaximumSize = New System.Drawing.Size(970, 582)
        Me.MinimumSize = New System.Drawing.Size(970, 582)
        Me.Name = "frmComisionistaDocumentos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmComisionistaDocumentos"
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgComisionistaDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidComisionista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidComisionistaDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnRutaArchivos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnRuta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRuta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents lblDescripción As System.Windows.Forms.Label
    Public WithEvents dgComisionistaDocumento As System.Windows.Forms.DataGridView
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents txtDescripcion As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtidComisionista As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtidComisionistaDocumento As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtRutaDocumento As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnRutaArchivos As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents RadLabel17 As Telerik.WinControls.UI.RadLabel
    Public WithEvents cbComisionistaTipoDocumento As System.Windows.Forms.ComboBox
    Friend WithEvents RadButton1 As Telerik.WinControls.UI.RadButton
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents cbRevisado As System.Windows.Forms.ComboBox
    Friend WithEvents btnRuta As Telerik.WinControls.UI.RadButton
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents txtRuta As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
End Class
