<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComplementoDividendos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmComplementoDividendos))
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.txtMontISRAcredNal = New System.Windows.Forms.TextBox()
        Me.txtMontRetExtDivExt = New System.Windows.Forms.TextBox()
        Me.txtMontISRAcredRetExtranjero = New System.Windows.Forms.TextBox()
        Me.txtMontISRAcredRetMexico = New System.Windows.Forms.TextBox()
        Me.lblMontoTotalRetenido = New System.Windows.Forms.Label()
        Me.lblMontoTotalExcento = New System.Windows.Forms.Label()
        Me.lblMontoTotalGravado = New System.Windows.Forms.Label()
        Me.lblMontoTotalOperacion = New System.Windows.Forms.Label()
        Me.txtMontDivAcumNal = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtMontDivAcumExt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbCveTipDivOUtil = New System.Windows.Forms.ComboBox()
        Me.cbTipoSocDistrDiv = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtRemanente = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblRemanente = New System.Windows.Forms.Label()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Complemento notaría"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.StretchHorizontally = False
        Me.RadPanelBarGroupElement3.StretchVertically = False
        Me.RadPanelBarGroupElement3.Text = "Complemento notaria"
        '
        'RadPanelBarGroupElement1
        '
        Me.RadPanelBarGroupElement1.Caption = "Complemento Dividendos"
        Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement1.Expanded = True
        Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
        Me.RadPanelBarGroupElement1.Selected = True
        Me.RadPanelBarGroupElement1.Text = "Complemento Dividendos"
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 366)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.Size = New System.Drawing.Size(607, 86)
        Me.RadPanelBar3.TabIndex = 2
        Me.RadPanelBar3.Text = "Complemento notaria"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(515, 39)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 3
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(429, 39)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(80, 35)
        Me.btnGuardar.TabIndex = 1
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMontISRAcredNal
        '
        Me.txtMontISRAcredNal.Location = New System.Drawing.Point(444, 185)
        Me.txtMontISRAcredNal.Name = "txtMontISRAcredNal"
        Me.txtMontISRAcredNal.Size = New System.Drawing.Size(100, 20)
        Me.txtMontISRAcredNal.TabIndex = 111
        '
        'txtMontRetExtDivExt
        '
        Me.txtMontRetExtDivExt.Location = New System.Drawing.Point(444, 134)
        Me.txtMontRetExtDivExt.Name = "txtMontRetExtDivExt"
        Me.txtMontRetExtDivExt.Size = New System.Drawing.Size(100, 20)
        Me.txtMontRetExtDivExt.TabIndex = 110
        '
        'txtMontISRAcredRetExtranjero
        '
        Me.txtMontISRAcredRetExtranjero.Location = New System.Drawing.Point(444, 98)
        Me.txtMontISRAcredRetExtranjero.Name = "txtMontISRAcredRetExtranjero"
        Me.txtMontISRAcredRetExtranjero.Size = New System.Drawing.Size(100, 20)
        Me.txtMontISRAcredRetExtranjero.TabIndex = 109
        '
        'txtMontISRAcredRetMexico
        '
        Me.txtMontISRAcredRetMexico.Location = New System.Drawing.Point(444, 67)
        Me.txtMontISRAcredRetMexico.Name = "txtMontISRAcredRetMexico"
        Me.txtMontISRAcredRetMexico.Size = New System.Drawing.Size(100, 20)
        Me.txtMontISRAcredRetMexico.TabIndex = 108
        '
        'lblMontoTotalRetenido
        '
        Me.lblMontoTotalRetenido.AutoSize = True
        Me.lblMontoTotalRetenido.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoTotalRetenido.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMontoTotalRetenido.Location = New System.Drawing.Point(229, 188)
        Me.lblMontoTotalRetenido.Name = "lblMontoTotalRetenido"
        Me.lblMontoTotalRetenido.Size = New System.Drawing.Size(209, 17)
        Me.lblMontoTotalRetenido.TabIndex = 115
        Me.lblMontoTotalRetenido.Text = "Monto del ISR acreditable nacional:"
        '
        'lblMontoTotalExcento
        '
        Me.lblMontoTotalExcento.AutoSize = True
        Me.lblMontoTotalExcento.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoTotalExcento.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMontoTotalExcento.Location = New System.Drawing.Point(29, 134)
        Me.lblMontoTotalExcento.Name = "lblMontoTotalExcento"
        Me.lblMontoTotalExcento.Size = New System.Drawing.Size(412, 17)
        Me.lblMontoTotalExcento.TabIndex = 114
        Me.lblMontoTotalExcento.Text = "Monto de la retención en el extranjero sobre dividendos del extranjero:"
        '
        'lblMontoTotalGravado
        '
        Me.lblMontoTotalGravado.AutoSize = True
        Me.lblMontoTotalGravado.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoTotalGravado.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMontoTotalGravado.Location = New System.Drawing.Point(36, 101)
        Me.lblMontoTotalGravado.Name = "lblMontoTotalGravado"
        Me.lblMontoTotalGravado.Size = New System.Drawing.Size(399, 17)
        Me.lblMontoTotalGravado.TabIndex = 113
        Me.lblMontoTotalGravado.Text = "Importe o retención  del dividendo o  utilidad en territorio extranjero:"
        '
        'lblMontoTotalOperacion
        '
        Me.lblMontoTotalOperacion.AutoSize = True
        Me.lblMontoTotalOperacion.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoTotalOperacion.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMontoTotalOperacion.Location = New System.Drawing.Point(49, 70)
        Me.lblMontoTotalOperacion.Name = "lblMontoTotalOperacion"
        Me.lblMontoTotalOperacion.Size = New System.Drawing.Size(386, 17)
        Me.lblMontoTotalOperacion.TabIndex = 112
        Me.lblMontoTotalOperacion.Text = "Importe o retención  del dividendo o  utilidad en territorio nacional:"
        '
        'txtMontDivAcumNal
        '
        Me.txtMontDivAcumNal.Location = New System.Drawing.Point(444, 211)
        Me.txtMontDivAcumNal.Name = "txtMontDivAcumNal"
        Me.txtMontDivAcumNal.Size = New System.Drawing.Size(100, 20)
        Me.txtMontDivAcumNal.TabIndex = 116
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(189, 214)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(246, 17)
        Me.Label1.TabIndex = 117
        Me.Label1.Text = "Monto del dividendo acumulable nacional:"
        '
        'txtMontDivAcumExt
        '
        Me.txtMontDivAcumExt.Location = New System.Drawing.Point(444, 237)
        Me.txtMontDivAcumExt.Name = "txtMontDivAcumExt"
        Me.txtMontDivAcumExt.Size = New System.Drawing.Size(100, 20)
        Me.txtMontDivAcumExt.TabIndex = 118
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(176, 240)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(259, 17)
        Me.Label2.TabIndex = 119
        Me.Label2.Text = "Monto del dividendo acumulable extranjero:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(29, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(229, 17)
        Me.Label4.TabIndex = 121
        Me.Label4.Text = "Tipo de dividendo o utilidad distribuida:"
        '
        'cbCveTipDivOUtil
        '
        Me.cbCveTipDivOUtil.BackColor = System.Drawing.Color.AliceBlue
        Me.cbCveTipDivOUtil.DropDownHeight = 200
        Me.cbCveTipDivOUtil.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCveTipDivOUtil.DropDownWidth = 450
        Me.cbCveTipDivOUtil.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbCveTipDivOUtil.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCveTipDivOUtil.FormattingEnabled = True
        Me.cbCveTipDivOUtil.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbCveTipDivOUtil.IntegralHeight = False
        Me.cbCveTipDivOUtil.Location = New System.Drawing.Point(264, 18)
        Me.cbCveTipDivOUtil.Name = "cbCveTipDivOUtil"
        Me.cbCveTipDivOUtil.Size = New System.Drawing.Size(171, 22)
        Me.cbCveTipDivOUtil.TabIndex = 120
        Me.cbCveTipDivOUtil.Tag = "ClaveRetencion"
        '
        'cbTipoSocDistrDiv
        '
        Me.cbTipoSocDistrDiv.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTipoSocDistrDiv.DropDownHeight = 200
        Me.cbTipoSocDistrDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoSocDistrDiv.DropDownWidth = 450
        Me.cbTipoSocDistrDiv.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTipoSocDistrDiv.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoSocDistrDiv.FormattingEnabled = True
        Me.cbTipoSocDistrDiv.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoSocDistrDiv.IntegralHeight = False
        Me.cbTipoSocDistrDiv.Items.AddRange(New Object() {"Sociedad Nacional", "Sociedad Extranjera"})
        Me.cbTipoSocDistrDiv.Location = New System.Drawing.Point(444, 160)
        Me.cbTipoSocDistrDiv.Name = "cbTipoSocDistrDiv"
        Me.cbTipoSocDistrDiv.Size = New System.Drawing.Size(100, 22)
        Me.cbTipoSocDistrDiv.TabIndex = 122
        Me.cbTipoSocDistrDiv.Tag = "ClaveRetencion"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(190, 165)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(248, 17)
        Me.Label3.TabIndex = 123
        Me.Label3.Text = "Sociedad donde se distribuye el dividendo:"
        '
        'txtRemanente
        '
        Me.txtRemanente.Location = New System.Drawing.Point(466, 308)
        Me.txtRemanente.MaxLength = 3
        Me.txtRemanente.Name = "txtRemanente"
        Me.txtRemanente.Size = New System.Drawing.Size(100, 20)
        Me.txtRemanente.TabIndex = 125
        Me.txtRemanente.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Location = New System.Drawing.Point(49, 308)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(411, 17)
        Me.Label6.TabIndex = 126
        Me.Label6.Text = "Porcentaje de participación de sus integrantes o accionistas (Opcional):"
        '
        'lblRemanente
        '
        Me.lblRemanente.AutoSize = True
        Me.lblRemanente.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemanente.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblRemanente.Location = New System.Drawing.Point(49, 291)
        Me.lblRemanente.Name = "lblRemanente"
        Me.lblRemanente.Size = New System.Drawing.Size(136, 17)
        Me.lblRemanente.TabIndex = 127
        Me.lblRemanente.Text = "Remanente(Opcional)"
        '
        'frmComplementoDividendos
        '
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(607, 452)
        Me.Controls.Add(Me.lblRemanente)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtRemanente)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cbTipoSocDistrDiv)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbCveTipDivOUtil)
        Me.Controls.Add(Me.txtMontDivAcumExt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtMontDivAcumNal)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtMontISRAcredNal)
        Me.Controls.Add(Me.txtMontRetExtDivExt)
        Me.Controls.Add(Me.txtMontISRAcredRetExtranjero)
        Me.Controls.Add(Me.txtMontISRAcredRetMexico)
        Me.Controls.Add(Me.lblMontoTotalRetenido)
        Me.Controls.Add(Me.lblMontoTotalExcento)
        Me.Controls.Add(Me.lblMontoTotalGravado)
        Me.Controls.Add(Me.lblMontoTotalOperacion)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Name = "frmComplementoDividendos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Complemento Notaria"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement1 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents txtMontDivAcumExt As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMontDivAcumNal As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMontISRAcredNal As System.Windows.Forms.TextBox
    Friend WithEvents txtMontRetExtDivExt As System.Windows.Forms.TextBox
    Friend WithEvents txtMontISRAcredRetExtranjero As System.Windows.Forms.TextBox
    Friend WithEvents txtMontISRAcredRetMexico As System.Windows.Forms.TextBox
    Public WithEvents lblMontoTotalRetenido As System.Windows.Forms.Label
    Public WithEvents lblMontoTotalExcento As System.Windows.Forms.Label
    Public WithEvents lblMontoTotalGravado As System.Windows.Forms.Label
    Public WithEvents lblMontoTotalOperacion As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents cbCveTipDivOUtil As System.Windows.Forms.ComboBox
    Public WithEvents cbTipoSocDistrDiv As System.Windows.Forms.ComboBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtRemanente As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents lblRemanente As System.Windows.Forms.Label
End Class
