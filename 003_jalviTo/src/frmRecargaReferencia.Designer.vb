<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecargaReferencia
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
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnAceptar = New Telerik.WinControls.UI.RadButton()
        Me.txtReferencia1 = New Telerik.WinControls.UI.RadTextBox()
        Me.lblEtiqueta = New System.Windows.Forms.Label()
        Me.lblMensaje = New System.Windows.Forms.Label()
        Me.txtReferencia2 = New Telerik.WinControls.UI.RadTextBox()
        Me.txtPrecio = New System.Windows.Forms.TextBox()
        Me.lblPrecio = New System.Windows.Forms.Label()
        Me.lblMensaje2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferencia1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferencia2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = Global.jalviTo.My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(451, 181)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(84, 35)
        Me.btnCerrar.TabIndex = 7
        Me.btnCerrar.Text = "&Cancelar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnAceptar
        '
        Me.btnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAceptar.BackColor = System.Drawing.Color.Transparent
        Me.btnAceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAceptar.Image = Global.jalviTo.My.Resources.Resources.Ok
        Me.btnAceptar.Location = New System.Drawing.Point(357, 181)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(84, 35)
        Me.btnAceptar.TabIndex = 6
        Me.btnAceptar.Text = "&Aceptar"
        Me.btnAceptar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtReferencia1
        '
        Me.txtReferencia1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtReferencia1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtReferencia1.Location = New System.Drawing.Point(174, 60)
        Me.txtReferencia1.MaxLength = 32
        Me.txtReferencia1.Name = "txtReferencia1"
        Me.txtReferencia1.ShortcutsEnabled = False
        Me.txtReferencia1.Size = New System.Drawing.Size(361, 31)
        Me.txtReferencia1.TabIndex = 2
        Me.txtReferencia1.Tag = ""
        '
        'lblEtiqueta
        '
        Me.lblEtiqueta.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblEtiqueta.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblEtiqueta.Location = New System.Drawing.Point(12, 67)
        Me.lblEtiqueta.Name = "lblEtiqueta"
        Me.lblEtiqueta.Size = New System.Drawing.Size(165, 19)
        Me.lblEtiqueta.TabIndex = 1
        Me.lblEtiqueta.Text = "Número telefónico:"
        Me.lblEtiqueta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMensaje
        '
        Me.lblMensaje.AutoSize = True
        Me.lblMensaje.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblMensaje.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMensaje.Location = New System.Drawing.Point(108, 4)
        Me.lblMensaje.Name = "lblMensaje"
        Me.lblMensaje.Size = New System.Drawing.Size(146, 19)
        Me.lblMensaje.TabIndex = 0
        Me.lblMensaje.Text = "Tipo documento:"
        '
        'txtReferencia2
        '
        Me.txtReferencia2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtReferencia2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtReferencia2.Location = New System.Drawing.Point(174, 99)
        Me.txtReferencia2.MaxLength = 32
        Me.txtReferencia2.Name = "txtReferencia2"
        Me.txtReferencia2.ShortcutsEnabled = False
        Me.txtReferencia2.Size = New System.Drawing.Size(361, 31)
        Me.txtReferencia2.TabIndex = 3
        Me.txtReferencia2.Tag = ""
        '
        'txtPrecio
        '
        Me.txtPrecio.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecio.Location = New System.Drawing.Point(174, 136)
        Me.txtPrecio.MaxLength = 20
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Size = New System.Drawing.Size(121, 31)
        Me.txtPrecio.TabIndex = 5
        Me.txtPrecio.Tag = "Precio"
        Me.txtPrecio.Text = "0"
        Me.txtPrecio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio
        '
        Me.lblPrecio.AutoSize = True
        Me.lblPrecio.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblPrecio.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblPrecio.Location = New System.Drawing.Point(102, 141)
        Me.lblPrecio.Name = "lblPrecio"
        Me.lblPrecio.Size = New System.Drawing.Size(66, 19)
        Me.lblPrecio.TabIndex = 4
        Me.lblPrecio.Text = "Monto:"
        Me.lblPrecio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMensaje2
        '
        Me.lblMensaje2.AutoSize = True
        Me.lblMensaje2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblMensaje2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMensaje2.Location = New System.Drawing.Point(108, 33)
        Me.lblMensaje2.Name = "lblMensaje2"
        Me.lblMensaje2.Size = New System.Drawing.Size(146, 19)
        Me.lblMensaje2.TabIndex = 8
        Me.lblMensaje2.Text = "Tipo documento:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(10, 105)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(165, 19)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Confirmar:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmRecargaReferencia
        '
        Me.AcceptButton = Me.btnAceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(551, 228)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblMensaje2)
        Me.Controls.Add(Me.lblPrecio)
        Me.Controls.Add(Me.txtPrecio)
        Me.Controls.Add(Me.txtReferencia2)
        Me.Controls.Add(Me.lblEtiqueta)
        Me.Controls.Add(Me.lblMensaje)
        Me.Controls.Add(Me.txtReferencia1)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.btnAceptar)
        Me.Name = "frmRecargaReferencia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmRecargaReferencia"
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferencia1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferencia2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnAceptar As Telerik.WinControls.UI.RadButton
    Public WithEvents txtReferencia1 As Telerik.WinControls.UI.RadTextBox
    Public WithEvents lblEtiqueta As System.Windows.Forms.Label
    Public WithEvents lblMensaje As System.Windows.Forms.Label
    Public WithEvents txtReferencia2 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtPrecio As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio As System.Windows.Forms.Label
    Public WithEvents lblMensaje2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
End Class
