<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnviarMailCobranza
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnviarMailCobranza))
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCancelar = New Telerik.WinControls.UI.RadButton()
        Me.btnEnviar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtEmail = New Telerik.WinControls.UI.RadTextBox()
        Me.txtArhivoXML = New Telerik.WinControls.UI.RadTextBox()
        Me.txtArchivoPDF = New Telerik.WinControls.UI.RadTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtEmisor = New Telerik.WinControls.UI.RadTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkXML = New System.Windows.Forms.CheckBox()
        Me.chkPDF = New System.Windows.Forms.CheckBox()
        Me.txtMensaje = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAsunto = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidFactura = New Telerik.WinControls.UI.RadTextBox()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEnviar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArhivoXML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArchivoPDF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMensaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAsunto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnCancelar)
        Me.RadPanelBar1.Controls.Add(Me.btnEnviar)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 235)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.Size = New System.Drawing.Size(655, 84)
        Me.RadPanelBar1.TabIndex = 6
        Me.RadPanelBar1.Text = "Mantenimiento a usuarios"
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.BackColor = System.Drawing.Color.Transparent
        Me.btnCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Image = My.Resources.Resources.Close1
        Me.btnCancelar.Location = New System.Drawing.Point(560, 37)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(84, 35)
        Me.btnCancelar.TabIndex = 1
        Me.btnCancelar.Text = "&Cancelar"
        Me.btnCancelar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnEnviar
        '
        Me.btnEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnviar.BackColor = System.Drawing.Color.Transparent
        Me.btnEnviar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEnviar.Image = My.Resources.Resources.email_icon_32x32
        Me.btnEnviar.Location = New System.Drawing.Point(464, 37)
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(84, 35)
        Me.btnEnviar.TabIndex = 0
        Me.btnEnviar.Text = "&Enviar"
        Me.btnEnviar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement1
        '
        Me.RadPanelBarGroupElement1.Caption = "Enviar correo con archivos XML y PDF"
        Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement1.Expanded = True
        Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
        Me.RadPanelBarGroupElement1.Text = "Enviar correo con archivos XML y PDF"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(11, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Dirección eMail:"
        '
        'txtEmail
        '
        Me.txtEmail.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtEmail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Location = New System.Drawing.Point(111, 62)
        Me.txtEmail.MaxLength = 1000
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(426, 20)
        Me.txtEmail.TabIndex = 3
        Me.txtEmail.Tag = ""
        Me.ToolTip1.SetToolTip(Me.txtEmail, "Utilice coma (,) para agregar otras cuentas de correo")
        '
        'txtArhivoXML
        '
        Me.txtArhivoXML.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArhivoXML.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArhivoXML.Location = New System.Drawing.Point(41, 12)
        Me.txtArhivoXML.MaxLength = 300
        Me.txtArhivoXML.Name = "txtArhivoXML"
        Me.txtArhivoXML.Size = New System.Drawing.Size(168, 20)
        Me.txtArhivoXML.TabIndex = 0
        Me.txtArhivoXML.Tag = "UnidadMedida"
        Me.txtArhivoXML.Visible = False
        '
        'txtArchivoPDF
        '
        Me.txtArchivoPDF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArchivoPDF.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArchivoPDF.Location = New System.Drawing.Point(41, 38)
        Me.txtArchivoPDF.MaxLength = 300
        Me.txtArchivoPDF.Name = "txtArchivoPDF"
        Me.txtArchivoPDF.Size = New System.Drawing.Size(168, 20)
        Me.txtArchivoPDF.TabIndex = 1
        Me.txtArchivoPDF.Tag = "UnidadMedida"
        Me.txtArchivoPDF.Visible = False
        '
        'txtEmisor
        '
        Me.txtEmisor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEmisor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmisor.Location = New System.Drawing.Point(265, 12)
        Me.txtEmisor.MaxLength = 300
        Me.txtEmisor.Name = "txtEmisor"
        Me.txtEmisor.Size = New System.Drawing.Size(116, 20)
        Me.txtEmisor.TabIndex = 2
        Me.txtEmisor.Tag = "UnidadMedida"
        Me.txtEmisor.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(112, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(307, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Utilice coma (,) para agregar otras cuentas de correo"
        '
        'chkXML
        '
        Me.chkXML.AutoSize = True
        Me.chkXML.Checked = True
        Me.chkXML.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkXML.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkXML.Location = New System.Drawing.Point(545, 53)
        Me.chkXML.Name = "chkXML"
        Me.chkXML.Size = New System.Drawing.Size(48, 17)
        Me.chkXML.TabIndex = 7
        Me.chkXML.Text = "XML"
        Me.chkXML.UseVisualStyleBackColor = True
        '
        'chkPDF
        '
        Me.chkPDF.AutoSize = True
        Me.chkPDF.Checked = True
        Me.chkPDF.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPDF.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkPDF.Location = New System.Drawing.Point(545, 77)
        Me.chkPDF.Name = "chkPDF"
        Me.chkPDF.Size = New System.Drawing.Size(47, 17)
        Me.chkPDF.TabIndex = 8
        Me.chkPDF.Text = "PDF"
        Me.chkPDF.UseVisualStyleBackColor = True
        '
        'txtMensaje
        '
        Me.txtMensaje.Location = New System.Drawing.Point(111, 131)
        Me.txtMensaje.MaxLength = 500
        Me.txtMensaje.Multiline = True
        Me.txtMensaje.Name = "txtMensaje"
        Me.txtMensaje.RootElement.StretchVertically = True
        Me.txtMensaje.Size = New System.Drawing.Size(426, 97)
        Me.txtMensaje.TabIndex = 18
        Me.txtMensaje.Tag = "Mensaje"
        '
        'RadLabel1
        '
        Me.RadLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Location = New System.Drawing.Point(3, 134)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Size = New System.Drawing.Size(103, 14)
        Me.RadLabel1.TabIndex = 17
        Me.RadLabel1.Text = "Texto del mensaje:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(519, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Se enviaran archivos"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(178, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(271, 23)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Envio de correo electrónico"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(56, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Asunto:"
        '
        'txtAsunto
        '
        Me.txtAsunto.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtAsunto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAsunto.Location = New System.Drawing.Point(111, 103)
        Me.txtAsunto.MaxLength = 1000
        Me.txtAsunto.Name = "txtAsunto"
        Me.txtAsunto.Size = New System.Drawing.Size(426, 20)
        Me.txtAsunto.TabIndex = 23
        Me.txtAsunto.Tag = ""
        Me.ToolTip1.SetToolTip(Me.txtAsunto, "Utilice coma (,) para agregar otras cuentas de correo")
        '
        'txtidFactura
        '
        Me.txtidFactura.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtidFactura.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidFactura.Location = New System.Drawing.Point(387, 12)
        Me.txtidFactura.MaxLength = 300
        Me.txtidFactura.Name = "txtidFactura"
        Me.txtidFactura.Size = New System.Drawing.Size(116, 20)
        Me.txtidFactura.TabIndex = 3
        Me.txtidFactura.Tag = "idFactura"
        Me.txtidFactura.Visible = False
        '
        'frmEnviarMailCobranza
        '
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(655, 319)
        Me.Controls.Add(Me.txtidFactura)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtAsunto)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtMensaje)
        Me.Controls.Add(Me.RadLabel1)
        Me.Controls.Add(Me.chkPDF)
        Me.Controls.Add(Me.chkXML)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtEmisor)
        Me.Controls.Add(Me.txtArchivoPDF)
        Me.Controls.Add(Me.txtArhivoXML)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmEnviarMailCobranza"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmEnviarMailCobranza"
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEnviar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArhivoXML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArchivoPDF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMensaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAsunto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidFactura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCancelar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEnviar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement1 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents txtEmail As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtArhivoXML As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtArchivoPDF As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents txtEmisor As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkXML As System.Windows.Forms.CheckBox
    Friend WithEvents chkPDF As System.Windows.Forms.CheckBox
    Friend WithEvents txtMensaje As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents txtAsunto As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtidFactura As Telerik.WinControls.UI.RadTextBox
End Class
