<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GraficaCobrosVsPagos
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GraficaCobrosVsPagos))
        Me.GraficaCobrosPagos = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.tot = New System.Windows.Forms.Label()
        Me.btnBuscar = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtanio2 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtAnio = New System.Windows.Forms.DateTimePicker()
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement2 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.GraficaCobrosPagos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GraficaCobrosPagos
        '
        ChartArea1.Area3DStyle.Enable3D = True
        ChartArea1.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.Name = "ChartArea1"
        Me.GraficaCobrosPagos.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.GraficaCobrosPagos.Legends.Add(Legend1)
        Me.GraficaCobrosPagos.Location = New System.Drawing.Point(28, 137)
        Me.GraficaCobrosPagos.Name = "GraficaCobrosPagos"
        Me.GraficaCobrosPagos.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SeaGreen
        Series1.ChartArea = "ChartArea1"
        Series1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Series1.Legend = "Legend1"
        Series1.Name = "Total"
        Me.GraficaCobrosPagos.Series.Add(Series1)
        Me.GraficaCobrosPagos.Size = New System.Drawing.Size(1213, 580)
        Me.GraficaCobrosPagos.TabIndex = 0
        Me.GraficaCobrosPagos.Text = "Chart1"
        '
        'tot
        '
        Me.tot.AutoSize = True
        Me.tot.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot.Location = New System.Drawing.Point(905, 731)
        Me.tot.Name = "tot"
        Me.tot.Size = New System.Drawing.Size(71, 25)
        Me.tot.TabIndex = 20
        Me.tot.Text = "Label5"
        '
        'btnBuscar
        '
        Me.btnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscar.Location = New System.Drawing.Point(632, 80)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(147, 30)
        Me.btnBuscar.TabIndex = 25
        Me.btnBuscar.Text = "Buscar"
        Me.btnBuscar.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(321, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 20)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Fecha Final:"
        '
        'dtanio2
        '
        Me.dtanio2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtanio2.Location = New System.Drawing.Point(423, 86)
        Me.dtanio2.Name = "dtanio2"
        Me.dtanio2.Size = New System.Drawing.Size(175, 20)
        Me.dtanio2.TabIndex = 23
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(42, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 20)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Fecha Inicial:"
        '
        'dtAnio
        '
        Me.dtAnio.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtAnio.Location = New System.Drawing.Point(150, 84)
        Me.dtAnio.Name = "dtAnio"
        Me.dtAnio.Size = New System.Drawing.Size(152, 20)
        Me.dtAnio.TabIndex = 21
        '
        'RadPanelBarGroupElement1
        '
        Me.RadPanelBarGroupElement1.Caption = "Imprimir reportes módulo verificación"
        Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement1.Expanded = True
        Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
        Me.RadPanelBarGroupElement1.StretchHorizontally = False
        Me.RadPanelBarGroupElement1.StretchVertically = False
        Me.RadPanelBarGroupElement1.Text = "Gráfica Cobros vs Pagos"
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement2})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 705)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.Size = New System.Drawing.Size(1309, 83)
        Me.RadPanelBar1.TabIndex = 32
        Me.RadPanelBar1.Text = "RadPanelBar1"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(1215, 37)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(78, 35)
        Me.btnCerrar.TabIndex = 4
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement2
        '
        Me.RadPanelBarGroupElement2.Caption = "Grafica Ventas vs Cobros"
        Me.RadPanelBarGroupElement2.ContentPanel.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.RadPanelBarGroupElement2.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement2.Expanded = True
        Me.RadPanelBarGroupElement2.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement2.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement2.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement2.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement2.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement2.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement2.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement2.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement2.Name = "RadPanelBarGroupElement2"
        Me.RadPanelBarGroupElement2.Selected = True
        Me.RadPanelBarGroupElement2.Text = "Grafica Ventas vs Cobros"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(859, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(324, 31)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Gráfica Ventas vs Cobros"
        '
        'GraficaCobrosVsPagos
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1309, 788)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.Controls.Add(Me.tot)
        Me.Controls.Add(Me.GraficaCobrosPagos)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtanio2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtAnio)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GraficaCobrosVsPagos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Grafica Cobros Vs Pagos"
        CType(Me.GraficaCobrosPagos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GraficaCobrosPagos As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents tot As System.Windows.Forms.Label
    Friend WithEvents btnBuscar As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtanio2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtAnio As System.Windows.Forms.DateTimePicker
    Friend WithEvents RadPanelBarGroupElement1 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement2 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
