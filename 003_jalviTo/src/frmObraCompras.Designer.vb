<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObraCompras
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmObraCompras))
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
    Me.btnExport = New Telerik.WinControls.UI.RadButton()
    Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
    Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
    Me.dgCompras = New System.Windows.Forms.DataGridView()
    Me.txtTotal = New System.Windows.Forms.TextBox()
    Me.Label17 = New System.Windows.Forms.Label()
    Me.txtPagado = New System.Windows.Forms.TextBox()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.dgComprasOculto = New System.Windows.Forms.DataGridView()
    Me.txtSaldo = New System.Windows.Forms.TextBox()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.clObserv = New System.Windows.Forms.DataGridViewButtonColumn()
    CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.RadPanelBar3.SuspendLayout()
    CType(Me.btnExport, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dgCompras, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dgComprasOculto, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'RadPanelBar3
    '
    Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
    Me.RadPanelBar3.Caption = "Default Caption"
    Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadPanelBar3.Controls.Add(Me.btnExport)
    Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
    Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.RadPanelBar3.ForeColor = System.Drawing.Color.MidnightBlue
    Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
    Me.RadPanelBar3.Location = New System.Drawing.Point(0, 416)
    Me.RadPanelBar3.Name = "RadPanelBar3"
    Me.RadPanelBar3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
    Me.RadPanelBar3.Size = New System.Drawing.Size(1173, 89)
    Me.RadPanelBar3.TabIndex = 18
    Me.RadPanelBar3.Text = "RadPanelBar3"
    '
    'btnExport
    '
    Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnExport.BackColor = System.Drawing.Color.Transparent
    Me.btnExport.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnExport.ForeColor = System.Drawing.Color.MidnightBlue
    Me.btnExport.Image = My.Resources.Resources.export_excel_icon
    Me.btnExport.Location = New System.Drawing.Point(985, 42)
    Me.btnExport.Name = "btnExport"
    Me.btnExport.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
    Me.btnExport.Size = New System.Drawing.Size(79, 35)
    Me.btnExport.TabIndex = 8
    Me.btnExport.Text = "E&xportar"
    Me.btnExport.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
    '
    'btnCerrar
    '
    Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
    Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
    Me.btnCerrar.Image = My.Resources.Resources.Close1
    Me.btnCerrar.Location = New System.Drawing.Point(1080, 42)
    Me.btnCerrar.Name = "btnCerrar"
    Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
    Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
    Me.btnCerrar.TabIndex = 4
    Me.btnCerrar.Text = "&Cerrar"
    Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
    '
    'RadPanelBarGroupElement3
    '
    Me.RadPanelBarGroupElement3.Caption = "COMPRAS"
    Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
    Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
    Me.RadPanelBarGroupElement3.Expanded = True
    Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
    Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
    Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
    Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
    Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
    Me.RadPanelBarGroupElement3.Selected = True
    Me.RadPanelBarGroupElement3.Text = "Compras"
    '
    'dgCompras
    '
    Me.dgCompras.AllowUserToAddRows = False
    Me.dgCompras.AllowUserToDeleteRows = False
    Me.dgCompras.AllowUserToOrderColumns = True
    Me.dgCompras.AllowUserToResizeRows = False
    DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
    DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
    DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
    DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
    Me.dgCompras.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
    Me.dgCompras.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.dgCompras.BackgroundColor = System.Drawing.Color.White
    DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
    DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.dgCompras.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
    Me.dgCompras.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.dgCompras.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clObserv})
    Me.dgCompras.Location = New System.Drawing.Point(13, 32)
    Me.dgCompras.MultiSelect = False
    Me.dgCompras.Name = "dgCompras"
    Me.dgCompras.ReadOnly = True
    Me.dgCompras.RowHeadersVisible = False
    Me.dgCompras.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.dgCompras.Size = New System.Drawing.Size(1147, 352)
    Me.dgCompras.TabIndex = 15
    '
    'txtTotal
    '
    Me.txtTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txtTotal.BackColor = System.Drawing.Color.AliceBlue
    Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtTotal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.txtTotal.Enabled = False
    Me.txtTotal.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtTotal.Location = New System.Drawing.Point(602, 390)
    Me.txtTotal.MaxLength = 20
    Me.txtTotal.Name = "txtTotal"
    Me.txtTotal.ReadOnly = True
    Me.txtTotal.Size = New System.Drawing.Size(115, 17)
    Me.txtTotal.TabIndex = 24
    Me.txtTotal.TabStop = False
    Me.txtTotal.Tag = ""
    '
    'Label17
    '
    Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label17.AutoSize = True
    Me.Label17.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label17.ForeColor = System.Drawing.Color.MidnightBlue
    Me.Label17.Location = New System.Drawing.Point(482, 389)
    Me.Label17.Name = "Label17"
    Me.Label17.Size = New System.Drawing.Size(109, 19)
    Me.Label17.TabIndex = 23
    Me.Label17.Text = "Total compras:"
    Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'txtPagado
    '
    Me.txtPagado.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txtPagado.BackColor = System.Drawing.Color.AliceBlue
    Me.txtPagado.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtPagado.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.txtPagado.Enabled = False
    Me.txtPagado.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtPagado.Location = New System.Drawing.Point(839, 390)
    Me.txtPagado.MaxLength = 20
    Me.txtPagado.Name = "txtPagado"
    Me.txtPagado.ReadOnly = True
    Me.txtPagado.Size = New System.Drawing.Size(115, 17)
    Me.txtPagado.TabIndex = 26
    Me.txtPagado.TabStop = False
    Me.txtPagado.Tag = ""
    '
    'Label1
    '
    Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
    Me.Label1.Location = New System.Drawing.Point(719, 389)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(102, 19)
    Me.Label1.TabIndex = 25
    Me.Label1.Text = "Total pagado:"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'dgComprasOculto
    '
    Me.dgComprasOculto.AllowUserToAddRows = False
    Me.dgComprasOculto.AllowUserToDeleteRows = False
    Me.dgComprasOculto.AllowUserToOrderColumns = True
    Me.dgComprasOculto.AllowUserToResizeRows = False
    DataGridViewCellStyle4.BackColor = System.Drawing.Color.AliceBlue
    DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
    DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
    DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
    Me.dgComprasOculto.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
    Me.dgComprasOculto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.dgComprasOculto.BackgroundColor = System.Drawing.Color.White
    DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
    DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.dgComprasOculto.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
    Me.dgComprasOculto.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.dgComprasOculto.Location = New System.Drawing.Point(447, 58)
    Me.dgComprasOculto.MultiSelect = False
    Me.dgComprasOculto.Name = "dgComprasOculto"
    Me.dgComprasOculto.ReadOnly = True
    Me.dgComprasOculto.RowHeadersVisible = False
    Me.dgComprasOculto.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.dgComprasOculto.Size = New System.Drawing.Size(267, 21)
    Me.dgComprasOculto.TabIndex = 27
    '
    'txtSaldo
    '
    Me.txtSaldo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txtSaldo.BackColor = System.Drawing.Color.AliceBlue
    Me.txtSaldo.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtSaldo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.txtSaldo.Enabled = False
    Me.txtSaldo.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtSaldo.Location = New System.Drawing.Point(1039, 390)
    Me.txtSaldo.MaxLength = 20
    Me.txtSaldo.Name = "txtSaldo"
    Me.txtSaldo.ReadOnly = True
    Me.txtSaldo.Size = New System.Drawing.Size(115, 17)
    Me.txtSaldo.TabIndex = 29
    Me.txtSaldo.TabStop = False
    Me.txtSaldo.Tag = ""
    '
    'Label2
    '
    Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
    Me.Label2.Location = New System.Drawing.Point(973, 389)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(51, 19)
    Me.Label2.TabIndex = 28
    Me.Label2.Text = "Saldo:"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'clObserv
    '
    Me.clObserv.HeaderText = "Observaciones"
    Me.clObserv.Name = "clObserv"
    Me.clObserv.ReadOnly = True
    Me.clObserv.Text = "Observaciones"
    Me.clObserv.ToolTipText = "Observaciones"
    Me.clObserv.UseColumnTextForButtonValue = True
    Me.clObserv.Width = 80
    '
    'frmObraCompras
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.AliceBlue
    Me.ClientSize = New System.Drawing.Size(1173, 505)
    Me.Controls.Add(Me.txtSaldo)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.txtPagado)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.txtTotal)
    Me.Controls.Add(Me.Label17)
    Me.Controls.Add(Me.dgCompras)
    Me.Controls.Add(Me.RadPanelBar3)
    Me.Controls.Add(Me.dgComprasOculto)
    Me.Name = "frmObraCompras"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "frmObraCompras"
    CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.RadPanelBar3.ResumeLayout(False)
    Me.RadPanelBar3.PerformLayout()
    CType(Me.btnExport, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dgCompras, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dgComprasOculto, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
  Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
  Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
  Public WithEvents dgCompras As System.Windows.Forms.DataGridView
  Friend WithEvents txtTotal As System.Windows.Forms.TextBox
  Public WithEvents Label17 As System.Windows.Forms.Label
  Friend WithEvents txtPagado As System.Windows.Forms.TextBox
  Public WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents btnExport As Telerik.WinControls.UI.RadButton
  Public WithEvents dgComprasOculto As System.Windows.Forms.DataGridView
  Friend WithEvents txtSaldo As System.Windows.Forms.TextBox
  Public WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents clObserv As System.Windows.Forms.DataGridViewButtonColumn
End Class
