<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCorteZPuntoVenta
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dtpFechaInicial = New System.Windows.Forms.DateTimePicker
        Me.dtpFechaFinal = New System.Windows.Forms.DateTimePicker
        Me.cbTipoDocumento = New System.Windows.Forms.ComboBox
        Me.cbFormaPago = New System.Windows.Forms.ComboBox
        Me.cbCondicionesPago = New System.Windows.Forms.ComboBox
        Me.cbUsuario = New System.Windows.Forms.ComboBox
        Me.dgCorte = New System.Windows.Forms.DataGridView
        Me.lblTotales = New System.Windows.Forms.Label
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton
        Me.btnImprimir = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.dgCorte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Dim vX As Integer = 12
        For Each vPar As Object() In New Object()() {New Object() {"Fecha inicial", Me.dtpFechaInicial, 110}, New Object() {"Fecha final", Me.dtpFechaFinal, 110},
                New Object() {"Documento", Me.cbTipoDocumento, 150}, New Object() {"Forma de pago", Me.cbFormaPago, 150},
                New Object() {"Condiciones", Me.cbCondicionesPago, 150}, New Object() {"Usuario", Me.cbUsuario, 150}}
            Me.Controls.Add(New System.Windows.Forms.Label With {.Text = vPar(0), .Location = New System.Drawing.Point(vX, 8), .AutoSize = True})
            CType(vPar(1), Control).Location = New System.Drawing.Point(vX, 26)
            CType(vPar(1), Control).Size = New System.Drawing.Size(vPar(2), 22)
            Me.Controls.Add(CType(vPar(1), Control))
            vX += CInt(vPar(2)) + 8
        Next
        Me.dtpFechaInicial.Format = DateTimePickerFormat.Short : Me.dtpFechaInicial.Name = "dtpFechaInicial"
        Me.dtpFechaFinal.Format = DateTimePickerFormat.Short : Me.dtpFechaFinal.Name = "dtpFechaFinal"
        For Each vCombo As ComboBox In New ComboBox() {Me.cbTipoDocumento, Me.cbFormaPago, Me.cbCondicionesPago, Me.cbUsuario}
            vCombo.DropDownStyle = ComboBoxStyle.DropDownList
        Next
        Me.cbTipoDocumento.Name = "cbTipoDocumento" : Me.cbFormaPago.Name = "cbFormaPago" : Me.cbCondicionesPago.Name = "cbCondicionesPago" : Me.cbUsuario.Name = "cbUsuario"
        Me.btnBuscar.Text = "&Buscar" : Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Location = New System.Drawing.Point(vX, 18) : Me.btnBuscar.Size = New System.Drawing.Size(83, 32)
        Me.dgCorte.Location = New System.Drawing.Point(12, 60) : Me.dgCorte.Size = New System.Drawing.Size(960, 340)
        Me.dgCorte.AllowUserToAddRows = False : Me.dgCorte.ReadOnly = True : Me.dgCorte.Name = "dgCorte"
        Me.lblTotales.Location = New System.Drawing.Point(12, 408) : Me.lblTotales.AutoSize = True : Me.lblTotales.Name = "lblTotales"
        Me.lblTotales.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnImprimir.Text = "&Imprimir" : Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Location = New System.Drawing.Point(802, 404) : Me.btnImprimir.Size = New System.Drawing.Size(83, 35)
        Me.btnCerrar.Text = "C&errar" : Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Location = New System.Drawing.Point(889, 404) : Me.btnCerrar.Size = New System.Drawing.Size(83, 35)
        Me.Controls.AddRange(New Control() {Me.btnBuscar, Me.dgCorte, Me.lblTotales, Me.btnImprimir, Me.btnCerrar})
        Me.ClientSize = New System.Drawing.Size(984, 450)
        Me.Name = "frmCorteZPuntoVenta"
        Me.Text = "Corte Z"
        CType(Me.dgCorte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents dtpFechaInicial As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFechaFinal As System.Windows.Forms.DateTimePicker
    Friend WithEvents cbTipoDocumento As System.Windows.Forms.ComboBox
    Friend WithEvents cbFormaPago As System.Windows.Forms.ComboBox
    Friend WithEvents cbCondicionesPago As System.Windows.Forms.ComboBox
    Friend WithEvents cbUsuario As System.Windows.Forms.ComboBox
    Friend WithEvents dgCorte As System.Windows.Forms.DataGridView
    Friend WithEvents lblTotales As System.Windows.Forms.Label
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
