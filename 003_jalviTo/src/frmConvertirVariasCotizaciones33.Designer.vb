<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConvertirVariasCotizaciones33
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
        Me.lblDel = New System.Windows.Forms.Label()
        Me.dtpFechaInicial = New System.Windows.Forms.DateTimePicker()
        Me.lblAl = New System.Windows.Forms.Label()
        Me.dtpFechaFinal = New System.Windows.Forms.DateTimePicker()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.chkDesglosaIEPS = New System.Windows.Forms.CheckBox()
        Me.chkDesglosaIVA = New System.Windows.Forms.CheckBox()
        Me.dgDocumentos = New System.Windows.Forms.DataGridView()
        Me.btnAceptar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'lblDel
        '
        Me.lblDel.Location = New System.Drawing.Point(12, 15)
        Me.lblDel.Name = "lblDel"
        Me.lblDel.Size = New System.Drawing.Size(30, 13)
        Me.lblDel.TabIndex = 0
        Me.lblDel.Text = "Del:"
        Me.lblDel.AutoSize = True
        '
        'dtpFechaInicial
        '
        Me.dtpFechaInicial.Location = New System.Drawing.Point(45, 12)
        Me.dtpFechaInicial.Name = "dtpFechaInicial"
        Me.dtpFechaInicial.Size = New System.Drawing.Size(120, 20)
        Me.dtpFechaInicial.TabIndex = 1
        Me.dtpFechaInicial.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'lblAl
        '
        Me.lblAl.Location = New System.Drawing.Point(175, 15)
        Me.lblAl.Name = "lblAl"
        Me.lblAl.Size = New System.Drawing.Size(20, 13)
        Me.lblAl.TabIndex = 2
        Me.lblAl.Text = "al:"
        Me.lblAl.AutoSize = True
        '
        'dtpFechaFinal
        '
        Me.dtpFechaFinal.Location = New System.Drawing.Point(200, 12)
        Me.dtpFechaFinal.Name = "dtpFechaFinal"
        Me.dtpFechaFinal.Size = New System.Drawing.Size(120, 20)
        Me.dtpFechaFinal.TabIndex = 3
        Me.dtpFechaFinal.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(330, 8)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(80, 28)
        Me.btnBuscar.TabIndex = 4
        Me.btnBuscar.Text = "Buscar"
        '
        'chkDesglosaIEPS
        '
        Me.chkDesglosaIEPS.Location = New System.Drawing.Point(420, 13)
        Me.chkDesglosaIEPS.Name = "chkDesglosaIEPS"
        Me.chkDesglosaIEPS.Size = New System.Drawing.Size(100, 17)
        Me.chkDesglosaIEPS.TabIndex = 5
        Me.chkDesglosaIEPS.Text = "Desglosar IEPS"
        Me.chkDesglosaIEPS.Visible = False
        '
        'chkDesglosaIVA
        '
        Me.chkDesglosaIVA.Location = New System.Drawing.Point(525, 13)
        Me.chkDesglosaIVA.Name = "chkDesglosaIVA"
        Me.chkDesglosaIVA.Size = New System.Drawing.Size(100, 17)
        Me.chkDesglosaIVA.TabIndex = 6
        Me.chkDesglosaIVA.Text = "Desglosar IVA"
        Me.chkDesglosaIVA.Visible = False
        Me.chkDesglosaIVA.Checked = True
        '
        'dgDocumentos
        '
        Me.dgDocumentos.Location = New System.Drawing.Point(12, 42)
        Me.dgDocumentos.Name = "dgDocumentos"
        Me.dgDocumentos.Size = New System.Drawing.Size(616, 330)
        Me.dgDocumentos.TabIndex = 7
        Me.dgDocumentos.AllowUserToAddRows = False
        Me.dgDocumentos.RowHeadersVisible = False
        Me.dgDocumentos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(458, 380)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(80, 30)
        Me.btnAceptar.TabIndex = 8
        Me.btnAceptar.Text = "Aceptar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(548, 380)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 30)
        Me.btnCerrar.TabIndex = 9
        Me.btnCerrar.Text = "Cerrar"
        '
        'frmConvertirVariasCotizaciones33
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 420)
        Me.Controls.Add(Me.lblDel)
        Me.Controls.Add(Me.dtpFechaInicial)
        Me.Controls.Add(Me.lblAl)
        Me.Controls.Add(Me.dtpFechaFinal)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.chkDesglosaIEPS)
        Me.Controls.Add(Me.chkDesglosaIVA)
        Me.Controls.Add(Me.dgDocumentos)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.btnCerrar)
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmConvertirVariasCotizaciones33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Facturar cotizaciones"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDel As System.Windows.Forms.Label
    Friend WithEvents dtpFechaInicial As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblAl As System.Windows.Forms.Label
    Friend WithEvents dtpFechaFinal As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents chkDesglosaIEPS As System.Windows.Forms.CheckBox
    Friend WithEvents chkDesglosaIVA As System.Windows.Forms.CheckBox
    Friend WithEvents dgDocumentos As System.Windows.Forms.DataGridView
    Friend WithEvents btnAceptar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
