<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRestaurantMesas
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
        Me.txtidMesa = New Telerik.WinControls.UI.RadTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNombre = New Telerik.WinControls.UI.RadTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbZona = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbEstatus = New System.Windows.Forms.ComboBox()
        Me.dgMesas = New System.Windows.Forms.DataGridView()
        Me.RadPanel1 = New Telerik.WinControls.UI.RadPanel()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        CType(Me.dgMesas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Mesas"
        '
        'txtidMesa
        '
        Me.txtidMesa.Location = New System.Drawing.Point(480, 12)
        Me.txtidMesa.Name = "txtidMesa"
        Me.txtidMesa.Size = New System.Drawing.Size(41, 20)
        Me.txtidMesa.Tag = "idMesa"
        Me.txtidMesa.Visible = False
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
        Me.Label2.Text = "Zona:"
        '
        'cbZona
        '
        Me.cbZona.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbZona.Location = New System.Drawing.Point(130, 71)
        Me.cbZona.Name = "cbZona"
        Me.cbZona.Size = New System.Drawing.Size(200, 21)
        Me.cbZona.TabIndex = 1
        Me.cbZona.Tag = "Zona"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Estatus:"
        '
        'cbEstatus
        '
        Me.cbEstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEstatus.Location = New System.Drawing.Point(130, 97)
        Me.cbEstatus.Name = "cbEstatus"
        Me.cbEstatus.Size = New System.Drawing.Size(200, 21)
        Me.cbEstatus.TabIndex = 2
        Me.cbEstatus.Tag = "Estatus"
        '
        'dgMesas
        '
        Me.dgMesas.AllowUserToAddRows = False
        Me.dgMesas.AllowUserToDeleteRows = False
        Me.dgMesas.BackgroundColor = System.Drawing.Color.White
        Me.dgMesas.Location = New System.Drawing.Point(11, 129)
        Me.dgMesas.MultiSelect = False
        Me.dgMesas.Name = "dgMesas"
        Me.dgMesas.ReadOnly = True
        Me.dgMesas.RowHeadersVisible = False
        Me.dgMesas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgMesas.Size = New System.Drawing.Size(515, 248)
        Me.dgMesas.TabIndex = 3
        '
        'RadPanel1
        '
        Me.RadPanel1.Controls.Add(Me.btnBuscar)
        Me.RadPanel1.Controls.Add(Me.btnLimpiar)
        Me.RadPanel1.Controls.Add(Me.btnGuardar)
        Me.RadPanel1.Controls.Add(Me.btnCerrar)
        Me.RadPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanel1.Name = "RadPanel1"
        Me.RadPanel1.Size = New System.Drawing.Size(541, 50)
        Me.RadPanel1.TabIndex = 4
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
        'btnCerrar
        '
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(444, 6)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(83, 39)
        Me.btnCerrar.TabIndex = 3
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmRestaurantMesas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(541, 433)
        Me.Controls.Add(Me.RadPanel1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.dgMesas)
        Me.Controls.Add(Me.txtidMesa)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cbZona)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cbEstatus)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Name = "frmRestaurantMesas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mesas"
        CType(Me.dgMesas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtidMesa As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNombre As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbZona As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbEstatus As System.Windows.Forms.ComboBox
    Friend WithEvents dgMesas As System.Windows.Forms.DataGridView
    Friend WithEvents RadPanel1 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
