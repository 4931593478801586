<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRestaurantMeseros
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtidMesero = New Telerik.WinControls.UI.RadTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNombre = New Telerik.WinControls.UI.RadTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbEstatus = New System.Windows.Forms.ComboBox()
        Me.dgMeseros = New System.Windows.Forms.DataGridView()
        Me.RadPanel1 = New Telerik.WinControls.UI.RadPanel()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnPermisos = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        CType(Me.dgMeseros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Meseros"
        '
        'txtidMesero
        '
        Me.txtidMesero.Location = New System.Drawing.Point(480, 12)
        Me.txtidMesero.Name = "txtidMesero"
        Me.txtidMesero.Size = New System.Drawing.Size(41, 20)
        Me.txtidMesero.Tag = "idMesero"
        Me.txtidMesero.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Nombre:"
        '
        'txtNombre
        '
        Me.txtNombre.MaxLength = 250
        Me.txtNombre.Location = New System.Drawing.Point(130, 45)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(395, 20)
        Me.txtNombre.TabIndex = 0
        Me.txtNombre.Tag = "Nombre"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Estatus:"
        '
        'cbEstatus
        '
        Me.cbEstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEstatus.Location = New System.Drawing.Point(130, 71)
        Me.cbEstatus.Name = "cbEstatus"
        Me.cbEstatus.Size = New System.Drawing.Size(200, 21)
        Me.cbEstatus.TabIndex = 1
        Me.cbEstatus.Tag = "Estatus"
        '
        'dgMeseros
        '
        Me.dgMeseros.AllowUserToAddRows = False
        Me.dgMeseros.AllowUserToDeleteRows = False
        Me.dgMeseros.BackgroundColor = System.Drawing.Color.White
        Me.dgMeseros.Location = New System.Drawing.Point(11, 103)
        Me.dgMeseros.MultiSelect = False
        Me.dgMeseros.Name = "dgMeseros"
        Me.dgMeseros.ReadOnly = True
        Me.dgMeseros.RowHeadersVisible = False
        Me.dgMeseros.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgMeseros.Size = New System.Drawing.Size(515, 274)
        Me.dgMeseros.TabIndex = 2
        '
        'RadPanel1
        '
        Me.RadPanel1.Controls.Add(Me.btnBuscar)
        Me.RadPanel1.Controls.Add(Me.btnLimpiar)
        Me.RadPanel1.Controls.Add(Me.btnGuardar)
        Me.RadPanel1.Controls.Add(Me.btnPermisos)
        Me.RadPanel1.Controls.Add(Me.btnCerrar)
        Me.RadPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanel1.Name = "RadPanel1"
        Me.RadPanel1.Size = New System.Drawing.Size(541, 50)
        Me.RadPanel1.TabIndex = 3
        '
        'btnBuscar
        '
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.Location = New System.Drawing.Point(14, 6)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(83, 39)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Image = My.Resources.Resources._38
        Me.btnLimpiar.Location = New System.Drawing.Point(100, 6)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(83, 39)
        Me.btnLimpiar.TabIndex = 1
        Me.btnLimpiar.Text = "&Limpiar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Image = My.Resources.Resources.Save1
        Me.btnGuardar.Location = New System.Drawing.Point(186, 6)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(83, 39)
        Me.btnGuardar.TabIndex = 2
        Me.btnGuardar.Text = "&Guardar"
        '
        'btnPermisos
        '
        Me.btnPermisos.Location = New System.Drawing.Point(272, 6)
        Me.btnPermisos.Name = "btnPermisos"
        Me.btnPermisos.Size = New System.Drawing.Size(83, 39)
        Me.btnPermisos.TabIndex = 3
        Me.btnPermisos.Text = "&Permisos"
        '
        'btnCerrar
        '
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(444, 6)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(83, 39)
        Me.btnCerrar.TabIndex = 4
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmRestaurantMeseros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(541, 433)
        Me.Controls.Add(Me.RadPanel1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.dgMeseros)
        Me.Controls.Add(Me.txtidMesero)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cbEstatus)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Name = "frmRestaurantMeseros"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Meseros"
        CType(Me.dgMeseros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtidMesero As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNombre As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbEstatus As System.Windows.Forms.ComboBox
    Friend WithEvents dgMeseros As System.Windows.Forms.DataGridView
    Friend WithEvents RadPanel1 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnPermisos As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
