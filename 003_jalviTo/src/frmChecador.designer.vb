<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmChecador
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmChecador))
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.btnEntradaOficina = New Telerik.WinControls.UI.RadButton()
        Me.btnSalidaComer = New Telerik.WinControls.UI.RadButton()
        Me.btnSalidaOficina = New Telerik.WinControls.UI.RadButton()
        Me.btnEnradaComida = New Telerik.WinControls.UI.RadButton()
        Me.lblUsuario = New Telerik.WinControls.UI.RadLabel()
        Me.lblReloj = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.lblEntradaOficina = New Telerik.WinControls.UI.RadLabel()
        Me.lblEntradaComida = New Telerik.WinControls.UI.RadLabel()
        Me.lblSalidaOficina = New Telerik.WinControls.UI.RadLabel()
        Me.lblSalidaComida = New Telerik.WinControls.UI.RadLabel()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEntradaOficina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSalidaComer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSalidaOficina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEnradaComida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReloj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEntradaOficina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEntradaComida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSalidaOficina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSalidaComida, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 230)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar1.Size = New System.Drawing.Size(450, 85)
        Me.RadPanelBar1.TabIndex = 83
        Me.RadPanelBar1.Text = "Mantenimiento a Bancos"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(364, 37)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(75, 39)
        Me.btnCerrar.TabIndex = 11
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Checador"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Selected = True
        Me.RadPanelBarGroupElement3.Text = "Checador"
        '
        'btnEntradaOficina
        '
        Me.btnEntradaOficina.BackColor = System.Drawing.Color.Transparent
        Me.btnEntradaOficina.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEntradaOficina.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEntradaOficina.Image = My.Resources.Resources._12
        Me.btnEntradaOficina.Location = New System.Drawing.Point(63, 61)
        Me.btnEntradaOficina.Name = "btnEntradaOficina"
        Me.btnEntradaOficina.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEntradaOficina.Size = New System.Drawing.Size(136, 58)
        Me.btnEntradaOficina.TabIndex = 12
        Me.btnEntradaOficina.Tag = "EO"
        Me.btnEntradaOficina.Text = "Entrada Oficina"
        Me.btnEntradaOficina.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSalidaComer
        '
        Me.btnSalidaComer.BackColor = System.Drawing.Color.Transparent
        Me.btnSalidaComer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSalidaComer.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSalidaComer.Image = My.Resources.Resources.onebit_23
        Me.btnSalidaComer.Location = New System.Drawing.Point(63, 151)
        Me.btnSalidaComer.Name = "btnSalidaComer"
        Me.btnSalidaComer.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSalidaComer.Size = New System.Drawing.Size(136, 52)
        Me.btnSalidaComer.TabIndex = 13
        Me.btnSalidaComer.Tag = "SC"
        Me.btnSalidaComer.Text = "Salida Comida"
        Me.btnSalidaComer.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSalidaOficina
        '
        Me.btnSalidaOficina.BackColor = System.Drawing.Color.Transparent
        Me.btnSalidaOficina.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSalidaOficina.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSalidaOficina.Image = My.Resources.Resources.onebit_23
        Me.btnSalidaOficina.Location = New System.Drawing.Point(240, 151)
        Me.btnSalidaOficina.Name = "btnSalidaOficina"
        Me.btnSalidaOficina.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSalidaOficina.Size = New System.Drawing.Size(136, 52)
        Me.btnSalidaOficina.TabIndex = 15
        Me.btnSalidaOficina.Tag = "SO"
        Me.btnSalidaOficina.Text = "Salida Oficina"
        Me.btnSalidaOficina.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnEnradaComida
        '
        Me.btnEnradaComida.BackColor = System.Drawing.Color.Transparent
        Me.btnEnradaComida.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEnradaComida.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEnradaComida.Image = My.Resources.Resources._12
        Me.btnEnradaComida.Location = New System.Drawing.Point(240, 61)
        Me.btnEnradaComida.Name = "btnEnradaComida"
        Me.btnEnradaComida.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEnradaComida.Size = New System.Drawing.Size(136, 58)
        Me.btnEnradaComida.TabIndex = 14
        Me.btnEnradaComida.Tag = "EC"
        Me.btnEnradaComida.Text = "Entrada Comida"
        Me.btnEnradaComida.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUsuario
        '
        Me.lblUsuario.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsuario.ForeColor = System.Drawing.Color.Red
        Me.lblUsuario.Location = New System.Drawing.Point(33, 9)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.RootElement.ForeColor = System.Drawing.Color.Red
        Me.lblUsuario.Size = New System.Drawing.Size(58, 14)
        Me.lblUsuario.TabIndex = 84
        Me.lblUsuario.Text = "Checador:"
        '
        'lblReloj
        '
        Me.lblReloj.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReloj.ForeColor = System.Drawing.Color.Red
        Me.lblReloj.Location = New System.Drawing.Point(183, 33)
        Me.lblReloj.Name = "lblReloj"
        Me.lblReloj.RootElement.ForeColor = System.Drawing.Color.Red
        Me.lblReloj.Size = New System.Drawing.Size(45, 21)
        Me.lblReloj.TabIndex = 85
        Me.lblReloj.Text = "Reloj"
        '
        'RadLabel1
        '
        Me.RadLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel1.ForeColor = System.Drawing.Color.Red
        Me.RadLabel1.Location = New System.Drawing.Point(67, 33)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.RootElement.ForeColor = System.Drawing.Color.Red
        Me.RadLabel1.Size = New System.Drawing.Size(110, 21)
        Me.RadLabel1.TabIndex = 85
        Me.RadLabel1.Text = "Fecha y hora:"
        '
        'lblEntradaOficina
        '
        Me.lblEntradaOficina.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaOficina.ForeColor = System.Drawing.Color.Navy
        Me.lblEntradaOficina.Location = New System.Drawing.Point(63, 125)
        Me.lblEntradaOficina.Name = "lblEntradaOficina"
        Me.lblEntradaOficina.RootElement.ForeColor = System.Drawing.Color.Navy
        Me.lblEntradaOficina.Size = New System.Drawing.Size(21, 14)
        Me.lblEntradaOficina.TabIndex = 85
        Me.lblEntradaOficina.Text = "EO"
        '
        'lblEntradaComida
        '
        Me.lblEntradaComida.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaComida.ForeColor = System.Drawing.Color.Navy
        Me.lblEntradaComida.Location = New System.Drawing.Point(240, 125)
        Me.lblEntradaComida.Name = "lblEntradaComida"
        Me.lblEntradaComida.RootElement.ForeColor = System.Drawing.Color.Navy
        Me.lblEntradaComida.Size = New System.Drawing.Size(20, 14)
        Me.lblEntradaComida.TabIndex = 86
        Me.lblEntradaComida.Text = "EC"
        '
        'lblSalidaOficina
        '
        Me.lblSalidaOficina.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSalidaOficina.ForeColor = System.Drawing.Color.Navy
        Me.lblSalidaOficina.Location = New System.Drawing.Point(240, 209)
        Me.lblSalidaOficina.Name = "lblSalidaOficina"
        Me.lblSalidaOficina.RootElement.ForeColor = System.Drawing.Color.Navy
        Me.lblSalidaOficina.Size = New System.Drawing.Size(21, 14)
        Me.lblSalidaOficina.TabIndex = 87
        Me.lblSalidaOficina.Text = "SO"
        '
        'lblSalidaComida
        '
        Me.lblSalidaComida.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSalidaComida.ForeColor = System.Drawing.Color.Navy
        Me.lblSalidaComida.Location = New System.Drawing.Point(67, 209)
        Me.lblSalidaComida.Name = "lblSalidaComida"
        Me.lblSalidaComida.RootElement.ForeColor = System.Drawing.Color.Navy
        Me.lblSalidaComida.Size = New System.Drawing.Size(20, 14)
        Me.lblSalidaComida.TabIndex = 87
        Me.lblSalidaComida.Text = "SC"
        '
        'frmChecador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(450, 315)
        Me.Controls.Add(Me.lblSalidaComida)
        Me.Controls.Add(Me.lblSalidaOficina)
        Me.Controls.Add(Me.lblEntradaComida)
        Me.Controls.Add(Me.lblEntradaOficina)
        Me.Controls.Add(Me.RadLabel1)
        Me.Controls.Add(Me.lblReloj)
        Me.Controls.Add(Me.lblUsuario)
        Me.Controls.Add(Me.btnSalidaOficina)
        Me.Controls.Add(Me.btnSalidaComer)
        Me.Controls.Add(Me.btnEnradaComida)
        Me.Controls.Add(Me.btnEntradaOficina)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.MaximumSize = New System.Drawing.Size(450, 315)
        Me.MinimumSize = New System.Drawing.Size(450, 315)
        Me.Name = "frmChecador"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmChecador"
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEntradaOficina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSalidaComer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSalidaOficina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEnradaComida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReloj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEntradaOficina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEntradaComida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSalidaOficina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSalidaComida, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents btnEntradaOficina As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnSalidaComer As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnSalidaOficina As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEnradaComida As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblUsuario As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblReloj As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblEntradaOficina As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblEntradaComida As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblSalidaOficina As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblSalidaComida As Telerik.WinControls.UI.RadLabel
End Class
