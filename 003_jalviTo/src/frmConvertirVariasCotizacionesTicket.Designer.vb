<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConvertirVariasCotizacionesTicket
    Inherits Telerik.WinControls.UI.ShapedForm

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblBuscar = New System.Windows.Forms.Label
        Me.txtBuscar = New System.Windows.Forms.TextBox
        Me.dgDocumentos = New System.Windows.Forms.DataGridView
        Me.btnAceptar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.dgDocumentos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lblBuscar.Text = "Cliente"
        Me.lblBuscar.AutoSize = True
        Me.lblBuscar.Location = New System.Drawing.Point(12, 15)
        Me.txtBuscar.Location = New System.Drawing.Point(80, 12)
        Me.txtBuscar.Size = New System.Drawing.Size(300, 22)
        Me.txtBuscar.Name = "txtBuscar"
        Me.dgDocumentos.Location = New System.Drawing.Point(12, 42)
        Me.dgDocumentos.Size = New System.Drawing.Size(660, 300)
        Me.dgDocumentos.AllowUserToAddRows = False
        Me.dgDocumentos.AllowUserToDeleteRows = False
        Me.dgDocumentos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.dgDocumentos.MultiSelect = False
        Me.dgDocumentos.Name = "dgDocumentos"
        Me.btnAceptar.Text = "&Aceptar"
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Location = New System.Drawing.Point(502, 352)
        Me.btnAceptar.Size = New System.Drawing.Size(83, 35)
        Me.btnCerrar.Text = "C&errar"
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Location = New System.Drawing.Point(589, 352)
        Me.btnCerrar.Size = New System.Drawing.Size(83, 35)
        Me.Controls.AddRange(New Control() {Me.lblBuscar, Me.txtBuscar, Me.dgDocumentos, Me.btnAceptar, Me.btnCerrar})
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(684, 398)
        Me.Name = "frmConvertirVariasCotizacionesTicket"
        Me.Text = "Convertir cotizaciones en ticket"
        CType(Me.dgDocumentos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lblBuscar As System.Windows.Forms.Label
    Friend WithEvents txtBuscar As System.Windows.Forms.TextBox
    Friend WithEvents dgDocumentos As System.Windows.Forms.DataGridView
    Friend WithEvents btnAceptar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
