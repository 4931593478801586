<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteArtesanos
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
        Me.crCotizacionesPeriodo = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnImprimir = New System.Windows.Forms.Button()
        Me.cbFormato = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'crCotizacionesPeriodo
        '
        Me.crCotizacionesPeriodo.ActiveViewIndex = -1
        Me.crCotizacionesPeriodo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crCotizacionesPeriodo.DisplayBackgroundEdge = False
        Me.crCotizacionesPeriodo.DisplayGroupTree = False
        Me.crCotizacionesPeriodo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crCotizacionesPeriodo.Location = New System.Drawing.Point(0, 0)
        Me.crCotizacionesPeriodo.Name = "crCotizacionesPeriodo"
        Me.crCotizacionesPeriodo.SelectionFormula = ""
        Me.crCotizacionesPeriodo.ShowCloseButton = False
        Me.crCotizacionesPeriodo.ShowGroupTreeButton = False
        Me.crCotizacionesPeriodo.Size = New System.Drawing.Size(1063, 607)
        Me.crCotizacionesPeriodo.TabIndex = 1
        Me.crCotizacionesPeriodo.ViewTimeSelectionFormula = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(251, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Seleccione RFC "
        '
        'btnImprimir
        '
        Me.btnImprimir.Location = New System.Drawing.Point(632, 28)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(75, 23)
        Me.btnImprimir.TabIndex = 7
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'cbFormato
        '
        Me.cbFormato.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormato.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormato.FormattingEnabled = True
        Me.cbFormato.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFormato.Items.AddRange(New Object() {"TODOS", "Público en general"})
        Me.cbFormato.Location = New System.Drawing.Point(351, 29)
        Me.cbFormato.Name = "cbFormato"
        Me.cbFormato.Size = New System.Drawing.Size(250, 22)
        Me.cbFormato.TabIndex = 9
        Me.cbFormato.Tag = "TipoDocumento"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(713, 27)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Cerrar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmImprimirReporteArtesanos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1063, 607)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cbFormato)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.crCotizacionesPeriodo)
        Me.Name = "frmImprimirReporteArtesanos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Artesanos michoacanos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents crCotizacionesPeriodo As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Public WithEvents cbFormato As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
