<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReporteLotesCaducos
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReporteLotesCaducos))
    Me.crLotesCaducos = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.txtDiasAdelante = New System.Windows.Forms.TextBox()
    Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
    Me.RadButton1 = New Telerik.WinControls.UI.RadButton()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.cbAlmacen = New System.Windows.Forms.ComboBox()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.cbTipoProducto = New System.Windows.Forms.ComboBox()
    CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'crLotesCaducos
    '
    Me.crLotesCaducos.ActiveViewIndex = -1
    Me.crLotesCaducos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.crLotesCaducos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.crLotesCaducos.DisplayBackgroundEdge = False
    Me.crLotesCaducos.DisplayGroupTree = False
    Me.crLotesCaducos.Location = New System.Drawing.Point(0, 55)
    Me.crLotesCaducos.Name = "crLotesCaducos"
    Me.crLotesCaducos.SelectionFormula = ""
    Me.crLotesCaducos.ShowCloseButton = False
    Me.crLotesCaducos.ShowGroupTreeButton = False
    Me.crLotesCaducos.ShowPageNavigateButtons = False
    Me.crLotesCaducos.Size = New System.Drawing.Size(1200, 610)
    Me.crLotesCaducos.TabIndex = 1
    Me.crLotesCaducos.ViewTimeSelectionFormula = ""
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.Location = New System.Drawing.Point(6, 4)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(167, 13)
    Me.Label4.TabIndex = 3
    Me.Label4.Text = "Capture días hacia adelante:"
    '
    'txtDiasAdelante
    '
    Me.txtDiasAdelante.Location = New System.Drawing.Point(179, 1)
    Me.txtDiasAdelante.Name = "txtDiasAdelante"
    Me.txtDiasAdelante.Size = New System.Drawing.Size(48, 20)
    Me.txtDiasAdelante.TabIndex = 28
    Me.txtDiasAdelante.Tag = ""
    Me.txtDiasAdelante.Text = "0"
    Me.txtDiasAdelante.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'btnCerrar
    '
    Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
    Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnCerrar.Image = Global.jalviTo.My.Resources.Resources.Close1
    Me.btnCerrar.Location = New System.Drawing.Point(1108, 12)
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
    Me.RadButton1.Location = New System.Drawing.Point(1022, 12)
    Me.RadButton1.Name = "RadButton1"
    Me.RadButton1.Size = New System.Drawing.Size(80, 35)
    Me.RadButton1.TabIndex = 7
    Me.RadButton1.Text = "Im&primir"
    Me.RadButton1.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.Location = New System.Drawing.Point(553, 7)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(59, 13)
    Me.Label5.TabIndex = 220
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
    Me.cbAlmacen.Location = New System.Drawing.Point(614, 4)
    Me.cbAlmacen.Name = "cbAlmacen"
    Me.cbAlmacen.Size = New System.Drawing.Size(215, 22)
    Me.cbAlmacen.TabIndex = 219
    Me.cbAlmacen.Tag = "TipoProducto"
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(236, 7)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(50, 13)
    Me.Label1.TabIndex = 218
    Me.Label1.Text = "Familia:"
    '
    'cbTipoProducto
    '
    Me.cbTipoProducto.BackColor = System.Drawing.Color.AliceBlue
    Me.cbTipoProducto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cbTipoProducto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.cbTipoProducto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cbTipoProducto.FormattingEnabled = True
    Me.cbTipoProducto.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.cbTipoProducto.Location = New System.Drawing.Point(292, 4)
    Me.cbTipoProducto.Name = "cbTipoProducto"
    Me.cbTipoProducto.Size = New System.Drawing.Size(242, 22)
    Me.cbTipoProducto.TabIndex = 217
    Me.cbTipoProducto.Tag = "TipoProducto"
    '
    'frmReporteLotesCaducos
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1200, 665)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.cbAlmacen)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.cbTipoProducto)
    Me.Controls.Add(Me.RadButton1)
    Me.Controls.Add(Me.btnCerrar)
    Me.Controls.Add(Me.txtDiasAdelante)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.crLotesCaducos)
    Me.Name = "frmReporteLotesCaducos"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "Lotes caducos"
    Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents crLotesCaducos As CrystalDecisions.Windows.Forms.CrystalReportViewer
  Public WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents txtDiasAdelante As System.Windows.Forms.TextBox
  Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
  Friend WithEvents RadButton1 As Telerik.WinControls.UI.RadButton
  Public WithEvents Label5 As System.Windows.Forms.Label
  Public WithEvents cbAlmacen As System.Windows.Forms.ComboBox
  Public WithEvents Label1 As System.Windows.Forms.Label
  Public WithEvents cbTipoProducto As System.Windows.Forms.ComboBox
End Class
