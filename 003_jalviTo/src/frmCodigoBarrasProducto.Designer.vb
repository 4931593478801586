<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCodigoBarrasProducto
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
        Me.txtIdentificador = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtCantidad = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cbFormato = New System.Windows.Forms.ComboBox
        Me.btnImprimir = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.lblProducto = New System.Windows.Forms.Label
        Me.crCodigoBarras = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Producto:"
        '
        'txtIdentificador
        '
        Me.txtIdentificador.Location = New System.Drawing.Point(75, 12)
        Me.txtIdentificador.Name = "txtIdentificador"
        Me.txtIdentificador.Size = New System.Drawing.Size(160, 21)
        Me.txtIdentificador.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(245, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Etiquetas:"
        '
        'txtCantidad
        '
        Me.txtCantidad.Location = New System.Drawing.Point(308, 12)
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New System.Drawing.Size(50, 21)
        Me.txtCantidad.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(368, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Formato:"
        '
        'cbFormato
        '
        Me.cbFormato.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormato.Location = New System.Drawing.Point(425, 12)
        Me.cbFormato.Name = "cbFormato"
        Me.cbFormato.Size = New System.Drawing.Size(190, 21)
        Me.cbFormato.TabIndex = 5
        '
        'btnImprimir
        '
        Me.btnImprimir.Location = New System.Drawing.Point(625, 8)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(90, 32)
        Me.btnImprimir.TabIndex = 6
        Me.btnImprimir.Text = "&Imprimir"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(718, 8)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(90, 32)
        Me.btnCerrar.TabIndex = 7
        Me.btnCerrar.Text = "&Cerrar"
        '
        'lblProducto
        '
        Me.lblProducto.Location = New System.Drawing.Point(12, 42)
        Me.lblProducto.Name = "lblProducto"
        Me.lblProducto.Size = New System.Drawing.Size(796, 20)
        Me.lblProducto.TabIndex = 8
        Me.lblProducto.Text = ""
        '
        'crCodigoBarras
        '
        Me.crCodigoBarras.ActiveViewIndex = -1
        Me.crCodigoBarras.Location = New System.Drawing.Point(12, 65)
        Me.crCodigoBarras.Name = "crCodigoBarras"
        Me.crCodigoBarras.Size = New System.Drawing.Size(796, 485)
        Me.crCodigoBarras.TabIndex = 9
        '
        'frmCodigoBarrasProducto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 560)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtIdentificador)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtCantidad)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cbFormato)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.lblProducto)
        Me.Controls.Add(Me.crCodigoBarras)
        Me.Name = "frmCodigoBarrasProducto"
        Me.Text = "Código de barras de producto"
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtIdentificador As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCantidad As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbFormato As System.Windows.Forms.ComboBox
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblProducto As System.Windows.Forms.Label
    Friend WithEvents crCodigoBarras As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
