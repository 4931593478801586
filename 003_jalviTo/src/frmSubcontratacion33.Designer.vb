<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSubcontratacion33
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSubcontratacion33))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.dgDetalleSubcontratacion = New System.Windows.Forms.DataGridView()
        Me.clidSubcontratacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clRFCLabora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPorcentajeTiempo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clEliminarSubcontratacion = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.txtPorcentajeTiempo = New System.Windows.Forms.TextBox()
        Me.txtRFCLabora = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnAgregarSubcontratacion = New Telerik.WinControls.UI.RadButton()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDetalleSubcontratacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregarSubcontratacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 273)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Size = New System.Drawing.Size(417, 89)
        Me.RadPanelBar3.TabIndex = 19
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Image = Global.jalviTo.My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(235, 42)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Size = New System.Drawing.Size(83, 35)
        Me.btnGuardar.TabIndex = 0
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = Global.jalviTo.My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(324, 42)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 1
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Subcontratación"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Text = "Otros pagos"
        '
        'dgDetalleSubcontratacion
        '
        Me.dgDetalleSubcontratacion.AllowDrop = True
        Me.dgDetalleSubcontratacion.AllowUserToAddRows = False
        Me.dgDetalleSubcontratacion.AllowUserToDeleteRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        Me.dgDetalleSubcontratacion.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.dgDetalleSubcontratacion.BackgroundColor = System.Drawing.Color.White
        Me.dgDetalleSubcontratacion.CausesValidation = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalleSubcontratacion.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgDetalleSubcontratacion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDetalleSubcontratacion.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidSubcontratacion, Me.clRFCLabora, Me.clPorcentajeTiempo, Me.clEliminarSubcontratacion})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDetalleSubcontratacion.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgDetalleSubcontratacion.Location = New System.Drawing.Point(13, 71)
        Me.dgDetalleSubcontratacion.Name = "dgDetalleSubcontratacion"
        Me.dgDetalleSubcontratacion.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalleSubcontratacion.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgDetalleSubcontratacion.RowHeadersVisible = False
        Me.dgDetalleSubcontratacion.RowTemplate.Height = 24
        Me.dgDetalleSubcontratacion.Size = New System.Drawing.Size(389, 192)
        Me.dgDetalleSubcontratacion.TabIndex = 17
        Me.dgDetalleSubcontratacion.TabStop = False
        '
        'clidSubcontratacion
        '
        Me.clidSubcontratacion.HeaderText = "idSubcontratacion"
        Me.clidSubcontratacion.Name = "clidSubcontratacion"
        Me.clidSubcontratacion.ReadOnly = True
        Me.clidSubcontratacion.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clidSubcontratacion.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clidSubcontratacion.Visible = False
        '
        'clRFCLabora
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.clRFCLabora.DefaultCellStyle = DataGridViewCellStyle3
        Me.clRFCLabora.HeaderText = "RFC Labora"
        Me.clRFCLabora.Name = "clRFCLabora"
        Me.clRFCLabora.ReadOnly = True
        Me.clRFCLabora.Width = 200
        '
        'clPorcentajeTiempo
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clPorcentajeTiempo.DefaultCellStyle = DataGridViewCellStyle4
        Me.clPorcentajeTiempo.HeaderText = "% Tiempo"
        Me.clPorcentajeTiempo.Name = "clPorcentajeTiempo"
        Me.clPorcentajeTiempo.ReadOnly = True
        Me.clPorcentajeTiempo.Width = 80
        '
        'clEliminarSubcontratacion
        '
        Me.clEliminarSubcontratacion.HeaderText = "Eliminar"
        Me.clEliminarSubcontratacion.Name = "clEliminarSubcontratacion"
        Me.clEliminarSubcontratacion.ReadOnly = True
        Me.clEliminarSubcontratacion.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clEliminarSubcontratacion.Text = "Eliminar"
        Me.clEliminarSubcontratacion.UseColumnTextForButtonValue = True
        Me.clEliminarSubcontratacion.Width = 60
        '
        'txtPorcentajeTiempo
        '
        Me.txtPorcentajeTiempo.Location = New System.Drawing.Point(112, 38)
        Me.txtPorcentajeTiempo.MaxLength = 20
        Me.txtPorcentajeTiempo.Name = "txtPorcentajeTiempo"
        Me.txtPorcentajeTiempo.Size = New System.Drawing.Size(93, 20)
        Me.txtPorcentajeTiempo.TabIndex = 7
        Me.txtPorcentajeTiempo.Tag = "Precio"
        Me.txtPorcentajeTiempo.Text = "0"
        Me.txtPorcentajeTiempo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRFCLabora
        '
        Me.txtRFCLabora.AcceptsReturn = True
        Me.txtRFCLabora.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRFCLabora.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRFCLabora.Location = New System.Drawing.Point(112, 12)
        Me.txtRFCLabora.MaxLength = 13
        Me.txtRFCLabora.Name = "txtRFCLabora"
        Me.txtRFCLabora.Size = New System.Drawing.Size(144, 20)
        Me.txtRFCLabora.TabIndex = 1
        Me.txtRFCLabora.Tag = "TipoDeduccion"
        Me.txtRFCLabora.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(35, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Porcentaje:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(35, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "RFC Labora:"
        '
        'btnAgregarSubcontratacion
        '
        Me.btnAgregarSubcontratacion.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregarSubcontratacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregarSubcontratacion.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarSubcontratacion.Image = Global.jalviTo.My.Resources.Resources.Add
        Me.btnAgregarSubcontratacion.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAgregarSubcontratacion.Location = New System.Drawing.Point(223, 35)
        Me.btnAgregarSubcontratacion.Name = "btnAgregarSubcontratacion"
        Me.btnAgregarSubcontratacion.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarSubcontratacion.Size = New System.Drawing.Size(33, 30)
        Me.btnAgregarSubcontratacion.TabIndex = 8
        Me.btnAgregarSubcontratacion.TabStop = False
        Me.btnAgregarSubcontratacion.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmSubcontratacion12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(417, 362)
        Me.Controls.Add(Me.dgDetalleSubcontratacion)
        Me.Controls.Add(Me.txtPorcentajeTiempo)
        Me.Controls.Add(Me.txtRFCLabora)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Controls.Add(Me.btnAgregarSubcontratacion)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Name = "frmSubcontratacion12"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSubcontratacion33"
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDetalleSubcontratacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregarSubcontratacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents dgDetalleSubcontratacion As System.Windows.Forms.DataGridView
    Friend WithEvents txtPorcentajeTiempo As System.Windows.Forms.TextBox
    Friend WithEvents txtRFCLabora As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnAgregarSubcontratacion As Telerik.WinControls.UI.RadButton
    Friend WithEvents clidSubcontratacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clRFCLabora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcentajeTiempo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clEliminarSubcontratacion As System.Windows.Forms.DataGridViewButtonColumn
End Class
