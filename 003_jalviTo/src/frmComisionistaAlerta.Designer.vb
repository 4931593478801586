<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComisionistaAlerta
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
        Me.lblDescripción = New System.Windows.Forms.Label()
        Me.txtidComisionista = New Telerik.WinControls.UI.RadTextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.lblAcumulado = New System.Windows.Forms.Label()
        Me.lblMeta = New System.Windows.Forms.Label()
        Me.lblPorciento = New System.Windows.Forms.Label()
        Me.lblDiferencia = New System.Windows.Forms.Label()
        Me.lblMensaje = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblEncabezadoMetaMensual = New System.Windows.Forms.Label()
        Me.lblEncabezadoMetaDia = New System.Windows.Forms.Label()
        Me.lblDiferenciaDia = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblPorcientoDia = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblMetaDia = New System.Windows.Forms.Label()
        Me.lblAcumuladoDia = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        CType(Me.txtidComisionista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblDescripción
        '
        Me.lblDescripción.AutoSize = True
        Me.lblDescripción.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblDescripción.ForeColor = System.Drawing.Color.Transparent
        Me.lblDescripción.Location = New System.Drawing.Point(124, 4)
        Me.lblDescripción.Name = "lblDescripción"
        Me.lblDescripción.Size = New System.Drawing.Size(400, 29)
        Me.lblDescripción.TabIndex = 2
        Me.lblDescripción.Text = "Cumplimiento de METAS del VENDEDOR:"
        '
        'txtidComisionista
        '
        Me.txtidComisionista.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidComisionista.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidComisionista.Location = New System.Drawing.Point(12, 12)
        Me.txtidComisionista.MaxLength = 20
        Me.txtidComisionista.Name = "txtidComisionista"
        Me.txtidComisionista.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidComisionista.Size = New System.Drawing.Size(69, 20)
        Me.txtidComisionista.TabIndex = 1
        Me.txtidComisionista.Tag = "idComisionista"
        Me.txtidComisionista.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'lblNombre
        '
        Me.lblNombre.AutoSize = True
        Me.lblNombre.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombre.ForeColor = System.Drawing.Color.Transparent
        Me.lblNombre.Location = New System.Drawing.Point(177, 46)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(88, 29)
        Me.lblNombre.TabIndex = 3
        Me.lblNombre.Text = "Nombre"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(876, 635)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 6
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAcumulado
        '
        Me.lblAcumulado.AutoSize = True
        Me.lblAcumulado.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAcumulado.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblAcumulado.Location = New System.Drawing.Point(546, 0)
        Me.lblAcumulado.Name = "lblAcumulado"
        Me.lblAcumulado.Size = New System.Drawing.Size(103, 37)
        Me.lblAcumulado.TabIndex = 200
        Me.lblAcumulado.Text = "$0.00"
        Me.lblAcumulado.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMeta
        '
        Me.lblMeta.AutoSize = True
        Me.lblMeta.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeta.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMeta.Location = New System.Drawing.Point(546, 1)
        Me.lblMeta.Name = "lblMeta"
        Me.lblMeta.Size = New System.Drawing.Size(103, 37)
        Me.lblMeta.TabIndex = 201
        Me.lblMeta.Text = "$0.00"
        Me.lblMeta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPorciento
        '
        Me.lblPorciento.AutoSize = True
        Me.lblPorciento.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPorciento.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPorciento.Location = New System.Drawing.Point(546, 3)
        Me.lblPorciento.Name = "lblPorciento"
        Me.lblPorciento.Size = New System.Drawing.Size(103, 37)
        Me.lblPorciento.TabIndex = 205
        Me.lblPorciento.Text = "$0.00"
        Me.lblPorciento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDiferencia
        '
        Me.lblDiferencia.AutoSize = True
        Me.lblDiferencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiferencia.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDiferencia.Location = New System.Drawing.Point(546, 0)
        Me.lblDiferencia.Name = "lblDiferencia"
        Me.lblDiferencia.Size = New System.Drawing.Size(103, 37)
        Me.lblDiferencia.TabIndex = 207
        Me.lblDiferencia.Text = "$0.00"
        Me.lblDiferencia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMensaje
        '
        Me.lblMensaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMensaje.ForeColor = System.Drawing.Color.Transparent
        Me.lblMensaje.Location = New System.Drawing.Point(32, 561)
        Me.lblMensaje.Name = "lblMensaje"
        Me.lblMensaje.Size = New System.Drawing.Size(889, 90)
        Me.lblMensaje.TabIndex = 209
        Me.lblMensaje.Text = "Mensaje"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(337, 93)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(247, 247)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 210
        Me.PictureBox1.TabStop = False
        '
        'lblEncabezadoMetaMensual
        '
        Me.lblEncabezadoMetaMensual.AutoSize = True
        Me.lblEncabezadoMetaMensual.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEncabezadoMetaMensual.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.lblEncabezadoMetaMensual.Location = New System.Drawing.Point(551, 11)
        Me.lblEncabezadoMetaMensual.Name = "lblEncabezadoMetaMensual"
        Me.lblEncabezadoMetaMensual.Size = New System.Drawing.Size(150, 25)
        Me.lblEncabezadoMetaMensual.TabIndex = 211
        Me.lblEncabezadoMetaMensual.Text = "META MENSUAL"
        '
        'lblEncabezadoMetaDia
        '
        Me.lblEncabezadoMetaDia.AutoSize = True
        Me.lblEncabezadoMetaDia.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEncabezadoMetaDia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.lblEncabezadoMetaDia.Location = New System.Drawing.Point(219, 11)
        Me.lblEncabezadoMetaDia.Name = "lblEncabezadoMetaDia"
        Me.lblEncabezadoMetaDia.Size = New System.Drawing.Size(138, 25)
        Me.lblEncabezadoMetaDia.TabIndex = 220
        Me.lblEncabezadoMetaDia.Text = "AL DIA DE HOY"
        '
        'lblDiferenciaDia
        '
        Me.lblDiferenciaDia.AutoSize = True
        Me.lblDiferenciaDia.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiferenciaDia.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDiferenciaDia.Location = New System.Drawing.Point(217, 4)
        Me.lblDiferenciaDia.Name = "lblDiferenciaDia"
        Me.lblDiferenciaDia.Size = New System.Drawing.Size(103, 37)
        Me.lblDiferenciaDia.TabIndex = 219
        Me.lblDiferenciaDia.Text = "$0.00"
        Me.lblDiferenciaDia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(22, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 25)
        Me.Label8.TabIndex = 218
        Me.Label8.Text = "Diferencia:"
        '
        'lblPorcientoDia
        '
        Me.lblPorcientoDia.AutoSize = True
        Me.lblPorcientoDia.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPorcientoDia.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPorcientoDia.Location = New System.Drawing.Point(217, 3)
        Me.lblPorcientoDia.Name = "lblPorcientoDia"
        Me.lblPorcientoDia.Size = New System.Drawing.Size(103, 37)
        Me.lblPorcientoDia.TabIndex = 217
        Me.lblPorcientoDia.Text = "$0.00"
        Me.lblPorcientoDia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(28, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 25)
        Me.Label10.TabIndex = 216
        Me.Label10.Text = "Porciento:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(15, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(114, 25)
        Me.Label11.TabIndex = 215
        Me.Label11.Text = "Acumulado:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(56, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 25)
        Me.Label12.TabIndex = 214
        Me.Label12.Text = "META:"
        '
        'lblMetaDia
        '
        Me.lblMetaDia.AutoSize = True
        Me.lblMetaDia.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMetaDia.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMetaDia.Location = New System.Drawing.Point(217, 0)
        Me.lblMetaDia.Name = "lblMetaDia"
        Me.lblMetaDia.Size = New System.Drawing.Size(103, 37)
        Me.lblMetaDia.TabIndex = 213
        Me.lblMetaDia.Text = "$0.00"
        Me.lblMetaDia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAcumuladoDia
        '
        Me.lblAcumuladoDia.AutoSize = True
        Me.lblAcumuladoDia.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAcumuladoDia.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblAcumuladoDia.Location = New System.Drawing.Point(217, 3)
        Me.lblAcumuladoDia.Name = "lblAcumuladoDia"
        Me.lblAcumuladoDia.Size = New System.Drawing.Size(103, 37)
        Me.lblAcumuladoDia.TabIndex = 212
        Me.lblAcumuladoDia.Text = "$0.00"
        Me.lblAcumuladoDia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.lblEncabezadoMetaDia)
        Me.Panel1.Controls.Add(Me.lblEncabezadoMetaMensual)
        Me.Panel1.ForeColor = System.Drawing.Color.Transparent
        Me.Panel1.Location = New System.Drawing.Point(84, 344)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(788, 41)
        Me.Panel1.TabIndex = 221
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Panel2.Controls.Add(Me.lblDescripción)
        Me.Panel2.ForeColor = System.Drawing.Color.Transparent
        Me.Panel2.Location = New System.Drawing.Point(128, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(707, 41)
        Me.Panel2.TabIndex = 222
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.lblMetaDia)
        Me.Panel3.Controls.Add(Me.lblMeta)
        Me.Panel3.ForeColor = System.Drawing.Color.Transparent
        Me.Panel3.Location = New System.Drawing.Point(84, 385)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(788, 41)
        Me.Panel3.TabIndex = 223
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.lblAcumuladoDia)
        Me.Panel4.Controls.Add(Me.lblAcumulado)
        Me.Panel4.ForeColor = System.Drawing.Color.Transparent
        Me.Panel4.Location = New System.Drawing.Point(84, 426)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(788, 41)
        Me.Panel4.TabIndex = 224
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.lblDiferenciaDia)
        Me.Panel5.Controls.Add(Me.lblDiferencia)
        Me.Panel5.ForeColor = System.Drawing.Color.Transparent
        Me.Panel5.Location = New System.Drawing.Point(84, 467)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(788, 41)
        Me.Panel5.TabIndex = 224
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.Panel6.Controls.Add(Me.lblPorciento)
        Me.Panel6.Controls.Add(Me.lblPorcientoDia)
        Me.Panel6.Controls.Add(Me.Label10)
        Me.Panel6.ForeColor = System.Drawing.Color.Transparent
        Me.Panel6.Location = New System.Drawing.Point(84, 508)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(788, 41)
        Me.Panel6.TabIndex = 225
        '
        'frmComisionistaAlerta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(968, 682)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.lblNombre)
        Me.Controls.Add(Me.txtidComisionista)
        Me.Controls.Add(Me.lblMensaje)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Name = "frmComisionistaAlerta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmComisionistaAlerta"
        CType(Me.txtidComisionista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDescripción As System.Windows.Forms.Label
    Public WithEvents txtidComisionista As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblAcumulado As System.Windows.Forms.Label
    Friend WithEvents lblMeta As System.Windows.Forms.Label
    Friend WithEvents lblPorciento As System.Windows.Forms.Label
    Friend WithEvents lblDiferencia As System.Windows.Forms.Label
    Friend WithEvents lblMensaje As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblEncabezadoMetaMensual As System.Windows.Forms.Label
    Friend WithEvents lblEncabezadoMetaDia As System.Windows.Forms.Label
    Friend WithEvents lblDiferenciaDia As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblPorcientoDia As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblMetaDia As System.Windows.Forms.Label
    Friend WithEvents lblAcumuladoDia As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
End Class
