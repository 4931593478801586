<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GraficaComprasAgrupadas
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
        Dim resources As System.ComponentModel.ComponentResourceManager
		Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
		resources = New System.ComponentModel.ComponentResourceManager(GetType(GraficaComprasAgrupadas))
		Me.tot = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.btnBuscar = New System.Windows.Forms.Button()
		Me.dtMes = New System.Windows.Forms.DateTimePicker()
		Me.dtAnio = New System.Windows.Forms.DateTimePicker()
		Me.graficaCompraAgrupadas = New System.Windows.Forms.DataVisualization.Charting.Chart()
		Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
		Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
		Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
		Me.Label3 = New System.Windows.Forms.Label()
		CType(Me.graficaCompraAgrupadas, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.RadPanelBar1.SuspendLayout()
		CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'tot
		'
		Me.tot.AutoSize = True
		Me.tot.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tot.Location = New System.Drawing.Point(737, 740)
		Me.tot.Name = "tot"
		Me.tot.Size = New System.Drawing.Size(71, 25)
		Me.tot.TabIndex = 20
		Me.tot.Text = "Label5"
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(256, 80)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(43, 20)
		Me.Label2.TabIndex = 19
		Me.Label2.Text = "Mes:"
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(77, 79)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(42, 20)
		Me.Label1.TabIndex = 18
		Me.Label1.Text = "Año:"
		'
		'btnBuscar
		'
		Me.btnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnBuscar.Location = New System.Drawing.Point(479, 74)
		Me.btnBuscar.Name = "btnBuscar"
		Me.btnBuscar.Size = New System.Drawing.Size(147, 30)
		Me.btnBuscar.TabIndex = 17
		Me.btnBuscar.Text = "Buscar"
		Me.btnBuscar.UseVisualStyleBackColor = True
		'
		'dtMes
		'
		Me.dtMes.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.dtMes.Location = New System.Drawing.Point(305, 80)
		Me.dtMes.Name = "dtMes"
		Me.dtMes.Size = New System.Drawing.Size(97, 20)
		Me.dtMes.TabIndex = 16
		'
		'dtAnio
		'
		Me.dtAnio.Format = System.Windows.Forms.DateTimePickerFormat.Custom
		Me.dtAnio.Location = New System.Drawing.Point(125, 79)
		Me.dtAnio.Name = "dtAnio"
		Me.dtAnio.Size = New System.Drawing.Size(100, 20)
		Me.dtAnio.TabIndex = 15
		'
		'graficaCompraAgrupadas
		'
		ChartArea1.Area3DStyle.Enable3D = True
		ChartArea1.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
		ChartArea1.Name = "ChartArea1"
		Me.graficaCompraAgrupadas.ChartAreas.Add(ChartArea1)
		Legend1.Name = "Legend1"
		Me.graficaCompraAgrupadas.Legends.Add(Legend1)
		Me.graficaCompraAgrupadas.Location = New System.Drawing.Point(12, 122)
		Me.graficaCompraAgrupadas.Name = "graficaCompraAgrupadas"
		Me.graficaCompraAgrupadas.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.EarthTones
		Series1.ChartArea = "ChartArea1"
		Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
		Series1.Legend = "Legend1"
		Series1.Name = "Series1"
		Me.graficaCompraAgrupadas.Series.Add(Series1)
		Me.graficaCompraAgrupadas.Size = New System.Drawing.Size(1157, 605)
		Me.graficaCompraAgrupadas.TabIndex = 21
		Me.graficaCompraAgrupadas.Text = "Chart1"
		'
		'RadPanelBar1
		'
		Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
		Me.RadPanelBar1.Caption = "Default Caption"
		Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
		Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
		Me.RadPanelBar1.Location = New System.Drawing.Point(0, 705)
		Me.RadPanelBar1.Name = "RadPanelBar1"
		Me.RadPanelBar1.Size = New System.Drawing.Size(1185, 83)
		Me.RadPanelBar1.TabIndex = 28
		Me.RadPanelBar1.Text = "RadPanelBar1"
		'
		'btnCerrar
		'
		Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
		Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnCerrar.Image = Global.jalviTo.My.Resources.Resources.Close1
		Me.btnCerrar.Location = New System.Drawing.Point(1091, 37)
		Me.btnCerrar.Name = "btnCerrar"
		Me.btnCerrar.Size = New System.Drawing.Size(78, 35)
		Me.btnCerrar.TabIndex = 4
		Me.btnCerrar.Text = "&Cerrar"
		Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
		'
		'RadPanelBarGroupElement1
		'
		Me.RadPanelBarGroupElement1.Caption = "Gráfica Compras Agrupadas por Familia"
		Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
		Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
		Me.RadPanelBarGroupElement1.Expanded = True
		Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
		Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
		Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
		Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
		Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
		Me.RadPanelBarGroupElement1.Text = "Gráfica Compras Agrupadas por Familia"
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(759, 71)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(497, 31)
		Me.Label3.TabIndex = 34
		Me.Label3.Text = "Gráfica Compras Agrupadas por Familia"
		'
		'GraficaComprasAgrupadas
		'
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
		Me.AutoSize = True
		Me.ClientSize = New System.Drawing.Size(1185, 788)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.RadPanelBar1)
		Me.Controls.Add(Me.graficaCompraAgrupadas)
		Me.Controls.Add(Me.tot)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.btnBuscar)
		Me.Controls.Add(Me.dtMes)
		Me.Controls.Add(Me.dtAnio)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "GraficaComprasAgrupadas"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Grafica Compras Agrupadas"
		CType(Me.graficaCompraAgrupadas, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.RadPanelBar1.ResumeLayout(False)
		Me.RadPanelBar1.PerformLayout()
		CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
    Friend WithEvents tot As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnBuscar As System.Windows.Forms.Button
    Friend WithEvents dtMes As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtAnio As System.Windows.Forms.DateTimePicker
    Friend WithEvents graficaCompraAgrupadas As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement1 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
