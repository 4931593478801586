<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEstatusPresupuesto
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
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnAceptar = New Telerik.WinControls.UI.RadButton()
        Me.cbProcesoTempladora = New System.Windows.Forms.ComboBox()
        Me.lblProcesoTempladora = New System.Windows.Forms.Label()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(181, 72)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(84, 35)
        Me.btnCerrar.TabIndex = 2
        Me.btnCerrar.Text = "&Cancelar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnAceptar
        '
        Me.btnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAceptar.BackColor = System.Drawing.Color.Transparent
        Me.btnAceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAceptar.Image = My.Resources.Resources.Ok
        Me.btnAceptar.Location = New System.Drawing.Point(87, 72)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(84, 35)
        Me.btnAceptar.TabIndex = 1
        Me.btnAceptar.Text = "&Aceptar"
        Me.btnAceptar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbProcesoTempladora
        '
        Me.cbProcesoTempladora.BackColor = System.Drawing.Color.AliceBlue
        Me.cbProcesoTempladora.DropDownHeight = 200
        Me.cbProcesoTempladora.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbProcesoTempladora.DropDownWidth = 450
        Me.cbProcesoTempladora.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbProcesoTempladora.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbProcesoTempladora.FormattingEnabled = True
        Me.cbProcesoTempladora.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbProcesoTempladora.IntegralHeight = False
        Me.cbProcesoTempladora.Location = New System.Drawing.Point(91, 33)
        Me.cbProcesoTempladora.Name = "cbProcesoTempladora"
        Me.cbProcesoTempladora.Size = New System.Drawing.Size(199, 22)
        Me.cbProcesoTempladora.TabIndex = 215
        Me.cbProcesoTempladora.Tag = "CondicionesPago"
        '
        'lblProcesoTempladora
        '
        Me.lblProcesoTempladora.AutoSize = True
        Me.lblProcesoTempladora.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcesoTempladora.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblProcesoTempladora.Location = New System.Drawing.Point(28, 36)
        Me.lblProcesoTempladora.Name = "lblProcesoTempladora"
        Me.lblProcesoTempladora.Size = New System.Drawing.Size(55, 17)
        Me.lblProcesoTempladora.TabIndex = 214
        Me.lblProcesoTempladora.Text = "Estatus:"
        '
        'frmEstatusPresupuesto
        '
        Me.AcceptButton = Me.btnAceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(329, 128)
        Me.Controls.Add(Me.cbProcesoTempladora)
        Me.Controls.Add(Me.lblProcesoTempladora)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.btnAceptar)
        Me.MaximumSize = New System.Drawing.Size(329, 128)
        Me.MinimumSize = New System.Drawing.Size(329, 128)
        Me.Name = "frmEstatusPresupuesto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnAceptar As Telerik.WinControls.UI.RadButton
    Public WithEvents cbProcesoTempladora As System.Windows.Forms.ComboBox
    Public WithEvents lblProcesoTempladora As System.Windows.Forms.Label
End Class
