<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCantidadProductos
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
        Me.btnAceptar = New Telerik.WinControls.UI.RadButton()
        Me.txtCantidadProductos = New System.Windows.Forms.TextBox()
        Me.btnMas = New Telerik.WinControls.UI.RadButton()
        Me.btnMenos = New Telerik.WinControls.UI.RadButton()
        Me.lblProducto = New System.Windows.Forms.Label()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMenos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAceptar
        '
        Me.btnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAceptar.BackColor = System.Drawing.Color.Transparent
        Me.btnAceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAceptar.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnAceptar.Image = My.Resources.Resources._54
        Me.btnAceptar.Location = New System.Drawing.Point(147, 84)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnAceptar.Size = New System.Drawing.Size(179, 62)
        Me.btnAceptar.TabIndex = 3
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCantidadProductos
        '
        Me.txtCantidadProductos.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantidadProductos.Location = New System.Drawing.Point(22, 98)
        Me.txtCantidadProductos.Name = "txtCantidadProductos"
        Me.txtCantidadProductos.Size = New System.Drawing.Size(53, 33)
        Me.txtCantidadProductos.TabIndex = 4
        Me.txtCantidadProductos.Text = "4"
        Me.txtCantidadProductos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnMas
        '
        Me.btnMas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMas.BackColor = System.Drawing.Color.Transparent
        Me.btnMas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMas.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMas.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnMas.Image = My.Resources.Resources.Maximo
        Me.btnMas.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMas.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.btnMas.Location = New System.Drawing.Point(81, 59)
        Me.btnMas.Name = "btnMas"
        Me.btnMas.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnMas.Size = New System.Drawing.Size(50, 52)
        Me.btnMas.TabIndex = 4
        Me.btnMas.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnMenos
        '
        Me.btnMenos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMenos.BackColor = System.Drawing.Color.Transparent
        Me.btnMenos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMenos.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMenos.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnMenos.Image = My.Resources.Resources.Minimo
        Me.btnMenos.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMenos.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.btnMenos.Location = New System.Drawing.Point(81, 117)
        Me.btnMenos.Name = "btnMenos"
        Me.btnMenos.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnMenos.Size = New System.Drawing.Size(50, 52)
        Me.btnMenos.TabIndex = 5
        Me.btnMenos.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProducto
        '
        Me.lblProducto.AutoSize = True
        Me.lblProducto.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProducto.Location = New System.Drawing.Point(18, 18)
        Me.lblProducto.Name = "lblProducto"
        Me.lblProducto.Size = New System.Drawing.Size(203, 19)
        Me.lblProducto.TabIndex = 6
        Me.lblProducto.Text = "OPERACIONES EN CAJA"
        '
        'frmCantidadProductos
        '
        Me.AcceptButton = Me.btnAceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(338, 180)
        Me.Controls.Add(Me.lblProducto)
        Me.Controls.Add(Me.btnMenos)
        Me.Controls.Add(Me.btnMas)
        Me.Controls.Add(Me.txtCantidadProductos)
        Me.Controls.Add(Me.btnAceptar)
        Me.MaximumSize = New System.Drawing.Size(338, 180)
        Me.MinimumSize = New System.Drawing.Size(338, 180)
        Me.Name = "frmCantidadProductos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmCantidadProductos"
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMenos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAceptar As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtCantidadProductos As System.Windows.Forms.TextBox
    Friend WithEvents btnMas As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnMenos As Telerik.WinControls.UI.RadButton
    Public WithEvents lblProducto As System.Windows.Forms.Label
End Class
