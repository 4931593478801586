<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComisionistaMeta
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.lblDescripción = New System.Windows.Forms.Label()
        Me.txtidComisionista = New Telerik.WinControls.UI.RadTextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbAnno = New System.Windows.Forms.ComboBox()
        Me.cbMes = New System.Windows.Forms.ComboBox()
        Me.lblAcumulado = New System.Windows.Forms.Label()
        Me.lblMeta = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblPorciento = New System.Windows.Forms.Label()
        Me.lblDiferencia = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dgFamilias = New System.Windows.Forms.DataGridView()
        Me.lblMensaje = New System.Windows.Forms.Label()
        Me.btnRecalcular = New Telerik.WinControls.UI.RadButton()
        Me.clFacturas = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.clIncluye = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.clidTipoProducto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clFamilia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidComisionista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnRecalcular, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBuscar
        '
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.Location = New System.Drawing.Point(355, 93)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Size = New System.Drawing.Size(77, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDescripción
        '
        Me.lblDescripción.AutoSize = True
        Me.lblDescripción.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescripción.Location = New System.Drawing.Point(12, 27)
        Me.lblDescripción.Name = "lblDescripción"
        Me.lblDescripción.Size = New System.Drawing.Size(348, 20)
        Me.lblDescripción.TabIndex = 2
        Me.lblDescripción.Text = "Cumplimiento de METAS del Comisionista:"
        '
        'txtidComisionista
        '
        Me.txtidComisionista.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidComisionista.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidComisionista.Location = New System.Drawing.Point(225, 4)
        Me.txtidComisionista.MaxLength = 20
        Me.txtidComisionista.Name = "txtidComisionista"
        Me.txtidComisionista.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidComisionista.Size = New System.Drawing.Size(69, 20)
        Me.txtidComisionista.TabIndex = 1
        Me.txtidComisionista.Tag = "idComisionista"
        Me.txtidComisionista.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'lblNombre
        '
        Me.lblNombre.AutoSize = True
        Me.lblNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombre.Location = New System.Drawing.Point(12, 50)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(71, 20)
        Me.lblNombre.TabIndex = 3
        Me.lblNombre.Text = "Nombre"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(706, 511)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 6
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 99)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 20)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "MES:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(223, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 20)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "AÑO:"
        '
        'cbAnno
        '
        Me.cbAnno.BackColor = System.Drawing.Color.AliceBlue
        Me.cbAnno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAnno.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbAnno.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAnno.FormattingEnabled = True
        Me.cbAnno.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbAnno.Location = New System.Drawing.Point(274, 97)
        Me.cbAnno.Name = "cbAnno"
        Me.cbAnno.Size = New System.Drawing.Size(75, 26)
        Me.cbAnno.TabIndex = 198
        Me.cbAnno.Tag = "TipoComprobante"
        '
        'cbMes
        '
        Me.cbMes.BackColor = System.Drawing.Color.AliceBlue
        Me.cbMes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMes.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbMes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMes.FormattingEnabled = True
        Me.cbMes.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMes.Location = New System.Drawing.Point(63, 97)
        Me.cbMes.Name = "cbMes"
        Me.cbMes.Size = New System.Drawing.Size(154, 26)
        Me.cbMes.TabIndex = 199
        Me.cbMes.Tag = "TipoComprobante"
        '
        'lblAcumulado
        '
        Me.lblAcumulado.AutoSize = True
        Me.lblAcumulado.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAcumulado.Location = New System.Drawing.Point(126, 275)
        Me.lblAcumulado.Name = "lblAcumulado"
        Me.lblAcumulado.Size = New System.Drawing.Size(103, 37)
        Me.lblAcumulado.TabIndex = 200
        Me.lblAcumulado.Text = "$0.00"
        Me.lblAcumulado.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMeta
        '
        Me.lblMeta.AutoSize = True
        Me.lblMeta.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeta.Location = New System.Drawing.Point(126, 237)
        Me.lblMeta.Name = "lblMeta"
        Me.lblMeta.Size = New System.Drawing.Size(103, 37)
        Me.lblMeta.TabIndex = 201
        Me.lblMeta.Text = "$0.00"
        Me.lblMeta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(60, 245)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 20)
        Me.Label3.TabIndex = 202
        Me.Label3.Text = "META:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 282)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 20)
        Me.Label4.TabIndex = 203
        Me.Label4.Text = "Acumulado:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(32, 356)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 20)
        Me.Label5.TabIndex = 204
        Me.Label5.Text = "Porciento:"
        '
        'lblPorciento
        '
        Me.lblPorciento.AutoSize = True
        Me.lblPorciento.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPorciento.Location = New System.Drawing.Point(126, 351)
        Me.lblPorciento.Name = "lblPorciento"
        Me.lblPorciento.Size = New System.Drawing.Size(103, 37)
        Me.lblPorciento.TabIndex = 205
        Me.lblPorciento.Text = "$0.00"
        Me.lblPorciento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDiferencia
        '
        Me.lblDiferencia.AutoSize = True
        Me.lblDiferencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiferencia.Location = New System.Drawing.Point(126, 313)
        Me.lblDiferencia.Name = "lblDiferencia"
        Me.lblDiferencia.Size = New System.Drawing.Size(103, 37)
        Me.lblDiferencia.TabIndex = 207
        Me.lblDiferencia.Text = "$0.00"
        Me.lblDiferencia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(32, 319)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 20)
        Me.Label7.TabIndex = 206
        Me.Label7.Text = "Diferencia:"
        '
        'dgFamilias
        '
        Me.dgFamilias.AllowUserToAddRows = False
        Me.dgFamilias.AllowUserToDeleteRows = False
        Me.dgFamilias.AllowUserToOrderColumns = True
        Me.dgFamilias.AllowUserToResizeRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.White
        Me.dgFamilias.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.dgFamilias.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgFamilias.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgFamilias.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgFamilias.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgFamilias.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clFacturas, Me.clIncluye, Me.clidTipoProducto, Me.clFamilia})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgFamilias.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgFamilias.Location = New System.Drawing.Point(442, 129)
        Me.dgFamilias.MultiSelect = False
        Me.dgFamilias.Name = "dgFamilias"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgFamilias.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgFamilias.RowHeadersVisible = False
        Me.dgFamilias.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgFamilias.Size = New System.Drawing.Size(344, 271)
        Me.dgFamilias.TabIndex = 208
        '
        'lblMensaje
        '
        Me.lblMensaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMensaje.Location = New System.Drawing.Point(16, 456)
        Me.lblMensaje.Name = "lblMensaje"
        Me.lblMensaje.Size = New System.Drawing.Size(605, 90)
        Me.lblMensaje.TabIndex = 209
        Me.lblMensaje.Text = "Mensaje"
        '
        'btnRecalcular
        '
        Me.btnRecalcular.BackColor = System.Drawing.Color.Transparent
        Me.btnRecalcular.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRecalcular.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnRecalcular.Image = My.Resources.Resources.Buscar
        Me.btnRecalcular.Location = New System.Drawing.Point(458, 406)
        Me.btnRecalcular.Name = "btnRecalcular"
        Me.btnRecalcular.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnRecalcular.Size = New System.Drawing.Size(317, 35)
        Me.btnRecalcular.TabIndex = 1
        Me.btnRecalcular.Text = "&Recalcular"
        '
        'clFacturas
        '
        Me.clFacturas.HeaderText = "Facturas"
        Me.clFacturas.Name = "clFacturas"
        Me.clFacturas.Text = "Facturas"
        Me.clFacturas.UseColumnTextForButtonValue = True
        Me.clFacturas.Width = 60
        '
        'clIncluye
        '
        Me.clIncluye.HeaderText = "Incluye"
        Me.clIncluye.Name = "clIncluye"
        Me.clIncluye.Width = 50
        '
        'clidTipoProducto
        '
        Me.clidTipoProducto.HeaderText = "idTipoProducto"
        Me.clidTipoProducto.Name = "clidTipoProducto"
        Me.clidTipoProducto.ReadOnly = True
        Me.clidTipoProducto.Visible = False
        Me.clidTipoProducto.Width = 50
        '
        'clFamilia
        '
        Me.clFamilia.HeaderText = "Familia"
        Me.clFamilia.Name = "clFamilia"
        Me.clFamilia.ReadOnly = True
        Me.clFamilia.Width = 200
        '
        'frmComisionistaMeta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(798, 558)
        Me.Controls.Add(Me.btnRecalcular)
        Me.Controls.Add(Me.lblMensaje)
        Me.Controls.Add(Me.dgFamilias)
        Me.Controls.Add(Me.lblDiferencia)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblPorciento)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblMeta)
        Me.Controls.Add(Me.lblAcumulado)
        Me.Controls.Add(Me.cbMes)
        Me.Controls.Add(Me.cbAnno)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.lblNombre)
        Me.Controls.Add(Me.txtidComisionista)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.lblDescripción)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Name = "frmComisionistaMeta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmComisionistaMeta"
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidComisionista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnRecalcular, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDescripción As System.Windows.Forms.Label
    Public WithEvents txtidComisionista As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents cbAnno As System.Windows.Forms.ComboBox
    Public WithEvents cbMes As System.Windows.Forms.ComboBox
    Friend WithEvents lblAcumulado As System.Windows.Forms.Label
    Friend WithEvents lblMeta As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblPorciento As System.Windows.Forms.Label
    Friend WithEvents lblDiferencia As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents dgFamilias As System.Windows.Forms.DataGridView
    Friend WithEvents lblMensaje As System.Windows.Forms.Label
    Friend WithEvents btnRecalcular As Telerik.WinControls.UI.RadButton
    Friend WithEvents clFacturas As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clIncluye As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents clidTipoProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clFamilia As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
