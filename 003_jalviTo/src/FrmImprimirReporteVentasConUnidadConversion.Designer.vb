<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteVentasConUnidadConversion
    Inherits System.Windows.Forms.Form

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
        Me.crVentasProductosUnidadConversion = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crVentasProductosUnidadConversion
        '
        Me.crVentasProductosUnidadConversion.ActiveViewIndex = -1
        Me.crVentasProductosUnidadConversion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crVentasProductosUnidadConversion.DisplayBackgroundEdge = False
        Me.crVentasProductosUnidadConversion.DisplayGroupTree = False
        Me.crVentasProductosUnidadConversion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crVentasProductosUnidadConversion.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.crVentasProductosUnidadConversion.Location = New System.Drawing.Point(0, 0)
        Me.crVentasProductosUnidadConversion.Name = "crVentasProductosUnidadConversion"
        Me.crVentasProductosUnidadConversion.SelectionFormula = ""
        Me.crVentasProductosUnidadConversion.ShowCloseButton = False
        Me.crVentasProductosUnidadConversion.ShowGroupTreeButton = False
        Me.crVentasProductosUnidadConversion.Size = New System.Drawing.Size(813, 491)
        Me.crVentasProductosUnidadConversion.TabIndex = 0
        Me.crVentasProductosUnidadConversion.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteVentasConUnidadConversion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 491)
        Me.Controls.Add(Me.crVentasProductosUnidadConversion)
        Me.Name = "frmImprimirReporteVentasConUnidadConversion"
        Me.Text = "Comprobantes de pago"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crVentasProductosUnidadConversion As CrystalDecisions.Windows.Forms.CrystalReportViewer

End Class
