<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehicularReportes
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVehicularReportes))
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.crVehicularReportes = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.dtpFechaFinal = New Telerik.WinControls.UI.RadDateTimePicker
        Me.dtpFechaInicial = New Telerik.WinControls.UI.RadDateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblReporteCartaMensual = New System.Windows.Forms.LinkLabel
        Me.lnkDetalleHologramas = New System.Windows.Forms.LinkLabel
        Me.lblHologramasDanados = New System.Windows.Forms.LinkLabel
        Me.lnkCorteCaja = New System.Windows.Forms.LinkLabel
        Me.lnkResumen = New System.Windows.Forms.LinkLabel
        Me.lnkConsolidado = New System.Windows.Forms.LinkLabel
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaFinal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 467)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.Size = New System.Drawing.Size(920, 83)
        Me.RadPanelBar1.TabIndex = 18
        Me.RadPanelBar1.Text = "RadPanelBar1"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(826, 37)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(78, 35)
        Me.btnCerrar.TabIndex = 4
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement1
        '
        Me.RadPanelBarGroupElement1.Caption = "Imprimir reportes módulo verificación"
        Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement1.Expanded = True
        Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
        Me.RadPanelBarGroupElement1.Text = "Imprimir reportes módulo verificación"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 1000
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolTip1.InitialDelay = 10
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.UseAnimation = False
        Me.ToolTip1.UseFading = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(32, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 19)
        Me.Label1.TabIndex = 217
        Me.Label1.Text = "Fecha inicial:"
        '
        'crVehicularReportes
        '
        Me.crVehicularReportes.ActiveViewIndex = -1
        Me.crVehicularReportes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crVehicularReportes.DisplayBackgroundEdge = False
        Me.crVehicularReportes.DisplayGroupTree = False
        Me.crVehicularReportes.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.crVehicularReportes.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.crVehicularReportes.Location = New System.Drawing.Point(0, 109)
        Me.crVehicularReportes.Name = "crVehicularReportes"
        Me.crVehicularReportes.SelectionFormula = ""
        Me.crVehicularReportes.ShowCloseButton = False
        Me.crVehicularReportes.ShowGroupTreeButton = False
        Me.crVehicularReportes.Size = New System.Drawing.Size(920, 358)
        Me.crVehicularReportes.TabIndex = 228
        Me.crVehicularReportes.ViewTimeSelectionFormula = ""
        '
        'dtpFechaFinal
        '
        Me.dtpFechaFinal.AutoSize = True
        Me.dtpFechaFinal.Checked = True
        Me.dtpFechaFinal.Culture = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaFinal.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpFechaFinal.Location = New System.Drawing.Point(357, 45)
        Me.dtpFechaFinal.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.dtpFechaFinal.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaFinal.Name = "dtpFechaFinal"
        Me.dtpFechaFinal.NullDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaFinal.Size = New System.Drawing.Size(95, 22)
        Me.dtpFechaFinal.TabIndex = 220
        Me.dtpFechaFinal.Text = "Fecha final"
        Me.dtpFechaFinal.Value = New Date(2010, 6, 25, 19, 22, 10, 904)
        '
        'dtpFechaInicial
        '
        Me.dtpFechaInicial.AutoSize = True
        Me.dtpFechaInicial.Checked = True
        Me.dtpFechaInicial.Culture = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaInicial.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpFechaInicial.Location = New System.Drawing.Point(149, 45)
        Me.dtpFechaInicial.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.dtpFechaInicial.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaInicial.Name = "dtpFechaInicial"
        Me.dtpFechaInicial.NullDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaInicial.Size = New System.Drawing.Size(95, 22)
        Me.dtpFechaInicial.TabIndex = 219
        Me.dtpFechaInicial.Text = "Fecha inicial"
        Me.dtpFechaInicial.Value = New Date(2010, 6, 25, 19, 22, 10, 904)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(252, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 19)
        Me.Label2.TabIndex = 218
        Me.Label2.Text = "Fecha final:"
        '
        'lblReporteCartaMensual
        '
        Me.lblReporteCartaMensual.AutoSize = True
        Me.lblReporteCartaMensual.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReporteCartaMensual.Location = New System.Drawing.Point(12, 70)
        Me.lblReporteCartaMensual.Name = "lblReporteCartaMensual"
        Me.lblReporteCartaMensual.Size = New System.Drawing.Size(154, 26)
        Me.lblReporteCartaMensual.TabIndex = 230
        Me.lblReporteCartaMensual.TabStop = True
        Me.lblReporteCartaMensual.Text = "Carta mensual"
        '
        'lnkDetalleHologramas
        '
        Me.lnkDetalleHologramas.AutoSize = True
        Me.lnkDetalleHologramas.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDetalleHologramas.Location = New System.Drawing.Point(284, 70)
        Me.lnkDetalleHologramas.Name = "lnkDetalleHologramas"
        Me.lnkDetalleHologramas.Size = New System.Drawing.Size(86, 26)
        Me.lnkDetalleHologramas.TabIndex = 231
        Me.lnkDetalleHologramas.TabStop = True
        Me.lnkDetalleHologramas.Text = "Detalle "
        '
        'lblHologramasDanados
        '
        Me.lblHologramasDanados.AutoSize = True
        Me.lblHologramasDanados.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHologramasDanados.Location = New System.Drawing.Point(385, 70)
        Me.lblHologramasDanados.Name = "lblHologramasDanados"
        Me.lblHologramasDanados.Size = New System.Drawing.Size(99, 26)
        Me.lblHologramasDanados.TabIndex = 232
        Me.lblHologramasDanados.TabStop = True
        Me.lblHologramasDanados.Text = "Dañados"
        '
        'lnkCorteCaja
        '
        Me.lnkCorteCaja.AutoSize = True
        Me.lnkCorteCaja.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkCorteCaja.Location = New System.Drawing.Point(504, 70)
        Me.lnkCorteCaja.Name = "lnkCorteCaja"
        Me.lnkCorteCaja.Size = New System.Drawing.Size(141, 26)
        Me.lnkCorteCaja.TabIndex = 233
        Me.lnkCorteCaja.TabStop = True
        Me.lnkCorteCaja.Text = "Corte de caja"
        '
        'lnkResumen
        '
        Me.lnkResumen.AutoSize = True
        Me.lnkResumen.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkResumen.Location = New System.Drawing.Point(172, 70)
        Me.lnkResumen.Name = "lnkResumen"
        Me.lnkResumen.Size = New System.Drawing.Size(106, 26)
        Me.lnkResumen.TabIndex = 234
        Me.lnkResumen.TabStop = True
        Me.lnkResumen.Text = "Resumen"
        '
        'lnkConsolidado
        '
        Me.lnkConsolidado.AutoSize = True
        Me.lnkConsolidado.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkConsolidado.Location = New System.Drawing.Point(664, 70)
        Me.lnkConsolidado.Name = "lnkConsolidado"
        Me.lnkConsolidado.Size = New System.Drawing.Size(133, 26)
        Me.lnkConsolidado.TabIndex = 235
        Me.lnkConsolidado.TabStop = True
        Me.lnkConsolidado.Text = "Consolidado"
        '
        'frmVehicularReportes
        '
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(920, 550)
        Me.Controls.Add(Me.lnkConsolidado)
        Me.Controls.Add(Me.lnkResumen)
        Me.Controls.Add(Me.lnkCorteCaja)
        Me.Controls.Add(Me.lblHologramasDanados)
        Me.Controls.Add(Me.lnkDetalleHologramas)
        Me.Controls.Add(Me.lblReporteCartaMensual)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.crVehicularReportes)
        Me.Controls.Add(Me.dtpFechaFinal)
        Me.Controls.Add(Me.dtpFechaInicial)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmVehicularReportes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmVehicularReportes"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaFinal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement1 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents crVehicularReportes As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents dtpFechaFinal As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents dtpFechaInicial As Telerik.WinControls.UI.RadDateTimePicker
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblReporteCartaMensual As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkDetalleHologramas As System.Windows.Forms.LinkLabel
    Friend WithEvents lblHologramasDanados As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkCorteCaja As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkResumen As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkConsolidado As System.Windows.Forms.LinkLabel
End Class
