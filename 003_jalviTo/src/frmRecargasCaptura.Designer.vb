<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecargasCaptura
    Inherits Telerik.WinControls.UI.ShapedForm

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cbBolsa = New System.Windows.Forms.ComboBox
        Me.dgProductos = New System.Windows.Forms.DataGridView
        Me.lblMensaje = New System.Windows.Forms.Label
        Me.btnVender = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.dgProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.Controls.Add(New System.Windows.Forms.Label With {.Text = "Tipo", .Location = New System.Drawing.Point(12, 15), .AutoSize = True})
        Me.cbBolsa.Location = New System.Drawing.Point(60, 12) : Me.cbBolsa.Size = New System.Drawing.Size(260, 22)
        Me.cbBolsa.DropDownStyle = ComboBoxStyle.DropDownList : Me.cbBolsa.Name = "cbBolsa"
        Me.dgProductos.Location = New System.Drawing.Point(12, 44) : Me.dgProductos.Size = New System.Drawing.Size(560, 300)
        Me.dgProductos.AllowUserToAddRows = False : Me.dgProductos.ReadOnly = True : Me.dgProductos.Name = "dgProductos"
        Me.dgProductos.SelectionMode = DataGridViewSelectionMode.FullRowSelect : Me.dgProductos.MultiSelect = False
        Me.lblMensaje.Location = New System.Drawing.Point(12, 350) : Me.lblMensaje.Size = New System.Drawing.Size(560, 36) : Me.lblMensaje.Name = "lblMensaje"
        Me.btnVender.Text = "&Vender" : Me.btnVender.Name = "btnVender"
        Me.btnVender.Location = New System.Drawing.Point(402, 390) : Me.btnVender.Size = New System.Drawing.Size(83, 35)
        Me.btnCerrar.Text = "C&errar" : Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Location = New System.Drawing.Point(489, 390) : Me.btnCerrar.Size = New System.Drawing.Size(83, 35)
        Me.Controls.AddRange(New Control() {Me.cbBolsa, Me.dgProductos, Me.lblMensaje, Me.btnVender, Me.btnCerrar})
        Me.ClientSize = New System.Drawing.Size(584, 436)
        Me.Name = "frmRecargasCaptura"
        Me.Text = "Recargas y pago de servicios"
        CType(Me.dgProductos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents cbBolsa As System.Windows.Forms.ComboBox
    Friend WithEvents dgProductos As System.Windows.Forms.DataGridView
    Friend WithEvents lblMensaje As System.Windows.Forms.Label
    Friend WithEvents btnVender As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
