<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTipoDocumento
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTipoDocumento = New System.Windows.Forms.Label()
        Me.txtTipoDocumento = New System.Windows.Forms.TextBox()
        Me.lblTipoComprobante = New System.Windows.Forms.Label()
        Me.cbTipoComprobante = New System.Windows.Forms.ComboBox()
        Me.lblesCFD = New System.Windows.Forms.Label()
        Me.cbesCFD = New System.Windows.Forms.ComboBox()
        Me.txtidTipoDocumento = New System.Windows.Forms.TextBox()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.dgTipoDocumento = New System.Windows.Forms.DataGridView()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgTipoDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTipoDocumento
        '
        Me.lblTipoDocumento.Text = "Tipo de documento"
        Me.lblTipoDocumento.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTipoDocumento.Location = New System.Drawing.Point(15, 15)
        Me.lblTipoDocumento.Name = "lblTipoDocumento"
        Me.lblTipoDocumento.Size = New System.Drawing.Size(120, 20)
        Me.lblTipoDocumento.TabIndex = 0
        '
        'txtTipoDocumento
        '
        Me.txtTipoDocumento.Tag = "Tipo de documento"
        Me.txtTipoDocumento.MaxLength = 250
        Me.txtTipoDocumento.Location = New System.Drawing.Point(140, 15)
        Me.txtTipoDocumento.Name = "txtTipoDocumento"
        Me.txtTipoDocumento.Size = New System.Drawing.Size(300, 20)
        Me.txtTipoDocumento.TabIndex = 1
        '
        'lblTipoComprobante
        '
        Me.lblTipoComprobante.Text = "Comprobante"
        Me.lblTipoComprobante.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTipoComprobante.Location = New System.Drawing.Point(15, 42)
        Me.lblTipoComprobante.Name = "lblTipoComprobante"
        Me.lblTipoComprobante.Size = New System.Drawing.Size(120, 20)
        Me.lblTipoComprobante.TabIndex = 2
        '
        'cbTipoComprobante
        '
        Me.cbTipoComprobante.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoComprobante.FormattingEnabled = True
        Me.cbTipoComprobante.Tag = "Comprobante"
        Me.cbTipoComprobante.Location = New System.Drawing.Point(140, 42)
        Me.cbTipoComprobante.Name = "cbTipoComprobante"
        Me.cbTipoComprobante.Size = New System.Drawing.Size(200, 21)
        Me.cbTipoComprobante.TabIndex = 3
        '
        'lblesCFD
        '
        Me.lblesCFD.Text = "Es CFD"
        Me.lblesCFD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblesCFD.Location = New System.Drawing.Point(15, 69)
        Me.lblesCFD.Name = "lblesCFD"
        Me.lblesCFD.Size = New System.Drawing.Size(120, 20)
        Me.lblesCFD.TabIndex = 4
        '
        'cbesCFD
        '
        Me.cbesCFD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbesCFD.FormattingEnabled = True
        Me.cbesCFD.Tag = "Es CFD"
        Me.cbesCFD.Location = New System.Drawing.Point(140, 69)
        Me.cbesCFD.Name = "cbesCFD"
        Me.cbesCFD.Size = New System.Drawing.Size(80, 21)
        Me.cbesCFD.TabIndex = 5
        '
        'txtidTipoDocumento
        '
        Me.txtidTipoDocumento.Tag = "idTipoDocumento"
        Me.txtidTipoDocumento.Visible = False
        Me.txtidTipoDocumento.Location = New System.Drawing.Point(230, 69)
        Me.txtidTipoDocumento.Name = "txtidTipoDocumento"
        Me.txtidTipoDocumento.Size = New System.Drawing.Size(60, 20)
        Me.txtidTipoDocumento.TabIndex = 6
        '
        'btnBuscar
        '
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.Location = New System.Drawing.Point(15, 100)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Size = New System.Drawing.Size(90, 35)
        Me.btnBuscar.TabIndex = 7
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnLimpiar
        '
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLimpiar.Image = My.Resources.Resources._38
        Me.btnLimpiar.Text = "&Limpiar"
        Me.btnLimpiar.Location = New System.Drawing.Point(115, 100)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLimpiar.Size = New System.Drawing.Size(90, 35)
        Me.btnLimpiar.TabIndex = 8
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.Location = New System.Drawing.Point(215, 100)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Size = New System.Drawing.Size(90, 35)
        Me.btnGuardar.TabIndex = 9
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCerrar
        '
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.Location = New System.Drawing.Point(315, 100)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(90, 35)
        Me.btnCerrar.TabIndex = 10
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgTipoDocumento
        '
        Me.dgTipoDocumento.AllowUserToAddRows = False
        Me.dgTipoDocumento.AllowUserToDeleteRows = False
        Me.dgTipoDocumento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgTipoDocumento.BackgroundColor = System.Drawing.Color.White
        Me.dgTipoDocumento.MultiSelect = False
        Me.dgTipoDocumento.ReadOnly = True
        Me.dgTipoDocumento.RowHeadersVisible = False
        Me.dgTipoDocumento.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTipoDocumento.Location = New System.Drawing.Point(15, 145)
        Me.dgTipoDocumento.Name = "dgTipoDocumento"
        Me.dgTipoDocumento.Size = New System.Drawing.Size(520, 220)
        Me.dgTipoDocumento.TabIndex = 11
        '
        'frmTipoDocumento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(550, 380)
        Me.Controls.Add(Me.dgTipoDocumento)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.txtidTipoDocumento)
        Me.Controls.Add(Me.cbesCFD)
        Me.Controls.Add(Me.lblesCFD)
        Me.Controls.Add(Me.cbTipoComprobante)
        Me.Controls.Add(Me.lblTipoComprobante)
        Me.Controls.Add(Me.txtTipoDocumento)
        Me.Controls.Add(Me.lblTipoDocumento)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Name = "frmTipoDocumento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tipos de documento"
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgTipoDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTipoDocumento As System.Windows.Forms.Label
    Friend WithEvents txtTipoDocumento As System.Windows.Forms.TextBox
    Friend WithEvents lblTipoComprobante As System.Windows.Forms.Label
    Friend WithEvents cbTipoComprobante As System.Windows.Forms.ComboBox
    Friend WithEvents lblesCFD As System.Windows.Forms.Label
    Friend WithEvents cbesCFD As System.Windows.Forms.ComboBox
    Friend WithEvents txtidTipoDocumento As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents dgTipoDocumento As System.Windows.Forms.DataGridView
End Class
