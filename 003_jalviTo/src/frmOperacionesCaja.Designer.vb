<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOperacionesCaja
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cbOperacion = New System.Windows.Forms.ComboBox
        Me.cbMultiplicador = New System.Windows.Forms.ComboBox
        Me.cbFormaPago = New System.Windows.Forms.ComboBox
        Me.txtImporte = New System.Windows.Forms.TextBox
        Me.txtConcepto = New System.Windows.Forms.TextBox
        Me.dtpFecha = New System.Windows.Forms.DateTimePicker
        Me.dgOperaciones = New System.Windows.Forms.DataGridView
        Me.lblSaldo = New System.Windows.Forms.Label
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton
        Me.btnImprimir = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.dgOperaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Dim vX As Integer = 12
        For Each vPar As Object() In New Object()() {New Object() {"Operación", Me.cbOperacion, 180}, New Object() {"Tipo", Me.cbMultiplicador, 90},
                New Object() {"Forma de pago", Me.cbFormaPago, 180}, New Object() {"Importe", Me.txtImporte, 90}, New Object() {"Concepto", Me.txtConcepto, 200}}
            Me.Controls.Add(New System.Windows.Forms.Label With {.Text = vPar(0), .Location = New System.Drawing.Point(vX, 8), .AutoSize = True})
            CType(vPar(1), Control).Location = New System.Drawing.Point(vX, 26)
            CType(vPar(1), Control).Size = New System.Drawing.Size(vPar(2), 22)
            Me.Controls.Add(CType(vPar(1), Control))
            vX += CInt(vPar(2)) + 8
        Next
        Me.cbOperacion.DropDownStyle = ComboBoxStyle.DropDownList : Me.cbOperacion.Name = "cbOperacion"
        Me.cbMultiplicador.DropDownStyle = ComboBoxStyle.DropDownList : Me.cbMultiplicador.Name = "cbMultiplicador"
        Me.cbFormaPago.DropDownStyle = ComboBoxStyle.DropDownList : Me.cbFormaPago.Name = "cbFormaPago"
        Me.txtImporte.Name = "txtImporte" : Me.txtConcepto.Name = "txtConcepto"
        Me.btnGuardar.Text = "&Guardar" : Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Location = New System.Drawing.Point(vX, 18) : Me.btnGuardar.Size = New System.Drawing.Size(83, 32)
        Me.dtpFecha.Location = New System.Drawing.Point(12, 60) : Me.dtpFecha.Size = New System.Drawing.Size(200, 22) : Me.dtpFecha.Name = "dtpFecha"
        Me.dtpFecha.Format = DateTimePickerFormat.Short
        Me.lblSaldo.Location = New System.Drawing.Point(230, 63) : Me.lblSaldo.AutoSize = True : Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold)
        Me.dgOperaciones.Location = New System.Drawing.Point(12, 90) : Me.dgOperaciones.Size = New System.Drawing.Size(850, 300)
        Me.dgOperaciones.AllowUserToAddRows = False : Me.dgOperaciones.ReadOnly = True : Me.dgOperaciones.Name = "dgOperaciones"
        Me.btnImprimir.Text = "&Imprimir" : Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Location = New System.Drawing.Point(692, 398) : Me.btnImprimir.Size = New System.Drawing.Size(83, 35)
        Me.btnCerrar.Text = "C&errar" : Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Location = New System.Drawing.Point(779, 398) : Me.btnCerrar.Size = New System.Drawing.Size(83, 35)
        Me.Controls.AddRange(New Control() {Me.btnGuardar, Me.dtpFecha, Me.lblSaldo, Me.dgOperaciones, Me.btnImprimir, Me.btnCerrar})
        Me.ClientSize = New System.Drawing.Size(874, 444)
        Me.Name = "frmOperacionesCaja"
        Me.Text = "Movimientos de caja"
        CType(Me.dgOperaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents cbOperacion As System.Windows.Forms.ComboBox
    Friend WithEvents cbMultiplicador As System.Windows.Forms.ComboBox
    Friend WithEvents cbFormaPago As System.Windows.Forms.ComboBox
    Friend WithEvents txtImporte As System.Windows.Forms.TextBox
    Friend WithEvents txtConcepto As System.Windows.Forms.TextBox
    Friend WithEvents dtpFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents dgOperaciones As System.Windows.Forms.DataGridView
    Friend WithEvents lblSaldo As System.Windows.Forms.Label
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
