<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReporteInventariosMaximo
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReporteInventariosMaximo))
        Me.dgMaximo = New System.Windows.Forms.DataGridView()
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnExport = New Telerik.WinControls.UI.RadButton()
        Me.btnImprimir = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.cbFamilia = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbAlmacen = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.dgMaximo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgMaximo
        '
        Me.dgMaximo.AllowUserToAddRows = False
        Me.dgMaximo.AllowUserToDeleteRows = False
        Me.dgMaximo.AllowUserToOrderColumns = True
        Me.dgMaximo.AllowUserToResizeRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        Me.dgMaximo.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.dgMaximo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgMaximo.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgMaximo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dgMaximo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgMaximo.DefaultCellStyle = DataGridViewCellStyle13
        Me.dgMaximo.Location = New System.Drawing.Point(12, 96)
        Me.dgMaximo.MultiSelect = False
        Me.dgMaximo.Name = "dgMaximo"
        Me.dgMaximo.ReadOnly = True
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgMaximo.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dgMaximo.RowHeadersVisible = False
        Me.dgMaximo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgMaximo.Size = New System.Drawing.Size(773, 274)
        Me.dgMaximo.TabIndex = 200
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnExport)
        Me.RadPanelBar3.Controls.Add(Me.btnImprimir)
        Me.RadPanelBar3.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 376)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.Size = New System.Drawing.Size(797, 86)
        Me.RadPanelBar3.TabIndex = 201
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(707, 40)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 5
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.BackColor = System.Drawing.Color.Transparent
        Me.btnExport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExport.Image = My.Resources.Resources.Exportar
        Me.btnExport.Location = New System.Drawing.Point(621, 40)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(80, 35)
        Me.btnExport.TabIndex = 4
        Me.btnExport.Text = "E&xportar"
        Me.btnExport.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.BackColor = System.Drawing.Color.Transparent
        Me.btnImprimir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImprimir.Image = CType(resources.GetObject("btnImprimir.Image"), System.Drawing.Image)
        Me.btnImprimir.Location = New System.Drawing.Point(535, 40)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(80, 35)
        Me.btnImprimir.TabIndex = 6
        Me.btnImprimir.Text = "Im&primir"
        Me.btnImprimir.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.Image = My.Resources.Resources.Buscar2uscar
        Me.btnBuscar.Location = New System.Drawing.Point(449, 40)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(80, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Reporte de productos por encima del Máximo"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Selected = True
        Me.RadPanelBarGroupElement3.Text = "Reporte de cancelaciones por fecha"
        '
        'cbFamilia
        '
        Me.cbFamilia.BackColor = System.Drawing.Color.AliceBlue
        Me.cbFamilia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFamilia.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbFamilia.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.cbFamilia.FormattingEnabled = True
        Me.cbFamilia.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFamilia.IntegralHeight = False
        Me.cbFamilia.Items.AddRange(New Object() {"Formato general", "Formato Morelia"})
        Me.cbFamilia.Location = New System.Drawing.Point(174, 68)
        Me.cbFamilia.Name = "cbFamilia"
        Me.cbFamilia.Size = New System.Drawing.Size(214, 22)
        Me.cbFamilia.TabIndex = 232
        Me.cbFamilia.Tag = "TipoProducto"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(425, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 13)
        Me.Label5.TabIndex = 234
        Me.Label5.Text = "Almacen:"
        '
        'cbAlmacen
        '
        Me.cbAlmacen.BackColor = System.Drawing.Color.AliceBlue
        Me.cbAlmacen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAlmacen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbAlmacen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAlmacen.FormattingEnabled = True
        Me.cbAlmacen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbAlmacen.Location = New System.Drawing.Point(486, 68)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(215, 22)
        Me.cbAlmacen.TabIndex = 233
        Me.cbAlmacen.Tag = "TipoProducto"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(119, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 235
        Me.Label1.Text = "Familia:"
        '
        'frmReporteInventariosMaximo
        '
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(797, 462)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cbAlmacen)
        Me.Controls.Add(Me.cbFamilia)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Controls.Add(Me.dgMaximo)
        Me.Name = "frmReporteInventariosMaximo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmReporteInventariosMaximo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgMaximo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents dgMaximo As System.Windows.Forms.DataGridView
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnExport As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Public WithEvents cbFamilia As System.Windows.Forms.ComboBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents cbAlmacen As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label
End Class
