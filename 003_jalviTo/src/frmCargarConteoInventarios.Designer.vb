<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCargarConteoInventarios
    Inherits Telerik.WinControls.UI.ShapedForm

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbAlmacen = New System.Windows.Forms.ComboBox
        Me.btnAbrir = New Telerik.WinControls.UI.RadButton
        Me.lblRuta = New System.Windows.Forms.Label
        Me.dgConteo = New System.Windows.Forms.DataGridView
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.btnAbrir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgConteo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Almacén:"
        '
        'cbAlmacen
        '
        Me.cbAlmacen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAlmacen.Location = New System.Drawing.Point(75, 12)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(200, 21)
        Me.cbAlmacen.TabIndex = 1
        '
        'btnAbrir
        '
        Me.btnAbrir.Location = New System.Drawing.Point(290, 8)
        Me.btnAbrir.Name = "btnAbrir"
        Me.btnAbrir.Size = New System.Drawing.Size(110, 32)
        Me.btnAbrir.TabIndex = 2
        Me.btnAbrir.Text = "&Abrir libro"
        '
        'lblRuta
        '
        Me.lblRuta.Location = New System.Drawing.Point(410, 15)
        Me.lblRuta.Name = "lblRuta"
        Me.lblRuta.Size = New System.Drawing.Size(398, 20)
        Me.lblRuta.TabIndex = 3
        Me.lblRuta.Text = ""
        '
        'dgConteo
        '
        Me.dgConteo.AllowUserToAddRows = False
        Me.dgConteo.ReadOnly = True
        Me.dgConteo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgConteo.Location = New System.Drawing.Point(12, 45)
        Me.dgConteo.Name = "dgConteo"
        Me.dgConteo.Size = New System.Drawing.Size(796, 420)
        Me.dgConteo.TabIndex = 4
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(620, 478)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(90, 32)
        Me.btnGuardar.TabIndex = 5
        Me.btnGuardar.Text = "&Aplicar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(718, 478)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(90, 32)
        Me.btnCerrar.TabIndex = 6
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmCargarConteoInventarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 520)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbAlmacen)
        Me.Controls.Add(Me.btnAbrir)
        Me.Controls.Add(Me.lblRuta)
        Me.Controls.Add(Me.dgConteo)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.Name = "frmCargarConteoInventarios"
        Me.Text = "Cargar conteo de inventarios"
        CType(Me.btnAbrir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgConteo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbAlmacen As System.Windows.Forms.ComboBox
    Friend WithEvents btnAbrir As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblRuta As System.Windows.Forms.Label
    Friend WithEvents dgConteo As System.Windows.Forms.DataGridView
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
