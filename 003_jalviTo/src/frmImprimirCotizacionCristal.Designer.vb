<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirCotizacionCristal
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
        Me.crCotizacion = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbFormato = New System.Windows.Forms.ComboBox()
        Me.btnImprimir = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'crCotizacion
        '
        Me.crCotizacion.ActiveViewIndex = -1
        Me.crCotizacion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crCotizacion.DisplayBackgroundEdge = False
        Me.crCotizacion.DisplayGroupTree = False
        Me.crCotizacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crCotizacion.Location = New System.Drawing.Point(0, 0)
        Me.crCotizacion.Name = "crCotizacion"
        Me.crCotizacion.SelectionFormula = ""
        Me.crCotizacion.ShowCloseButton = False
        Me.crCotizacion.ShowGroupTreeButton = False
        Me.crCotizacion.ShowPageNavigateButtons = False
        Me.crCotizacion.Size = New System.Drawing.Size(795, 485)
        Me.crCotizacion.TabIndex = 0
        Me.crCotizacion.ViewTimeSelectionFormula = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(145, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Seleccione formato:"
        '
        'cbFormato
        '
        Me.cbFormato.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormato.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormato.FormattingEnabled = True
        Me.cbFormato.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFormato.Items.AddRange(New Object() {"Formato Interno", "Formato Cliente"})
        Me.cbFormato.Location = New System.Drawing.Point(270, 27)
        Me.cbFormato.Name = "cbFormato"
        Me.cbFormato.Size = New System.Drawing.Size(250, 22)
        Me.cbFormato.TabIndex = 10
        Me.cbFormato.Tag = "TipoDocumento"
        '
        'btnImprimir
        '
        Me.btnImprimir.Location = New System.Drawing.Point(526, 25)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(75, 23)
        Me.btnImprimir.TabIndex = 8
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'frmImprimirCotizacionCristal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 485)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbFormato)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.crCotizacion)
        Me.Name = "frmImprimirCotizacionCristal"
        Me.Text = "frmImprimirCotizacionCristal"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents crCotizacion As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents cbFormato As System.Windows.Forms.ComboBox
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
End Class
