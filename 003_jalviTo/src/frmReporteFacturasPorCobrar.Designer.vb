<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReporteFacturasPorCobrar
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
        Me.dtpFechaInicial = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpFechaFinal = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.cbComisionista = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cbTipoDocumento = New System.Windows.Forms.ComboBox
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton
        Me.dgFacturas = New System.Windows.Forms.DataGridView
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.btnCobros = New Telerik.WinControls.UI.RadButton
        Me.btnBitacora = New Telerik.WinControls.UI.RadButton
        Me.btnImprimir = New Telerik.WinControls.UI.RadButton
        Me.btnExport = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgFacturas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCobros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBitacora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Size = New System.Drawing.Size(50, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Del:"
        '
        'dtpFechaInicial
        '
        Me.dtpFechaInicial.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpFechaInicial.Location = New System.Drawing.Point(65, 12)
        Me.dtpFechaInicial.Size = New System.Drawing.Size(110, 22)
        Me.dtpFechaInicial.Name = "dtpFechaInicial"
        Me.dtpFechaInicial.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(185, 15)
        Me.Label2.Size = New System.Drawing.Size(30, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "al:"
        '
        'dtpFechaFinal
        '
        Me.dtpFechaFinal.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpFechaFinal.Location = New System.Drawing.Point(218, 12)
        Me.dtpFechaFinal.Size = New System.Drawing.Size(110, 22)
        Me.dtpFechaFinal.Name = "dtpFechaFinal"
        Me.dtpFechaFinal.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(340, 15)
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Comisionista:"
        '
        'cbComisionista
        '
        Me.cbComisionista.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbComisionista.Location = New System.Drawing.Point(432, 12)
        Me.cbComisionista.Size = New System.Drawing.Size(220, 22)
        Me.cbComisionista.Name = "cbComisionista"
        Me.cbComisionista.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(660, 15)
        Me.Label5.Size = New System.Drawing.Size(70, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Documento:"
        '
        'cbTipoDocumento
        '
        Me.cbTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoDocumento.Location = New System.Drawing.Point(735, 12)
        Me.cbTipoDocumento.Size = New System.Drawing.Size(150, 22)
        Me.cbTipoDocumento.Name = "cbTipoDocumento"
        Me.cbTipoDocumento.TabIndex = 7
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(895, 8)
        Me.btnBuscar.Size = New System.Drawing.Size(90, 30)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.TabIndex = 8
        Me.btnBuscar.Text = "&Buscar"
        '
        'dgFacturas
        '
        Me.dgFacturas.AllowUserToAddRows = False
        Me.dgFacturas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgFacturas.ReadOnly = True
        Me.dgFacturas.Location = New System.Drawing.Point(12, 45)
        Me.dgFacturas.Size = New System.Drawing.Size(976, 480)
        Me.dgFacturas.Name = "dgFacturas"
        Me.dgFacturas.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(700, 540)
        Me.Label4.Size = New System.Drawing.Size(90, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Saldo total:"
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(795, 537)
        Me.txtTotal.Size = New System.Drawing.Size(120, 22)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.TabIndex = 11
        '
        'btnCobros
        '
        Me.btnCobros.Location = New System.Drawing.Point(12, 535)
        Me.btnCobros.Size = New System.Drawing.Size(90, 32)
        Me.btnCobros.Name = "btnCobros"
        Me.btnCobros.TabIndex = 12
        Me.btnCobros.Text = "C&obros"
        '
        'btnBitacora
        '
        Me.btnBitacora.Location = New System.Drawing.Point(110, 535)
        Me.btnBitacora.Size = New System.Drawing.Size(90, 32)
        Me.btnBitacora.Name = "btnBitacora"
        Me.btnBitacora.TabIndex = 13
        Me.btnBitacora.Text = "Bi&tácora"
        '
        'btnImprimir
        '
        Me.btnImprimir.Location = New System.Drawing.Point(208, 535)
        Me.btnImprimir.Size = New System.Drawing.Size(90, 32)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.TabIndex = 14
        Me.btnImprimir.Text = "&Imprimir"
        '
        'btnExport
        '
        Me.btnExport.Location = New System.Drawing.Point(306, 535)
        Me.btnExport.Size = New System.Drawing.Size(90, 32)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.TabIndex = 15
        Me.btnExport.Text = "&Exportar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(404, 535)
        Me.btnCerrar.Size = New System.Drawing.Size(90, 32)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.TabIndex = 16
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmReporteFacturasPorCobrar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtpFechaInicial)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtpFechaFinal)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cbComisionista)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cbTipoDocumento)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.dgFacturas)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.btnCobros)
        Me.Controls.Add(Me.btnBitacora)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnCerrar)
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmReporteFacturasPorCobrar"
        Me.Text = "Cuentas por cobrar"
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgFacturas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCobros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBitacora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpFechaInicial As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpFechaFinal As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbComisionista As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbTipoDocumento As System.Windows.Forms.ComboBox
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents dgFacturas As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents btnCobros As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBitacora As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnExport As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
