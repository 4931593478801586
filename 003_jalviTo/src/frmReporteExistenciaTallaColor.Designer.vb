<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReporteExistenciaTallaColor
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReporteExistenciaTallaColor))
        Me.crLotesCaducos = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.RadButton1 = New Telerik.WinControls.UI.RadButton()
        Me.cbColor = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbTalla = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCodigo = New Telerik.WinControls.UI.RadTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbAlmacen = New System.Windows.Forms.ComboBox()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'crLotesCaducos
        '
        Me.crLotesCaducos.ActiveViewIndex = -1
        Me.crLotesCaducos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.crLotesCaducos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crLotesCaducos.DisplayBackgroundEdge = False
        Me.crLotesCaducos.DisplayGroupTree = False
        Me.crLotesCaducos.Location = New System.Drawing.Point(0, 55)
        Me.crLotesCaducos.Name = "crLotesCaducos"
        Me.crLotesCaducos.SelectionFormula = ""
        Me.crLotesCaducos.ShowCloseButton = False
        Me.crLotesCaducos.ShowGroupTreeButton = False
        Me.crLotesCaducos.ShowPageNavigateButtons = False
        Me.crLotesCaducos.Size = New System.Drawing.Size(1202, 582)
        Me.crLotesCaducos.TabIndex = 1
        Me.crLotesCaducos.ViewTimeSelectionFormula = ""
        '
        'btnCerrar
        '
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(1094, 14)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 29
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadButton1
        '
        Me.RadButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadButton1.Image = CType(resources.GetObject("RadButton1.Image"), System.Drawing.Image)
        Me.RadButton1.Location = New System.Drawing.Point(1008, 14)
        Me.RadButton1.Name = "RadButton1"
        Me.RadButton1.Size = New System.Drawing.Size(80, 35)
        Me.RadButton1.TabIndex = 7
        Me.RadButton1.Text = "Im&primir"
        Me.RadButton1.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbColor
        '
        Me.cbColor.BackColor = System.Drawing.Color.AliceBlue
        Me.cbColor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbColor.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbColor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbColor.FormattingEnabled = True
        Me.cbColor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbColor.Location = New System.Drawing.Point(537, 12)
        Me.cbColor.Name = "cbColor"
        Me.cbColor.Size = New System.Drawing.Size(129, 22)
        Me.cbColor.TabIndex = 33
        Me.cbColor.Tag = "idColor"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(492, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Color:"
        '
        'cbTalla
        '
        Me.cbTalla.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTalla.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTalla.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTalla.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTalla.FormattingEnabled = True
        Me.cbTalla.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTalla.Location = New System.Drawing.Point(365, 12)
        Me.cbTalla.Name = "cbTalla"
        Me.cbTalla.Size = New System.Drawing.Size(110, 22)
        Me.cbTalla.TabIndex = 31
        Me.cbTalla.Tag = "idTalla"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(324, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "Talla:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Producto:"
        '
        'txtCodigo
        '
        Me.txtCodigo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigo.Location = New System.Drawing.Point(72, 14)
        Me.txtCodigo.MaxLength = 50
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(246, 20)
        Me.txtCodigo.TabIndex = 35
        Me.txtCodigo.Tag = "Codigo"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(684, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 218
        Me.Label2.Text = "Almacen:"
        '
        'cbAlmacen
        '
        Me.cbAlmacen.BackColor = System.Drawing.Color.AliceBlue
        Me.cbAlmacen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAlmacen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbAlmacen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAlmacen.FormattingEnabled = True
        Me.cbAlmacen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbAlmacen.Location = New System.Drawing.Point(745, 12)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(215, 22)
        Me.cbAlmacen.TabIndex = 217
        Me.cbAlmacen.Tag = "TipoProducto"
        '
        'frmReporteExistenciaTallaColor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1202, 637)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cbAlmacen)
        Me.Controls.Add(Me.cbColor)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbTalla)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtCodigo)
        Me.Controls.Add(Me.RadButton1)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.crLotesCaducos)
        Me.Name = "frmReporteExistenciaTallaColor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmReporteExistenciaTallaColor"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents crLotesCaducos As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadButton1 As Telerik.WinControls.UI.RadButton
    Public WithEvents cbColor As System.Windows.Forms.ComboBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents cbTalla As System.Windows.Forms.ComboBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtCodigo As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents cbAlmacen As System.Windows.Forms.ComboBox
End Class
