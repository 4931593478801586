<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObraEmpleados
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmObraEmpleados))
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grdAgregados = New System.Windows.Forms.DataGridView()
        Me.grdDisponibles = New System.Windows.Forms.DataGridView()
        Me.btnQuitarEmpleado = New System.Windows.Forms.Button()
        Me.btnAgregarEmpleado = New System.Windows.Forms.Button()
        Me.lblDescripción = New System.Windows.Forms.Label()
        Me.txtNombreEmpleado = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grdAgregados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDisponibles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreEmpleado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 393)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        '
        '
        '
        Me.RadPanelBar3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Size = New System.Drawing.Size(832, 89)
        Me.RadPanelBar3.TabIndex = 38
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(739, 42)
        Me.btnCerrar.Name = "btnCerrar"
        '
        '
        '
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 5
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Empleados asignados a la obra"
        '
        '
        '
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Selected = True
        Me.RadPanelBarGroupElement3.Text = "Empleados asignados a la obra"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtNombreEmpleado)
        Me.GroupBox1.Controls.Add(Me.RadLabel1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.grdAgregados)
        Me.GroupBox1.Controls.Add(Me.grdDisponibles)
        Me.GroupBox1.Controls.Add(Me.btnQuitarEmpleado)
        Me.GroupBox1.Controls.Add(Me.btnAgregarEmpleado)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 47)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(805, 338)
        Me.GroupBox1.TabIndex = 39
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Empleados"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(458, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Agregados"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Disponibles"
        '
        'grdAgregados
        '
        Me.grdAgregados.AllowUserToAddRows = False
        Me.grdAgregados.AllowUserToDeleteRows = False
        Me.grdAgregados.AllowUserToOrderColumns = True
        Me.grdAgregados.AllowUserToResizeRows = False
        Me.grdAgregados.BackgroundColor = System.Drawing.Color.White
        Me.grdAgregados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdAgregados.Location = New System.Drawing.Point(455, 60)
        Me.grdAgregados.Name = "grdAgregados"
        Me.grdAgregados.ReadOnly = True
        Me.grdAgregados.RowHeadersVisible = False
        Me.grdAgregados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdAgregados.ShowEditingIcon = False
        Me.grdAgregados.Size = New System.Drawing.Size(337, 272)
        Me.grdAgregados.TabIndex = 5
        '
        'grdDisponibles
        '
        Me.grdDisponibles.AllowUserToAddRows = False
        Me.grdDisponibles.AllowUserToDeleteRows = False
        Me.grdDisponibles.AllowUserToOrderColumns = True
        Me.grdDisponibles.AllowUserToResizeRows = False
        Me.grdDisponibles.BackgroundColor = System.Drawing.Color.White
        Me.grdDisponibles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdDisponibles.Location = New System.Drawing.Point(12, 60)
        Me.grdDisponibles.Name = "grdDisponibles"
        Me.grdDisponibles.ReadOnly = True
        Me.grdDisponibles.RowHeadersVisible = False
        Me.grdDisponibles.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdDisponibles.ShowEditingIcon = False
        Me.grdDisponibles.Size = New System.Drawing.Size(344, 272)
        Me.grdDisponibles.TabIndex = 4
        '
        'btnQuitarEmpleado
        '
        Me.btnQuitarEmpleado.Location = New System.Drawing.Point(365, 135)
        Me.btnQuitarEmpleado.Name = "btnQuitarEmpleado"
        Me.btnQuitarEmpleado.Size = New System.Drawing.Size(75, 23)
        Me.btnQuitarEmpleado.TabIndex = 3
        Me.btnQuitarEmpleado.Text = "<"
        Me.btnQuitarEmpleado.UseVisualStyleBackColor = True
        '
        'btnAgregarEmpleado
        '
        Me.btnAgregarEmpleado.Location = New System.Drawing.Point(365, 106)
        Me.btnAgregarEmpleado.Name = "btnAgregarEmpleado"
        Me.btnAgregarEmpleado.Size = New System.Drawing.Size(75, 23)
        Me.btnAgregarEmpleado.TabIndex = 2
        Me.btnAgregarEmpleado.Text = ">"
        Me.btnAgregarEmpleado.UseVisualStyleBackColor = True
        '
        'lblDescripción
        '
        Me.lblDescripción.AutoSize = True
        Me.lblDescripción.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescripción.Location = New System.Drawing.Point(142, 31)
        Me.lblDescripción.Name = "lblDescripción"
        Me.lblDescripción.Size = New System.Drawing.Size(191, 20)
        Me.lblDescripción.TabIndex = 8
        Me.lblDescripción.Text = "Empleados de la Obra:"
        '
        'txtNombreEmpleado
        '
        Me.txtNombreEmpleado.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombreEmpleado.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtNombreEmpleado.Location = New System.Drawing.Point(59, 19)
        Me.txtNombreEmpleado.MaxLength = 150
        Me.txtNombreEmpleado.Name = "txtNombreEmpleado"
        '
        '
        '
        Me.txtNombreEmpleado.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtNombreEmpleado.Size = New System.Drawing.Size(530, 20)
        Me.txtNombreEmpleado.TabIndex = 9
        Me.txtNombreEmpleado.Tag = "NombreEmpleado"
        '
        'RadLabel1
        '
        Me.RadLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Location = New System.Drawing.Point(4, 22)
        Me.RadLabel1.Name = "RadLabel1"
        '
        '
        '
        Me.RadLabel1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Size = New System.Drawing.Size(49, 14)
        Me.RadLabel1.TabIndex = 8
        Me.RadLabel1.Text = "Nombre:"
        '
        'frmObraEmpleados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(832, 482)
        Me.Controls.Add(Me.lblDescripción)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MaximumSize = New System.Drawing.Size(832, 482)
        Me.MinimumSize = New System.Drawing.Size(832, 482)
        Me.Name = "frmObraEmpleados"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmObraEmpleados"
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.grdAgregados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDisponibles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreEmpleado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grdAgregados As System.Windows.Forms.DataGridView
    Friend WithEvents grdDisponibles As System.Windows.Forms.DataGridView
    Friend WithEvents btnQuitarEmpleado As System.Windows.Forms.Button
    Friend WithEvents btnAgregarEmpleado As System.Windows.Forms.Button
    Friend WithEvents lblDescripción As System.Windows.Forms.Label
    Friend WithEvents txtNombreEmpleado As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
End Class
