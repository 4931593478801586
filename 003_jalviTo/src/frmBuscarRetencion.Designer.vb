<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscarRetencion
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement
        Me.dgRetenciones = New System.Windows.Forms.DataGridView
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox
        Me.txtidCFDiRetencion = New Telerik.WinControls.UI.RadTextBox
        Me.txtRFCReceptor = New Telerik.WinControls.UI.RadTextBox
        Me.Label3 = New System.Windows.Forms.Label
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgRetenciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidCFDiRetencion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRFCReceptor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar3.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 459)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.Size = New System.Drawing.Size(947, 87)
        Me.RadPanelBar3.TabIndex = 9
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(855, 37)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 2
        Me.btnCerrar.Text = "&Cerrar"
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.Image = My.Resources.Resources._38
        Me.btnLimpiar.Location = New System.Drawing.Point(759, 37)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(80, 35)
        Me.btnLimpiar.TabIndex = 1
        Me.btnLimpiar.Text = "&Limpiar"
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.Location = New System.Drawing.Point(663, 37)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(80, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Buscador de retenciones"
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Text = "Buscador de retenciones"
        '
        'dgRetenciones
        '
        Me.dgRetenciones.AllowUserToAddRows = False
        Me.dgRetenciones.AllowUserToDeleteRows = False
        Me.dgRetenciones.AllowUserToResizeRows = False
        Me.dgRetenciones.BackgroundColor = System.Drawing.Color.White
        Me.dgRetenciones.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgRetenciones.Location = New System.Drawing.Point(12, 77)
        Me.dgRetenciones.MultiSelect = False
        Me.dgRetenciones.Name = "dgRetenciones"
        Me.dgRetenciones.ReadOnly = True
        Me.dgRetenciones.RowHeadersVisible = False
        Me.dgRetenciones.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgRetenciones.Size = New System.Drawing.Size(923, 376)
        Me.dgRetenciones.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label9.Location = New System.Drawing.Point(300, 29)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "BUSCADOR DE RETENCIONES"
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.Location = New System.Drawing.Point(76, 12)
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.Size = New System.Drawing.Size(28, 20)
        Me.txtidEmpresa.TabIndex = 11
        Me.txtidEmpresa.TabStop = False
        Me.txtidEmpresa.Visible = False
        '
        'txtidCFDiRetencion
        '
        Me.txtidCFDiRetencion.Location = New System.Drawing.Point(36, 12)
        Me.txtidCFDiRetencion.Name = "txtidCFDiRetencion"
        Me.txtidCFDiRetencion.Size = New System.Drawing.Size(32, 20)
        Me.txtidCFDiRetencion.TabIndex = 10
        Me.txtidCFDiRetencion.TabStop = False
        Me.txtidCFDiRetencion.Visible = False
        '
        'txtRFCReceptor
        '
        Me.txtRFCReceptor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRFCReceptor.Location = New System.Drawing.Point(232, 51)
        Me.txtRFCReceptor.MaxLength = 13
        Me.txtRFCReceptor.Name = "txtRFCReceptor"
        Me.txtRFCReceptor.Size = New System.Drawing.Size(200, 20)
        Me.txtRFCReceptor.TabIndex = 44
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(130, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 91
        Me.Label3.Text = "RFC receptor:"
        '
        'frmBuscarRetencion
        '
        Me.AcceptButton = Me.btnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(947, 546)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtRFCReceptor)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.txtidCFDiRetencion)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.dgRetenciones)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.KeyPreview = True
        Me.Name = "frmBuscarRetencion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Buscar retención"
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgRetenciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidCFDiRetencion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRFCReceptor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Public WithEvents dgRetenciones As System.Windows.Forms.DataGridView
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents txtidEmpresa As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtidCFDiRetencion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtRFCReceptor As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
End Class
