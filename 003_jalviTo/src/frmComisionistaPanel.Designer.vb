<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComisionistaPanel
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblDescripción = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.dgPanel = New System.Windows.Forms.DataGridView()
        Me.cbMes = New System.Windows.Forms.ComboBox()
        Me.cbAnno = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.cbTipoComisionista = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblAcumuladoAvance = New System.Windows.Forms.Label()
        Me.lblAcumuladoMeta = New System.Windows.Forms.Label()
        Me.lblAcumuladoPorciento = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.dgPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDescripción
        '
        Me.lblDescripción.AutoSize = True
        Me.lblDescripción.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblDescripción.ForeColor = System.Drawing.Color.Transparent
        Me.lblDescripción.Location = New System.Drawing.Point(22, 5)
        Me.lblDescripción.Name = "lblDescripción"
        Me.lblDescripción.Size = New System.Drawing.Size(195, 29)
        Me.lblDescripción.TabIndex = 2
        Me.lblDescripción.Text = "PANEL DE VENTAS"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(876, 576)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 6
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Panel2.Controls.Add(Me.lblDescripción)
        Me.Panel2.ForeColor = System.Drawing.Color.Transparent
        Me.Panel2.Location = New System.Drawing.Point(128, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(707, 41)
        Me.Panel2.TabIndex = 222
        '
        'dgPanel
        '
        Me.dgPanel.AllowUserToAddRows = False
        Me.dgPanel.AllowUserToDeleteRows = False
        Me.dgPanel.AllowUserToOrderColumns = True
        Me.dgPanel.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.dgPanel.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgPanel.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPanel.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgPanel.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgPanel.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgPanel.Location = New System.Drawing.Point(12, 104)
        Me.dgPanel.MultiSelect = False
        Me.dgPanel.Name = "dgPanel"
        Me.dgPanel.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPanel.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgPanel.RowHeadersVisible = False
        Me.dgPanel.RowTemplate.Height = 24
        Me.dgPanel.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPanel.Size = New System.Drawing.Size(944, 453)
        Me.dgPanel.TabIndex = 223
        '
        'cbMes
        '
        Me.cbMes.BackColor = System.Drawing.Color.AliceBlue
        Me.cbMes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMes.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbMes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMes.FormattingEnabled = True
        Me.cbMes.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMes.Location = New System.Drawing.Point(67, 61)
        Me.cbMes.Name = "cbMes"
        Me.cbMes.Size = New System.Drawing.Size(154, 26)
        Me.cbMes.TabIndex = 228
        Me.cbMes.Tag = "TipoComprobante"
        '
        'cbAnno
        '
        Me.cbAnno.BackColor = System.Drawing.Color.AliceBlue
        Me.cbAnno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAnno.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbAnno.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAnno.FormattingEnabled = True
        Me.cbAnno.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbAnno.Location = New System.Drawing.Point(278, 61)
        Me.cbAnno.Name = "cbAnno"
        Me.cbAnno.Size = New System.Drawing.Size(75, 26)
        Me.cbAnno.TabIndex = 227
        Me.cbAnno.Tag = "TipoComprobante"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(227, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 20)
        Me.Label2.TabIndex = 226
        Me.Label2.Text = "AÑO:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(17, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 20)
        Me.Label1.TabIndex = 225
        Me.Label1.Text = "MES:"
        '
        'btnBuscar
        '
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.Location = New System.Drawing.Point(359, 57)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Size = New System.Drawing.Size(77, 35)
        Me.btnBuscar.TabIndex = 224
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbTipoComisionista
        '
        Me.cbTipoComisionista.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTipoComisionista.DropDownHeight = 200
        Me.cbTipoComisionista.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoComisionista.DropDownWidth = 450
        Me.cbTipoComisionista.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTipoComisionista.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoComisionista.FormattingEnabled = True
        Me.cbTipoComisionista.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoComisionista.IntegralHeight = False
        Me.cbTipoComisionista.Location = New System.Drawing.Point(635, 65)
        Me.cbTipoComisionista.Name = "cbTipoComisionista"
        Me.cbTipoComisionista.Size = New System.Drawing.Size(171, 22)
        Me.cbTipoComisionista.TabIndex = 230
        Me.cbTipoComisionista.Tag = "CondicionesPago"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(455, 65)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(177, 20)
        Me.Label33.TabIndex = 229
        Me.Label33.Text = "Tipo de comisionista:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(44, 587)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 20)
        Me.Label3.TabIndex = 231
        Me.Label3.Text = "Acumulados:"
        '
        'lblAcumuladoAvance
        '
        Me.lblAcumuladoAvance.AutoSize = True
        Me.lblAcumuladoAvance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblAcumuladoAvance.ForeColor = System.Drawing.Color.Transparent
        Me.lblAcumuladoAvance.Location = New System.Drawing.Point(412, 587)
        Me.lblAcumuladoAvance.Name = "lblAcumuladoAvance"
        Me.lblAcumuladoAvance.Size = New System.Drawing.Size(54, 20)
        Me.lblAcumuladoAvance.TabIndex = 232
        Me.lblAcumuladoAvance.Text = "$0.00"
        Me.lblAcumuladoAvance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAcumuladoMeta
        '
        Me.lblAcumuladoMeta.AutoSize = True
        Me.lblAcumuladoMeta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblAcumuladoMeta.ForeColor = System.Drawing.Color.Transparent
        Me.lblAcumuladoMeta.Location = New System.Drawing.Point(222, 587)
        Me.lblAcumuladoMeta.Name = "lblAcumuladoMeta"
        Me.lblAcumuladoMeta.Size = New System.Drawing.Size(54, 20)
        Me.lblAcumuladoMeta.TabIndex = 233
        Me.lblAcumuladoMeta.Text = "$0.00"
        Me.lblAcumuladoMeta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAcumuladoPorciento
        '
        Me.lblAcumuladoPorciento.AutoSize = True
        Me.lblAcumuladoPorciento.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblAcumuladoPorciento.ForeColor = System.Drawing.Color.Transparent
        Me.lblAcumuladoPorciento.Location = New System.Drawing.Point(605, 587)
        Me.lblAcumuladoPorciento.Name = "lblAcumuladoPorciento"
        Me.lblAcumuladoPorciento.Size = New System.Drawing.Size(59, 20)
        Me.lblAcumuladoPorciento.TabIndex = 234
        Me.lblAcumuladoPorciento.Text = "0.00%"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(250, 565)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 20)
        Me.Label4.TabIndex = 235
        Me.Label4.Text = "META"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(412, 565)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 20)
        Me.Label5.TabIndex = 236
        Me.Label5.Text = "AVANCE"
        '
        'frmComisionistaPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(968, 623)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblAcumuladoPorciento)
        Me.Controls.Add(Me.lblAcumuladoMeta)
        Me.Controls.Add(Me.lblAcumuladoAvance)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cbTipoComisionista)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.cbMes)
        Me.Controls.Add(Me.cbAnno)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.dgPanel)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btnCerrar)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MaximumSize = New System.Drawing.Size(968, 623)
        Me.MinimumSize = New System.Drawing.Size(968, 623)
        Me.Name = "frmComisionistaPanel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmComisionistaPanel"
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dgPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDescripción As Label
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents Panel2 As Panel
    Public WithEvents dgPanel As DataGridView
    Public WithEvents cbMes As ComboBox
    Public WithEvents cbAnno As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Public WithEvents cbTipoComisionista As ComboBox
    Public WithEvents Label33 As Label
    Public WithEvents Label3 As Label
    Public WithEvents lblAcumuladoAvance As Label
    Public WithEvents lblAcumuladoMeta As Label
    Public WithEvents lblAcumuladoPorciento As Label
    Public WithEvents Label4 As Label
    Public WithEvents Label5 As Label
End Class
