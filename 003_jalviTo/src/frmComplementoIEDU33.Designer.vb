<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComplementoIEDU33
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
        Me.btnEnviar = New Telerik.WinControls.UI.RadButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtnombreAlumno = New Telerik.WinControls.UI.RadTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtCURP = New Telerik.WinControls.UI.RadTextBox
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.txtautRVOE = New Telerik.WinControls.UI.RadTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cbNivelEducativo = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        CType(Me.btnEnviar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtnombreAlumno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCURP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtautRVOE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnEnviar
        '
        Me.btnEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnviar.BackColor = System.Drawing.Color.Transparent
        Me.btnEnviar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEnviar.Image = My.Resources.Resources.Ok
        Me.btnEnviar.Location = New System.Drawing.Point(321, 123)
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(80, 35)
        Me.btnEnviar.TabIndex = 8
        Me.btnEnviar.Text = "&Aceptar"
        Me.btnEnviar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(27, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Nombre del Alumno:"
        '
        'txtnombreAlumno
        '
        Me.txtnombreAlumno.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtnombreAlumno.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnombreAlumno.Location = New System.Drawing.Point(150, 10)
        Me.txtnombreAlumno.MaxLength = 150
        Me.txtnombreAlumno.Name = "txtnombreAlumno"
        Me.txtnombreAlumno.Size = New System.Drawing.Size(356, 20)
        Me.txtnombreAlumno.TabIndex = 1
        Me.txtnombreAlumno.Tag = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(107, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "CURP:"
        '
        'txtCURP
        '
        Me.txtCURP.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCURP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCURP.Location = New System.Drawing.Point(150, 32)
        Me.txtCURP.MaxLength = 18
        Me.txtCURP.Name = "txtCURP"
        Me.txtCURP.Size = New System.Drawing.Size(167, 20)
        Me.txtCURP.TabIndex = 3
        Me.txtCURP.Tag = ""
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(415, 123)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 9
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtautRVOE
        '
        Me.txtautRVOE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtautRVOE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtautRVOE.Location = New System.Drawing.Point(150, 55)
        Me.txtautRVOE.MaxLength = 10
        Me.txtautRVOE.Name = "txtautRVOE"
        Me.txtautRVOE.Size = New System.Drawing.Size(115, 20)
        Me.txtautRVOE.TabIndex = 5
        Me.txtautRVOE.Tag = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(78, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Auto RVOE:"
        '
        'cbNivelEducativo
        '
        Me.cbNivelEducativo.BackColor = System.Drawing.Color.AliceBlue
        Me.cbNivelEducativo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNivelEducativo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbNivelEducativo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNivelEducativo.FormattingEnabled = True
        Me.cbNivelEducativo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbNivelEducativo.Items.AddRange(New Object() {"", "Preescolar", "Primaria", "Secundaria", "Profesional técnico", "Bachillerato o su equivalente"})
        Me.cbNivelEducativo.Location = New System.Drawing.Point(150, 81)
        Me.cbNivelEducativo.Name = "cbNivelEducativo"
        Me.cbNivelEducativo.Size = New System.Drawing.Size(161, 22)
        Me.cbNivelEducativo.TabIndex = 7
        Me.cbNivelEducativo.Tag = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(49, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Nivel educativo:"
        '
        'frmComplementoIEDU33
        '
        Me.AcceptButton = Me.btnEnviar
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(539, 171)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbNivelEducativo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtautRVOE)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtCURP)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtnombreAlumno)
        Me.Controls.Add(Me.btnEnviar)
        Me.Name = "frmComplementoIEDU33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        CType(Me.btnEnviar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtnombreAlumno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCURP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtautRVOE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnEnviar As Telerik.WinControls.UI.RadButton
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents txtnombreAlumno As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtCURP As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Public WithEvents txtautRVOE As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents cbNivelEducativo As System.Windows.Forms.ComboBox
    Public WithEvents Label4 As System.Windows.Forms.Label
End Class
