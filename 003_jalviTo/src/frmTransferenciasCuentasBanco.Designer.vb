<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmTransferenciasCuentasBanco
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTransferenciasCuentasBanco))
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.lblEncabezado = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbCuentaOrigen = New System.Windows.Forms.ComboBox()
        Me.txtObservaciones = New Telerik.WinControls.UI.RadTextBox()
        Me.txtFecha = New System.Windows.Forms.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtImporte = New Telerik.WinControls.UI.RadTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cbCuentaDestino = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSaldoOrigen = New System.Windows.Forms.TextBox()
        Me.txtSaldoDestino = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbOperacion = New System.Windows.Forms.ComboBox()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar1.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 260)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.Size = New System.Drawing.Size(687, 82)
        Me.RadPanelBar1.TabIndex = 21
        Me.RadPanelBar1.Text = "Mantenimiento a Bancos"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(597, 37)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(75, 36)
        Me.btnCerrar.TabIndex = 1
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(514, 37)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(76, 36)
        Me.btnGuardar.TabIndex = 0
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Operaciones a las cuentas"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Text = "Operaciones a las cuentas"
        '
        'lblEncabezado
        '
        Me.lblEncabezado.AutoSize = True
        Me.lblEncabezado.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEncabezado.Location = New System.Drawing.Point(182, 36)
        Me.lblEncabezado.Name = "lblEncabezado"
        Me.lblEncabezado.Size = New System.Drawing.Size(269, 19)
        Me.lblEncabezado.TabIndex = 4
        Me.lblEncabezado.Text = "OPERACIONES A LAS CUENTAS "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 118)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Cuenta origen:"
        Me.Label1.Visible = False
        '
        'cbCuentaOrigen
        '
        Me.cbCuentaOrigen.BackColor = System.Drawing.Color.AliceBlue
        Me.cbCuentaOrigen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCuentaOrigen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbCuentaOrigen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCuentaOrigen.FormattingEnabled = True
        Me.cbCuentaOrigen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbCuentaOrigen.Location = New System.Drawing.Point(123, 115)
        Me.cbCuentaOrigen.Name = "cbCuentaOrigen"
        Me.cbCuentaOrigen.Size = New System.Drawing.Size(202, 22)
        Me.cbCuentaOrigen.TabIndex = 9
        Me.cbCuentaOrigen.Tag = "Banco"
        Me.cbCuentaOrigen.Visible = False
        '
        'txtObservaciones
        '
        Me.txtObservaciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObservaciones.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservaciones.Location = New System.Drawing.Point(243, 166)
        Me.txtObservaciones.MaxLength = 50
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(235, 20)
        Me.txtObservaciones.TabIndex = 16
        Me.txtObservaciones.Tag = "Observaciones"
        '
        'txtFecha
        '
        Me.txtFecha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFecha.Location = New System.Drawing.Point(75, 166)
        Me.txtFecha.Mask = "00/00/0000"
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New System.Drawing.Size(100, 20)
        Me.txtFecha.TabIndex = 14
        Me.txtFecha.Tag = "FechaAlta"
        Me.txtFecha.ValidatingType = GetType(Date)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(26, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Fecha:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(484, 169)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 13)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Importe:"
        '
        'txtImporte
        '
        Me.txtImporte.Location = New System.Drawing.Point(543, 166)
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Size = New System.Drawing.Size(98, 20)
        Me.txtImporte.TabIndex = 18
        Me.txtImporte.Tag = "Cantidad"
        Me.txtImporte.Text = "0.00"
        Me.txtImporte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(183, 169)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Observ::"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(341, 118)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 13)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Cuenta destino:"
        '
        'cbCuentaDestino
        '
        Me.cbCuentaDestino.BackColor = System.Drawing.Color.AliceBlue
        Me.cbCuentaDestino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCuentaDestino.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbCuentaDestino.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCuentaDestino.FormattingEnabled = True
        Me.cbCuentaDestino.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbCuentaDestino.Location = New System.Drawing.Point(442, 115)
        Me.cbCuentaDestino.Name = "cbCuentaDestino"
        Me.cbCuentaDestino.Size = New System.Drawing.Size(199, 22)
        Me.cbCuentaDestino.TabIndex = 12
        Me.cbCuentaDestino.Tag = "idCuentaBanco"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(72, 145)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Saldo:"
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(395, 145)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Saldo:"
        '
        'txtSaldoOrigen
        '
        Me.txtSaldoOrigen.BackColor = System.Drawing.Color.AliceBlue
        Me.txtSaldoOrigen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSaldoOrigen.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSaldoOrigen.Enabled = False
        Me.txtSaldoOrigen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSaldoOrigen.Location = New System.Drawing.Point(123, 143)
        Me.txtSaldoOrigen.MaxLength = 20
        Me.txtSaldoOrigen.Name = "txtSaldoOrigen"
        Me.txtSaldoOrigen.ReadOnly = True
        Me.txtSaldoOrigen.Size = New System.Drawing.Size(202, 19)
        Me.txtSaldoOrigen.TabIndex = 24
        Me.txtSaldoOrigen.TabStop = False
        Me.txtSaldoOrigen.Visible = False
        '
        'txtSaldoDestino
        '
        Me.txtSaldoDestino.BackColor = System.Drawing.Color.AliceBlue
        Me.txtSaldoDestino.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSaldoDestino.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSaldoDestino.Enabled = False
        Me.txtSaldoDestino.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSaldoDestino.Location = New System.Drawing.Point(442, 143)
        Me.txtSaldoDestino.MaxLength = 20
        Me.txtSaldoDestino.Name = "txtSaldoDestino"
        Me.txtSaldoDestino.ReadOnly = True
        Me.txtSaldoDestino.Size = New System.Drawing.Size(199, 19)
        Me.txtSaldoDestino.TabIndex = 25
        Me.txtSaldoDestino.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(154, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Operación:"
        '
        'cbOperacion
        '
        Me.cbOperacion.BackColor = System.Drawing.Color.AliceBlue
        Me.cbOperacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOperacion.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbOperacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOperacion.FormattingEnabled = True
        Me.cbOperacion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbOperacion.Items.AddRange(New Object() {"---Seleccione operación---", "Depósito", "Retiro", "Transferencia entre cuentas"})
        Me.cbOperacion.Location = New System.Drawing.Point(227, 75)
        Me.cbOperacion.Name = "cbOperacion"
        Me.cbOperacion.Size = New System.Drawing.Size(202, 22)
        Me.cbOperacion.TabIndex = 27
        Me.cbOperacion.Tag = "Banco"
        '
        'frmTransferenciasCuentasBanco
        '
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(687, 342)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cbOperacion)
        Me.Controls.Add(Me.txtSaldoDestino)
        Me.Controls.Add(Me.txtSaldoOrigen)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cbCuentaDestino)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtImporte)
        Me.Controls.Add(Me.txtFecha)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtObservaciones)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbCuentaOrigen)
        Me.Controls.Add(Me.lblEncabezado)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.Name = "frmTransferenciasCuentasBanco"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmCobros"
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Public WithEvents lblEncabezado As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents cbCuentaOrigen As System.Windows.Forms.ComboBox
    Public WithEvents txtObservaciones As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtFecha As System.Windows.Forms.MaskedTextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtImporte As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents cbCuentaDestino As System.Windows.Forms.ComboBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSaldoOrigen As System.Windows.Forms.TextBox
    Friend WithEvents txtSaldoDestino As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents cbOperacion As System.Windows.Forms.ComboBox
End Class
