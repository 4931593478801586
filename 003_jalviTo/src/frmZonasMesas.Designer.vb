<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZonasMesas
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
        Me.panelOperaciones = New System.Windows.Forms.Panel()
        Me.btnCerrarCuenta = New System.Windows.Forms.Button()
        Me.btnMasOpciones = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnComanda = New System.Windows.Forms.Button()
        Me.btnCerrar = New System.Windows.Forms.Button()
        Me.panelMesero = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblMesaSeleccionada = New System.Windows.Forms.Label()
        Me.lblNombreMesero = New System.Windows.Forms.Label()
        Me.lblZonaSeleccionada = New System.Windows.Forms.Label()
        Me.panelZonas = New System.Windows.Forms.Panel()
        Me.panelMesas = New System.Windows.Forms.Panel()
        Me.panelOperaciones.SuspendLayout()
        Me.panelMesero.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panelOperaciones
        '
        Me.panelOperaciones.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.panelOperaciones.Controls.Add(Me.btnCerrarCuenta)
        Me.panelOperaciones.Controls.Add(Me.btnMasOpciones)
        Me.panelOperaciones.Controls.Add(Me.Button1)
        Me.panelOperaciones.Controls.Add(Me.btnComanda)
        Me.panelOperaciones.Controls.Add(Me.btnCerrar)
        Me.panelOperaciones.Dock = System.Windows.Forms.DockStyle.Right
        Me.panelOperaciones.ForeColor = System.Drawing.Color.AliceBlue
        Me.panelOperaciones.Location = New System.Drawing.Point(881, 0)
        Me.panelOperaciones.Name = "panelOperaciones"
        Me.panelOperaciones.Size = New System.Drawing.Size(214, 715)
        Me.panelOperaciones.TabIndex = 0
        '
        'btnCerrarCuenta
        '
        Me.btnCerrarCuenta.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrarCuenta.BackgroundImage = Global.jalviTo.My.Resources.Resources.CerrarCuentaGrande
        Me.btnCerrarCuenta.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCerrarCuenta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrarCuenta.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCerrarCuenta.FlatAppearance.BorderSize = 0
        Me.btnCerrarCuenta.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCerrarCuenta.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCerrarCuenta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCerrarCuenta.Location = New System.Drawing.Point(9, 152)
        Me.btnCerrarCuenta.Name = "btnCerrarCuenta"
        Me.btnCerrarCuenta.Size = New System.Drawing.Size(196, 72)
        Me.btnCerrarCuenta.TabIndex = 24
        Me.btnCerrarCuenta.UseVisualStyleBackColor = False
        '
        'btnMasOpciones
        '
        Me.btnMasOpciones.BackColor = System.Drawing.Color.Transparent
        Me.btnMasOpciones.BackgroundImage = Global.jalviTo.My.Resources.Resources.MasOpciones
        Me.btnMasOpciones.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMasOpciones.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMasOpciones.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMasOpciones.FlatAppearance.BorderSize = 0
        Me.btnMasOpciones.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMasOpciones.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMasOpciones.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMasOpciones.Location = New System.Drawing.Point(9, 240)
        Me.btnMasOpciones.Name = "btnMasOpciones"
        Me.btnMasOpciones.Size = New System.Drawing.Size(196, 69)
        Me.btnMasOpciones.TabIndex = 23
        Me.btnMasOpciones.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = Global.jalviTo.My.Resources.Resources.StatusMesas
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.AliceBlue
        Me.Button1.Location = New System.Drawing.Point(11, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(191, 45)
        Me.Button1.TabIndex = 22
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnComanda
        '
        Me.btnComanda.BackColor = System.Drawing.Color.Transparent
        Me.btnComanda.BackgroundImage = Global.jalviTo.My.Resources.Resources.CrearComanda
        Me.btnComanda.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnComanda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnComanda.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnComanda.FlatAppearance.BorderSize = 0
        Me.btnComanda.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnComanda.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnComanda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnComanda.ForeColor = System.Drawing.Color.AliceBlue
        Me.btnComanda.Location = New System.Drawing.Point(9, 70)
        Me.btnComanda.Name = "btnComanda"
        Me.btnComanda.Size = New System.Drawing.Size(196, 69)
        Me.btnComanda.TabIndex = 20
        Me.btnComanda.UseVisualStyleBackColor = False
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.BackgroundImage = Global.jalviTo.My.Resources.Resources.CuentaSalir
        Me.btnCerrar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCerrar.FlatAppearance.BorderSize = 0
        Me.btnCerrar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCerrar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCerrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCerrar.Location = New System.Drawing.Point(12, 634)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(188, 69)
        Me.btnCerrar.TabIndex = 19
        Me.btnCerrar.UseVisualStyleBackColor = False
        '
        'panelMesero
        '
        Me.panelMesero.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.panelMesero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelMesero.Controls.Add(Me.PictureBox1)
        Me.panelMesero.Controls.Add(Me.lblMesaSeleccionada)
        Me.panelMesero.Controls.Add(Me.lblNombreMesero)
        Me.panelMesero.Controls.Add(Me.lblZonaSeleccionada)
        Me.panelMesero.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelMesero.ForeColor = System.Drawing.Color.AliceBlue
        Me.panelMesero.Location = New System.Drawing.Point(0, 0)
        Me.panelMesero.Name = "panelMesero"
        Me.panelMesero.Size = New System.Drawing.Size(881, 102)
        Me.panelMesero.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.jalviTo.My.Resources.Resources.Login
        Me.PictureBox1.Location = New System.Drawing.Point(11, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(104, 94)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 36
        Me.PictureBox1.TabStop = False
        '
        'lblMesaSeleccionada
        '
        Me.lblMesaSeleccionada.AutoSize = True
        Me.lblMesaSeleccionada.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMesaSeleccionada.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.lblMesaSeleccionada.Location = New System.Drawing.Point(128, 63)
        Me.lblMesaSeleccionada.Name = "lblMesaSeleccionada"
        Me.lblMesaSeleccionada.Size = New System.Drawing.Size(148, 16)
        Me.lblMesaSeleccionada.TabIndex = 35
        Me.lblMesaSeleccionada.Text = "Mesa seleccionada:"
        '
        'lblNombreMesero
        '
        Me.lblNombreMesero.AutoSize = True
        Me.lblNombreMesero.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.lblNombreMesero.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombreMesero.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.lblNombreMesero.Location = New System.Drawing.Point(127, 18)
        Me.lblNombreMesero.Name = "lblNombreMesero"
        Me.lblNombreMesero.Size = New System.Drawing.Size(101, 29)
        Me.lblNombreMesero.TabIndex = 18
        Me.lblNombreMesero.Text = "Mesero"
        '
        'lblZonaSeleccionada
        '
        Me.lblZonaSeleccionada.AutoSize = True
        Me.lblZonaSeleccionada.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZonaSeleccionada.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.lblZonaSeleccionada.Location = New System.Drawing.Point(128, 47)
        Me.lblZonaSeleccionada.Name = "lblZonaSeleccionada"
        Me.lblZonaSeleccionada.Size = New System.Drawing.Size(145, 16)
        Me.lblZonaSeleccionada.TabIndex = 34
        Me.lblZonaSeleccionada.Text = "Zona seleccionada:"
        '
        'panelZonas
        '
        Me.panelZonas.BackColor = System.Drawing.Color.AliceBlue
        Me.panelZonas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelZonas.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelZonas.ForeColor = System.Drawing.Color.AliceBlue
        Me.panelZonas.Location = New System.Drawing.Point(0, 102)
        Me.panelZonas.Name = "panelZonas"
        Me.panelZonas.Size = New System.Drawing.Size(881, 120)
        Me.panelZonas.TabIndex = 2
        '
        'panelMesas
        '
        Me.panelMesas.BackColor = System.Drawing.Color.AliceBlue
        Me.panelMesas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelMesas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelMesas.ForeColor = System.Drawing.Color.AliceBlue
        Me.panelMesas.Location = New System.Drawing.Point(0, 222)
        Me.panelMesas.Name = "panelMesas"
        Me.panelMesas.Size = New System.Drawing.Size(881, 493)
        Me.panelMesas.TabIndex = 3
        '
        'frmZonasMesas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.BorderColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1095, 715)
        Me.ControlBox = False
        Me.Controls.Add(Me.panelMesas)
        Me.Controls.Add(Me.panelZonas)
        Me.Controls.Add(Me.panelMesero)
        Me.Controls.Add(Me.panelOperaciones)
        Me.Name = "frmZonasMesas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmZonasMesas"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.panelOperaciones.ResumeLayout(False)
        Me.panelMesero.ResumeLayout(False)
        Me.panelMesero.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panelOperaciones As System.Windows.Forms.Panel
    Friend WithEvents panelMesero As System.Windows.Forms.Panel
    Friend WithEvents panelZonas As System.Windows.Forms.Panel
    Friend WithEvents lblNombreMesero As System.Windows.Forms.Label
    Friend WithEvents btnCerrar As System.Windows.Forms.Button
    Friend WithEvents btnComanda As System.Windows.Forms.Button
    Friend WithEvents lblZonaSeleccionada As System.Windows.Forms.Label
    Friend WithEvents lblMesaSeleccionada As System.Windows.Forms.Label
    Friend WithEvents panelMesas As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnMasOpciones As System.Windows.Forms.Button
    Friend WithEvents btnCerrarCuenta As System.Windows.Forms.Button
End Class
