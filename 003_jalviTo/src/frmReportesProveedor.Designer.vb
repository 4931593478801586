<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportesProveedor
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
        Me.dtpFechaFinal = New Telerik.WinControls.UI.RadDateTimePicker
        Me.dtpFechaInicial = New Telerik.WinControls.UI.RadDateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblProveedor = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtidProveedor = New Telerik.WinControls.UI.RadTextBox
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.lblReporteFacturasRecibidas = New System.Windows.Forms.LinkLabel
        Me.lblReporteFacturasPorPagar = New System.Windows.Forms.LinkLabel
        Me.lblReporteMovimientos = New System.Windows.Forms.LinkLabel
        CType(Me.dtpFechaFinal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtpFechaFinal
        '
        Me.dtpFechaFinal.AutoSize = True
        Me.dtpFechaFinal.Checked = True
        Me.dtpFechaFinal.Culture = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFechaFinal.Location = New System.Drawing.Point(363, 45)
        Me.dtpFechaFinal.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.dtpFechaFinal.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaFinal.Name = "dtpFechaFinal"
        Me.dtpFechaFinal.NullDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaFinal.Size = New System.Drawing.Size(95, 22)
        Me.dtpFechaFinal.TabIndex = 189
        Me.dtpFechaFinal.Text = "Fecha final"
        Me.dtpFechaFinal.Value = New Date(2010, 6, 25, 19, 22, 10, 904)
        '
        'dtpFechaInicial
        '
        Me.dtpFechaInicial.AutoSize = True
        Me.dtpFechaInicial.Checked = True
        Me.dtpFechaInicial.Culture = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaInicial.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFechaInicial.Location = New System.Drawing.Point(140, 41)
        Me.dtpFechaInicial.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.dtpFechaInicial.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaInicial.Name = "dtpFechaInicial"
        Me.dtpFechaInicial.NullDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaInicial.Size = New System.Drawing.Size(95, 22)
        Me.dtpFechaInicial.TabIndex = 188
        Me.dtpFechaInicial.Text = "Fecha inicial"
        Me.dtpFechaInicial.Value = New Date(2010, 6, 25, 19, 22, 10, 904)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(263, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 19)
        Me.Label2.TabIndex = 187
        Me.Label2.Text = "Fecha final:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 19)
        Me.Label1.TabIndex = 186
        Me.Label1.Text = "Fecha inicial:"
        '
        'lblProveedor
        '
        Me.lblProveedor.AutoSize = True
        Me.lblProveedor.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProveedor.Location = New System.Drawing.Point(171, 83)
        Me.lblProveedor.Name = "lblProveedor"
        Me.lblProveedor.Size = New System.Drawing.Size(0, 19)
        Me.lblProveedor.TabIndex = 185
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 83)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(129, 19)
        Me.Label9.TabIndex = 184
        Me.Label9.Text = "REPORTES DE "
        '
        'txtidProveedor
        '
        Me.txtidProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidProveedor.Location = New System.Drawing.Point(35, 8)
        Me.txtidProveedor.MaxLength = 20
        Me.txtidProveedor.Name = "txtidProveedor"
        Me.txtidProveedor.Size = New System.Drawing.Size(69, 20)
        Me.txtidProveedor.TabIndex = 183
        Me.txtidProveedor.Tag = "idProveedor"
        Me.txtidProveedor.Visible = False
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = Global.jalviTo.My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(403, 366)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(88, 39)
        Me.btnCerrar.TabIndex = 181
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblReporteFacturasRecibidas
        '
        Me.lblReporteFacturasRecibidas.AutoSize = True
        Me.lblReporteFacturasRecibidas.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReporteFacturasRecibidas.Location = New System.Drawing.Point(17, 127)
        Me.lblReporteFacturasRecibidas.Name = "lblReporteFacturasRecibidas"
        Me.lblReporteFacturasRecibidas.Size = New System.Drawing.Size(265, 26)
        Me.lblReporteFacturasRecibidas.TabIndex = 192
        Me.lblReporteFacturasRecibidas.TabStop = True
        Me.lblReporteFacturasRecibidas.Text = "Reporte facturas recibidas"
        '
        'lblReporteFacturasPorPagar
        '
        Me.lblReporteFacturasPorPagar.AutoSize = True
        Me.lblReporteFacturasPorPagar.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReporteFacturasPorPagar.Location = New System.Drawing.Point(17, 162)
        Me.lblReporteFacturasPorPagar.Name = "lblReporteFacturasPorPagar"
        Me.lblReporteFacturasPorPagar.Size = New System.Drawing.Size(270, 26)
        Me.lblReporteFacturasPorPagar.TabIndex = 193
        Me.lblReporteFacturasPorPagar.TabStop = True
        Me.lblReporteFacturasPorPagar.Text = "Reporte facturas por pagar"
        '
        'lblReporteMovimientos
        '
        Me.lblReporteMovimientos.AutoSize = True
        Me.lblReporteMovimientos.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReporteMovimientos.Location = New System.Drawing.Point(17, 198)
        Me.lblReporteMovimientos.Name = "lblReporteMovimientos"
        Me.lblReporteMovimientos.Size = New System.Drawing.Size(249, 26)
        Me.lblReporteMovimientos.TabIndex = 194
        Me.lblReporteMovimientos.TabStop = True
        Me.lblReporteMovimientos.Text = "Reporte de movimientos"
        '
        'frmReportesProveedor
        '
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(505, 411)
        Me.Controls.Add(Me.lblReporteMovimientos)
        Me.Controls.Add(Me.lblReporteFacturasPorPagar)
        Me.Controls.Add(Me.lblReporteFacturasRecibidas)
        Me.Controls.Add(Me.dtpFechaFinal)
        Me.Controls.Add(Me.dtpFechaInicial)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblProveedor)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtidProveedor)
        Me.MaximumSize = New System.Drawing.Size(505, 411)
        Me.MinimumSize = New System.Drawing.Size(505, 411)
        Me.Name = "frmReportesProveedor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmReportesProveedor"
        CType(Me.dtpFechaFinal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtpFechaFinal As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents dtpFechaInicial As Telerik.WinControls.UI.RadDateTimePicker
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblProveedor As System.Windows.Forms.Label
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents txtidProveedor As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblReporteFacturasRecibidas As System.Windows.Forms.LinkLabel
    Friend WithEvents lblReporteFacturasPorPagar As System.Windows.Forms.LinkLabel
    Friend WithEvents lblReporteMovimientos As System.Windows.Forms.LinkLabel
End Class
