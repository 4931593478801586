<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUsuarioMail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUsuarioMail))
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnMail = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.txtidUsuario = New Telerik.WinControls.UI.RadTextBox()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.dgMail = New System.Windows.Forms.DataGridView()
        Me.txtDireccionCorreo = New Telerik.WinControls.UI.RadTextBox()
        Me.txtSMTPPort = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel7 = New Telerik.WinControls.UI.RadLabel()
        Me.txtSMTPHost = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.txtUsuario = New Telerik.WinControls.UI.RadTextBox()
        Me.txtMensaje = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.txtContrasena = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel()
        Me.cbSSL = New System.Windows.Forms.ComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccionCorreo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMTPPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMTPHost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMensaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContrasena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnMail)
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar1.Controls.Add(Me.btnEliminar)
        Me.RadPanelBar1.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 307)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.Size = New System.Drawing.Size(556, 86)
        Me.RadPanelBar1.TabIndex = 17
        Me.RadPanelBar1.Text = "RadPanelBar1"
        '
        'btnMail
        '
        Me.btnMail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMail.BackColor = System.Drawing.Color.Transparent
        Me.btnMail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMail.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMail.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnMail.Image = My.Resources.Resources.email_icon_32x32
        Me.btnMail.Location = New System.Drawing.Point(23, 40)
        Me.btnMail.Name = "btnMail"
        Me.btnMail.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnMail.Size = New System.Drawing.Size(150, 35)
        Me.btnMail.TabIndex = 11
        Me.btnMail.Text = "En&viar correo prueba"
        Me.btnMail.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnMail, "Clic para enviar su CFDi presione este botón le pedira en seguida la dirección de" & _
        " correo electrónico.")
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(465, 40)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(79, 34)
        Me.btnCerrar.TabIndex = 1
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnCerrar, "Clic para cerrar la ventana de configuración de correo electrónico.")
        '
        'btnEliminar
        '
        Me.btnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminar.BackColor = System.Drawing.Color.Transparent
        Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminar.Image = My.Resources.Resources.Actions_trash_empty_icon
        Me.btnEliminar.Location = New System.Drawing.Point(296, 40)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(79, 35)
        Me.btnEliminar.TabIndex = 10
        Me.btnEliminar.Text = "&Eliminar"
        Me.btnEliminar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnEliminar, "Clic para eliminar la cuenta de correo electrónico.")
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(381, 40)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(79, 34)
        Me.btnGuardar.TabIndex = 0
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnGuardar, "Clic para guardar la configuración de su cuenta de correo electrónico")
        '
        'RadPanelBarGroupElement1
        '
        Me.RadPanelBarGroupElement1.Caption = "Correo electrónico"
        Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement1.Expanded = True
        Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
        Me.RadPanelBarGroupElement1.Text = "Correo electrónico"
        '
        'txtidUsuario
        '
        Me.txtidUsuario.Location = New System.Drawing.Point(12, 12)
        Me.txtidUsuario.Name = "txtidUsuario"
        Me.txtidUsuario.Size = New System.Drawing.Size(118, 20)
        Me.txtidUsuario.TabIndex = 0
        Me.txtidUsuario.TabStop = false
        Me.txtidUsuario.Tag = "idUsuario"
        Me.txtidUsuario.Visible = false
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(146, 12)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(118, 23)
        Me.btnBuscar.TabIndex = 2
        Me.btnBuscar.TabStop = false
        Me.btnBuscar.Text = "Buscar"
        Me.btnBuscar.Visible = false
        '
        'dgMail
        '
        Me.dgMail.AllowUserToAddRows = false
        Me.dgMail.AllowUserToDeleteRows = false
        Me.dgMail.AllowUserToOrderColumns = true
        Me.dgMail.AllowUserToResizeRows = false
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgMail.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgMail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgMail.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgMail.Location = New System.Drawing.Point(560, 36)
        Me.dgMail.MultiSelect = false
        Me.dgMail.Name = "dgMail"
        Me.dgMail.ReadOnly = true
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgMail.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgMail.RowHeadersVisible = false
        Me.dgMail.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgMail.Size = New System.Drawing.Size(118, 11)
        Me.dgMail.TabIndex = 1
        Me.dgMail.TabStop = false
        '
        'txtDireccionCorreo
        '
        Me.txtDireccionCorreo.Location = New System.Drawing.Point(168, 53)
        Me.txtDireccionCorreo.MaxLength = 50
        Me.txtDireccionCorreo.Name = "txtDireccionCorreo"
        Me.txtDireccionCorreo.Size = New System.Drawing.Size(366, 20)
        Me.txtDireccionCorreo.TabIndex = 4
        Me.txtDireccionCorreo.Tag = "DireccionCorreo"
        Me.ToolTip1.SetToolTip(Me.txtDireccionCorreo, "sucorreo@gmail.com o sucorreo@hotmail.com")
        '
        'txtSMTPPort
        '
        Me.txtSMTPPort.Location = New System.Drawing.Point(168, 103)
        Me.txtSMTPPort.MaxLength = 50
        Me.txtSMTPPort.Name = "txtSMTPPort"
        Me.txtSMTPPort.Size = New System.Drawing.Size(77, 20)
        Me.txtSMTPPort.TabIndex = 8
        Me.txtSMTPPort.Tag = "SMTPPort"
        Me.txtSMTPPort.Text = "587"
        Me.txtSMTPPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel7
        '
        Me.RadLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel7.Location = New System.Drawing.Point(23, 106)
        Me.RadLabel7.Name = "RadLabel7"
        Me.RadLabel7.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel7.Size = New System.Drawing.Size(139, 14)
        Me.RadLabel7.TabIndex = 7
        Me.RadLabel7.Text = "Puerto de correo saliente:"
        '
        'txtSMTPHost
        '
        Me.txtSMTPHost.Location = New System.Drawing.Point(168, 78)
        Me.txtSMTPHost.MaxLength = 50
        Me.txtSMTPHost.Name = "txtSMTPHost"
        Me.txtSMTPHost.Size = New System.Drawing.Size(366, 20)
        Me.txtSMTPHost.TabIndex = 6
        Me.txtSMTPHost.Tag = "SMTPHost"
        Me.ToolTip1.SetToolTip(Me.txtSMTPHost, "smtp.gmail.com o smtp.hotmail.com")
        '
        'RadLabel5
        '
        Me.RadLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel5.Location = New System.Drawing.Point(13, 81)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel5.Size = New System.Drawing.Size(148, 14)
        Me.RadLabel5.TabIndex = 5
        Me.RadLabel5.Text = "Servidor de correo saliente:"
        '
        'RadLabel4
        '
        Me.RadLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel4.Location = New System.Drawing.Point(52, 56)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel4.Size = New System.Drawing.Size(109, 14)
        Me.RadLabel4.TabIndex = 3
        Me.RadLabel4.Text = "Dirección de correo:"
        '
        'txtUsuario
        '
        Me.txtUsuario.Location = New System.Drawing.Point(168, 129)
        Me.txtUsuario.MaxLength = 50
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New System.Drawing.Size(366, 20)
        Me.txtUsuario.TabIndex = 10
        Me.txtUsuario.Tag = "Usuario"
        Me.ToolTip1.SetToolTip(Me.txtUsuario, "sucorreo@gmail.com o sucorreo@hotmail.com")
        '
        'txtMensaje
        '
        Me.txtMensaje.Location = New System.Drawing.Point(168, 211)
        Me.txtMensaje.MaxLength = 500
        Me.txtMensaje.Multiline = true
        Me.txtMensaje.Name = "txtMensaje"
        Me.txtMensaje.RootElement.StretchVertically = true
        Me.txtMensaje.Size = New System.Drawing.Size(366, 90)
        Me.txtMensaje.TabIndex = 16
        Me.txtMensaje.Tag = "Mensaje"
        Me.ToolTip1.SetToolTip(Me.txtMensaje, "Espacio para agregar algún mensaje, el cual se le mostrara a su cliente al recibi" & _
        "r el correo electrónico con sus archivos adjuntos.")
        '
        'RadLabel1
        '
        Me.RadLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Location = New System.Drawing.Point(58, 214)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Size = New System.Drawing.Size(103, 14)
        Me.RadLabel1.TabIndex = 15
        Me.RadLabel1.Text = "Texto del mensaje:"
        '
        'txtContrasena
        '
        Me.txtContrasena.Location = New System.Drawing.Point(168, 154)
        Me.txtContrasena.MaxLength = 50
        Me.txtContrasena.Name = "txtContrasena"
        Me.txtContrasena.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtContrasena.Size = New System.Drawing.Size(366, 20)
        Me.txtContrasena.TabIndex = 12
        Me.txtContrasena.Tag = "Contrasena"
        Me.ToolTip1.SetToolTip(Me.txtContrasena, "Agregar la contraseña de su correo electrónico.")
        '
        'RadLabel2
        '
        Me.RadLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel2.Location = New System.Drawing.Point(94, 157)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel2.Size = New System.Drawing.Size(68, 14)
        Me.RadLabel2.TabIndex = 11
        Me.RadLabel2.Text = "Contraseña:"
        '
        'RadLabel3
        '
        Me.RadLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel3.Location = New System.Drawing.Point(114, 132)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel3.Size = New System.Drawing.Size(48, 14)
        Me.RadLabel3.TabIndex = 9
        Me.RadLabel3.Text = "Usuario:"
        '
        'RadLabel6
        '
        Me.RadLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel6.Location = New System.Drawing.Point(85, 183)
        Me.RadLabel6.Name = "RadLabel6"
        Me.RadLabel6.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel6.Size = New System.Drawing.Size(76, 14)
        Me.RadLabel6.TabIndex = 13
        Me.RadLabel6.Text = "Habilitar SSL:"
        '
        'cbSSL
        '
        Me.cbSSL.BackColor = System.Drawing.Color.AliceBlue
        Me.cbSSL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSSL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbSSL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSSL.FormattingEnabled = true
        Me.cbSSL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbSSL.Location = New System.Drawing.Point(168, 180)
        Me.cbSSL.Name = "cbSSL"
        Me.cbSSL.Size = New System.Drawing.Size(53, 22)
        Me.cbSSL.TabIndex = 14
        Me.cbSSL.Tag = "HabilitaSSL"
        '
        'frmUsuarioMail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(556, 393)
        Me.Controls.Add(Me.cbSSL)
        Me.Controls.Add(Me.RadLabel6)
        Me.Controls.Add(Me.txtUsuario)
        Me.Controls.Add(Me.txtMensaje)
        Me.Controls.Add(Me.RadLabel1)
        Me.Controls.Add(Me.txtContrasena)
        Me.Controls.Add(Me.RadLabel2)
        Me.Controls.Add(Me.RadLabel3)
        Me.Controls.Add(Me.txtDireccionCorreo)
        Me.Controls.Add(Me.txtSMTPPort)
        Me.Controls.Add(Me.RadLabel7)
        Me.Controls.Add(Me.txtSMTPHost)
        Me.Controls.Add(Me.RadLabel5)
        Me.Controls.Add(Me.RadLabel4)
        Me.Controls.Add(Me.dgMail)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.txtidUsuario)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximumSize = New System.Drawing.Size(556, 393)
        Me.MinimumSize = New System.Drawing.Size(556, 393)
        Me.Name = "frmUsuarioMail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmUsuarioMail"
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(false)
        Me.RadPanelBar1.PerformLayout
        CType(Me.btnMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccionCorreo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSMTPPort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSMTPHost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMensaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContrasena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement1 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents txtidUsuario As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Public WithEvents dgMail As System.Windows.Forms.DataGridView
    Friend WithEvents txtDireccionCorreo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtSMTPPort As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel7 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtSMTPHost As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtUsuario As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtMensaje As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtContrasena As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel6 As Telerik.WinControls.UI.RadLabel
    Public WithEvents cbSSL As System.Windows.Forms.ComboBox
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnMail As Telerik.WinControls.UI.RadButton
End Class
