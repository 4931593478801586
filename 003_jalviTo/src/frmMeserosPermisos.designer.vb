<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMeserosPermisos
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
        Me.txtidMesero = New Telerik.WinControls.UI.RadTextBox()
        Me.txtNombreMesero = New Telerik.WinControls.UI.RadTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardarMenu = New Telerik.WinControls.UI.RadButton()
        Me.cbPuedeCobrar = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.cbAdministrador = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cbEliminarArticulo = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cbEditarArticulo = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cbPuedeImprimirCuenta = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.txtidMesero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreMesero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardarMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtidMesero
        '
        Me.txtidMesero.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidMesero.Location = New System.Drawing.Point(27, 12)
        Me.txtidMesero.MaxLength = 20
        Me.txtidMesero.Name = "txtidMesero"
        Me.txtidMesero.Size = New System.Drawing.Size(69, 20)
        Me.txtidMesero.TabIndex = 20
        Me.txtidMesero.Tag = "idMesero"
        Me.txtidMesero.Visible = False
        '
        'txtNombreMesero
        '
        Me.txtNombreMesero.Enabled = False
        Me.txtNombreMesero.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombreMesero.Location = New System.Drawing.Point(27, 76)
        Me.txtNombreMesero.MaxLength = 20
        Me.txtNombreMesero.Name = "txtNombreMesero"
        Me.txtNombreMesero.ReadOnly = True
        Me.txtNombreMesero.Size = New System.Drawing.Size(601, 20)
        Me.txtNombreMesero.TabIndex = 21
        Me.txtNombreMesero.Tag = "NombreMesero"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(23, 54)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(201, 19)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "PERMISOS DE MESERO:"
        '
        'btnBuscar
        '
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.Image = My.Resources.Resources.Buscar2uscar
        Me.btnBuscar.Location = New System.Drawing.Point(122, 12)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(79, 39)
        Me.btnBuscar.TabIndex = 23
        Me.btnBuscar.Text = "Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBuscar.Visible = False
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(847, 353)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(75, 39)
        Me.btnCerrar.TabIndex = 25
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardarMenu
        '
        Me.btnGuardarMenu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardarMenu.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardarMenu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardarMenu.Image = My.Resources.Resources.Save
        Me.btnGuardarMenu.Location = New System.Drawing.Point(759, 353)
        Me.btnGuardarMenu.Name = "btnGuardarMenu"
        Me.btnGuardarMenu.Size = New System.Drawing.Size(76, 39)
        Me.btnGuardarMenu.TabIndex = 20
        Me.btnGuardarMenu.Text = "&Guardar"
        Me.btnGuardarMenu.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbPuedeCobrar
        '
        Me.cbPuedeCobrar.BackColor = System.Drawing.Color.AliceBlue
        Me.cbPuedeCobrar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPuedeCobrar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbPuedeCobrar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPuedeCobrar.FormattingEnabled = True
        Me.cbPuedeCobrar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPuedeCobrar.Location = New System.Drawing.Point(155, 10)
        Me.cbPuedeCobrar.Name = "cbPuedeCobrar"
        Me.cbPuedeCobrar.Size = New System.Drawing.Size(62, 22)
        Me.cbPuedeCobrar.TabIndex = 27
        Me.cbPuedeCobrar.Tag = "PuedeCobrar"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(67, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 13)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Puede cobrar"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(27, 111)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(895, 236)
        Me.TabControl1.TabIndex = 30
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.cbPuedeImprimirCuenta)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.cbAdministrador)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.cbEliminarArticulo)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.cbEditarArticulo)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.cbPuedeCobrar)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(887, 210)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Generales"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'cbAdministrador
        '
        Me.cbAdministrador.BackColor = System.Drawing.Color.AliceBlue
        Me.cbAdministrador.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAdministrador.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbAdministrador.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAdministrador.FormattingEnabled = True
        Me.cbAdministrador.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbAdministrador.Location = New System.Drawing.Point(155, 122)
        Me.cbAdministrador.Name = "cbAdministrador"
        Me.cbAdministrador.Size = New System.Drawing.Size(62, 22)
        Me.cbAdministrador.TabIndex = 33
        Me.cbAdministrador.Tag = "Administrador"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(61, 126)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 13)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Administrador"
        '
        'cbEliminarArticulo
        '
        Me.cbEliminarArticulo.BackColor = System.Drawing.Color.AliceBlue
        Me.cbEliminarArticulo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEliminarArticulo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbEliminarArticulo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEliminarArticulo.FormattingEnabled = True
        Me.cbEliminarArticulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEliminarArticulo.Location = New System.Drawing.Point(155, 94)
        Me.cbEliminarArticulo.Name = "cbEliminarArticulo"
        Me.cbEliminarArticulo.Size = New System.Drawing.Size(62, 22)
        Me.cbEliminarArticulo.TabIndex = 31
        Me.cbEliminarArticulo.Tag = "EliminarArticulo"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(51, 98)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 13)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Eliminar artículo"
        '
        'cbEditarArticulo
        '
        Me.cbEditarArticulo.BackColor = System.Drawing.Color.AliceBlue
        Me.cbEditarArticulo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEditarArticulo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbEditarArticulo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEditarArticulo.FormattingEnabled = True
        Me.cbEditarArticulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEditarArticulo.Location = New System.Drawing.Point(155, 66)
        Me.cbEditarArticulo.Name = "cbEditarArticulo"
        Me.cbEditarArticulo.Size = New System.Drawing.Size(62, 22)
        Me.cbEditarArticulo.TabIndex = 29
        Me.cbEditarArticulo.Tag = "EditarArticulo"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(63, 70)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(86, 13)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Editar artículo"
        '
        'cbPuedeImprimirCuenta
        '
        Me.cbPuedeImprimirCuenta.BackColor = System.Drawing.Color.AliceBlue
        Me.cbPuedeImprimirCuenta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPuedeImprimirCuenta.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbPuedeImprimirCuenta.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPuedeImprimirCuenta.FormattingEnabled = True
        Me.cbPuedeImprimirCuenta.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPuedeImprimirCuenta.Location = New System.Drawing.Point(155, 38)
        Me.cbPuedeImprimirCuenta.Name = "cbPuedeImprimirCuenta"
        Me.cbPuedeImprimirCuenta.Size = New System.Drawing.Size(62, 22)
        Me.cbPuedeImprimirCuenta.TabIndex = 35
        Me.cbPuedeImprimirCuenta.Tag = "PuedeImprimirCuenta"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 13)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Puede imprimir cuenta"
        '
        'frmMeserosPermisos
        '
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(931, 404)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnGuardarMenu)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtNombreMesero)
        Me.Controls.Add(Me.txtidMesero)
        Me.Name = "frmMeserosPermisos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmMeserosPermisos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.txtidMesero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreMesero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardarMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents txtidMesero As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtNombreMesero As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardarMenu As Telerik.WinControls.UI.RadButton
    Public WithEvents cbPuedeCobrar As System.Windows.Forms.ComboBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents cbEliminarArticulo As System.Windows.Forms.ComboBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents cbEditarArticulo As System.Windows.Forms.ComboBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents cbAdministrador As System.Windows.Forms.ComboBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents cbPuedeImprimirCuenta As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label
End Class
