<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCostoInventarioFamilia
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
        Me.btnEnviar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbTipoProducto = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbFiltroExistencias = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbAlmacen = New System.Windows.Forms.ComboBox()
        Me.cbUnidadMedida = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.btnEnviar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnEnviar
        '
        Me.btnEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnviar.BackColor = System.Drawing.Color.Transparent
        Me.btnEnviar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEnviar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEnviar.Image = Global.jalviTo.My.Resources.Resources.Ok
        Me.btnEnviar.Location = New System.Drawing.Point(172, 174)
        Me.btnEnviar.MaximumSize = New System.Drawing.Size(88, 39)
        Me.btnEnviar.MinimumSize = New System.Drawing.Size(88, 39)
        Me.btnEnviar.Name = "btnEnviar"
        CType(Me.btnEnviar.RootElement, Telerik.WinControls.RootRadElement).ForeColor = System.Drawing.Color.MidnightBlue
        CType(Me.btnEnviar.RootElement, Telerik.WinControls.RootRadElement).MaxSize = New System.Drawing.Size(88, 39)
        CType(Me.btnEnviar.RootElement, Telerik.WinControls.RootRadElement).MinSize = New System.Drawing.Size(88, 39)
        Me.btnEnviar.Size = New System.Drawing.Size(88, 39)
        Me.btnEnviar.TabIndex = 9
        Me.btnEnviar.Text = "&Aceptar"
        Me.btnEnviar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = Global.jalviTo.My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(280, 174)
        Me.btnCerrar.Name = "btnCerrar"
        CType(Me.btnCerrar.RootElement, Telerik.WinControls.RootRadElement).ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(88, 39)
        Me.btnCerrar.TabIndex = 10
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(36, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Familia:"
        '
        'cbTipoProducto
        '
        Me.cbTipoProducto.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTipoProducto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoProducto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTipoProducto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoProducto.FormattingEnabled = True
        Me.cbTipoProducto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoProducto.Location = New System.Drawing.Point(88, 30)
        Me.cbTipoProducto.Name = "cbTipoProducto"
        Me.cbTipoProducto.Size = New System.Drawing.Size(215, 22)
        Me.cbTipoProducto.TabIndex = 2
        Me.cbTipoProducto.Tag = "TipoProducto"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(80, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(251, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Reporte de costo en inventarios por familia"
        '
        'cbFiltroExistencias
        '
        Me.cbFiltroExistencias.BackColor = System.Drawing.Color.AliceBlue
        Me.cbFiltroExistencias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFiltroExistencias.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbFiltroExistencias.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFiltroExistencias.FormattingEnabled = True
        Me.cbFiltroExistencias.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFiltroExistencias.Location = New System.Drawing.Point(88, 117)
        Me.cbFiltroExistencias.Name = "cbFiltroExistencias"
        Me.cbFiltroExistencias.Size = New System.Drawing.Size(140, 22)
        Me.cbFiltroExistencias.TabIndex = 8
        Me.cbFiltroExistencias.Tag = "TipoProducto"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Existencias:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(27, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Almacen:"
        '
        'cbAlmacen
        '
        Me.cbAlmacen.BackColor = System.Drawing.Color.AliceBlue
        Me.cbAlmacen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAlmacen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbAlmacen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAlmacen.FormattingEnabled = True
        Me.cbAlmacen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbAlmacen.Location = New System.Drawing.Point(88, 88)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(215, 22)
        Me.cbAlmacen.TabIndex = 6
        Me.cbAlmacen.Tag = "TipoProducto"
        '
        'cbUnidadMedida
        '
        Me.cbUnidadMedida.BackColor = System.Drawing.Color.AliceBlue
        Me.cbUnidadMedida.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbUnidadMedida.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbUnidadMedida.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUnidadMedida.FormattingEnabled = True
        Me.cbUnidadMedida.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbUnidadMedida.Location = New System.Drawing.Point(88, 59)
        Me.cbUnidadMedida.Name = "cbUnidadMedida"
        Me.cbUnidadMedida.Size = New System.Drawing.Size(215, 22)
        Me.cbUnidadMedida.TabIndex = 4
        Me.cbUnidadMedida.Tag = "UnidadMedida"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "U.Medida:"
        '
        'frmCostoInventarioFamilia
        '
        Me.AcceptButton = Me.btnEnviar
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(393, 225)
        Me.Controls.Add(Me.cbUnidadMedida)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cbAlmacen)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cbFiltroExistencias)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbTipoProducto)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.btnEnviar)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmCostoInventarioFamilia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista de precios"
        CType(Me.btnEnviar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnEnviar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents cbTipoProducto As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents cbFiltroExistencias As System.Windows.Forms.ComboBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents cbAlmacen As System.Windows.Forms.ComboBox
    Public WithEvents cbUnidadMedida As System.Windows.Forms.ComboBox
    Public WithEvents Label3 As System.Windows.Forms.Label
End Class
