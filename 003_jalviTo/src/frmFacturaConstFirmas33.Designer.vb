<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFacturaConstFirmas33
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblNombre = New Telerik.WinControls.UI.RadLabel()
        Me.lblCargo = New Telerik.WinControls.UI.RadLabel()
        Me.lblAutoriza = New Telerik.WinControls.UI.RadLabel()
        Me.txtNombreUno = New Telerik.WinControls.UI.RadTextBox()
        Me.txtCargoUno = New Telerik.WinControls.UI.RadTextBox()
        Me.txtAutorizaUno = New Telerik.WinControls.UI.RadTextBox()
        Me.txtNombreDos = New Telerik.WinControls.UI.RadTextBox()
        Me.txtCargoDos = New Telerik.WinControls.UI.RadTextBox()
        Me.txtAutorizaDos = New Telerik.WinControls.UI.RadTextBox()
        Me.txtNombreTres = New Telerik.WinControls.UI.RadTextBox()
        Me.txtCargoTres = New Telerik.WinControls.UI.RadTextBox()
        Me.txtAutorizaTres = New Telerik.WinControls.UI.RadTextBox()
        Me.txtNombreCuatro = New Telerik.WinControls.UI.RadTextBox()
        Me.txtCargoCuatro = New Telerik.WinControls.UI.RadTextBox()
        Me.txtAutorizaCuatro = New Telerik.WinControls.UI.RadTextBox()
        Me.txtNombreCinco = New Telerik.WinControls.UI.RadTextBox()
        Me.txtCargoCinco = New Telerik.WinControls.UI.RadTextBox()
        Me.txtAutorizaCinco = New Telerik.WinControls.UI.RadTextBox()
        Me.txtNombreSeis = New Telerik.WinControls.UI.RadTextBox()
        Me.txtCargoSeis = New Telerik.WinControls.UI.RadTextBox()
        Me.txtAutorizaSeis = New Telerik.WinControls.UI.RadTextBox()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'lblNombre
        '
        Me.lblNombre.Location = New System.Drawing.Point(40, 10)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(200, 18)
        Me.lblNombre.TabIndex = 0
        Me.lblNombre.Text = "Nombre"
        '
        'lblCargo
        '
        Me.lblCargo.Location = New System.Drawing.Point(250, 10)
        Me.lblCargo.Name = "lblCargo"
        Me.lblCargo.Size = New System.Drawing.Size(200, 18)
        Me.lblCargo.TabIndex = 1
        Me.lblCargo.Text = "Cargo"
        '
        'lblAutoriza
        '
        Me.lblAutoriza.Location = New System.Drawing.Point(460, 10)
        Me.lblAutoriza.Name = "lblAutoriza"
        Me.lblAutoriza.Size = New System.Drawing.Size(200, 18)
        Me.lblAutoriza.TabIndex = 2
        Me.lblAutoriza.Text = "Leyenda (Autoriza, Revisa...)"
        '
        'txtNombreUno
        '
        Me.txtNombreUno.Location = New System.Drawing.Point(40, 32)
        Me.txtNombreUno.Name = "txtNombreUno"
        Me.txtNombreUno.Size = New System.Drawing.Size(200, 20)
        Me.txtNombreUno.TabIndex = 3
        '
        'txtCargoUno
        '
        Me.txtCargoUno.Location = New System.Drawing.Point(250, 32)
        Me.txtCargoUno.Name = "txtCargoUno"
        Me.txtCargoUno.Size = New System.Drawing.Size(200, 20)
        Me.txtCargoUno.TabIndex = 4
        '
        'txtAutorizaUno
        '
        Me.txtAutorizaUno.Location = New System.Drawing.Point(460, 32)
        Me.txtAutorizaUno.Name = "txtAutorizaUno"
        Me.txtAutorizaUno.Size = New System.Drawing.Size(200, 20)
        Me.txtAutorizaUno.TabIndex = 5
        '
        'txtNombreDos
        '
        Me.txtNombreDos.Location = New System.Drawing.Point(40, 62)
        Me.txtNombreDos.Name = "txtNombreDos"
        Me.txtNombreDos.Size = New System.Drawing.Size(200, 20)
        Me.txtNombreDos.TabIndex = 6
        '
        'txtCargoDos
        '
        Me.txtCargoDos.Location = New System.Drawing.Point(250, 62)
        Me.txtCargoDos.Name = "txtCargoDos"
        Me.txtCargoDos.Size = New System.Drawing.Size(200, 20)
        Me.txtCargoDos.TabIndex = 7
        '
        'txtAutorizaDos
        '
        Me.txtAutorizaDos.Location = New System.Drawing.Point(460, 62)
        Me.txtAutorizaDos.Name = "txtAutorizaDos"
        Me.txtAutorizaDos.Size = New System.Drawing.Size(200, 20)
        Me.txtAutorizaDos.TabIndex = 8
        '
        'txtNombreTres
        '
        Me.txtNombreTres.Location = New System.Drawing.Point(40, 92)
        Me.txtNombreTres.Name = "txtNombreTres"
        Me.txtNombreTres.Size = New System.Drawing.Size(200, 20)
        Me.txtNombreTres.TabIndex = 9
        '
        'txtCargoTres
        '
        Me.txtCargoTres.Location = New System.Drawing.Point(250, 92)
        Me.txtCargoTres.Name = "txtCargoTres"
        Me.txtCargoTres.Size = New System.Drawing.Size(200, 20)
        Me.txtCargoTres.TabIndex = 10
        '
        'txtAutorizaTres
        '
        Me.txtAutorizaTres.Location = New System.Drawing.Point(460, 92)
        Me.txtAutorizaTres.Name = "txtAutorizaTres"
        Me.txtAutorizaTres.Size = New System.Drawing.Size(200, 20)
        Me.txtAutorizaTres.TabIndex = 11
        '
        'txtNombreCuatro
        '
        Me.txtNombreCuatro.Location = New System.Drawing.Point(40, 122)
        Me.txtNombreCuatro.Name = "txtNombreCuatro"
        Me.txtNombreCuatro.Size = New System.Drawing.Size(200, 20)
        Me.txtNombreCuatro.TabIndex = 12
        '
        'txtCargoCuatro
        '
        Me.txtCargoCuatro.Location = New System.Drawing.Point(250, 122)
        Me.txtCargoCuatro.Name = "txtCargoCuatro"
        Me.txtCargoCuatro.Size = New System.Drawing.Size(200, 20)
        Me.txtCargoCuatro.TabIndex = 13
        '
        'txtAutorizaCuatro
        '
        Me.txtAutorizaCuatro.Location = New System.Drawing.Point(460, 122)
        Me.txtAutorizaCuatro.Name = "txtAutorizaCuatro"
        Me.txtAutorizaCuatro.Size = New System.Drawing.Size(200, 20)
        Me.txtAutorizaCuatro.TabIndex = 14
        '
        'txtNombreCinco
        '
        Me.txtNombreCinco.Location = New System.Drawing.Point(40, 152)
        Me.txtNombreCinco.Name = "txtNombreCinco"
        Me.txtNombreCinco.Size = New System.Drawing.Size(200, 20)
        Me.txtNombreCinco.TabIndex = 15
        '
        'txtCargoCinco
        '
        Me.txtCargoCinco.Location = New System.Drawing.Point(250, 152)
        Me.txtCargoCinco.Name = "txtCargoCinco"
        Me.txtCargoCinco.Size = New System.Drawing.Size(200, 20)
        Me.txtCargoCinco.TabIndex = 16
        '
        'txtAutorizaCinco
        '
        Me.txtAutorizaCinco.Location = New System.Drawing.Point(460, 152)
        Me.txtAutorizaCinco.Name = "txtAutorizaCinco"
        Me.txtAutorizaCinco.Size = New System.Drawing.Size(200, 20)
        Me.txtAutorizaCinco.TabIndex = 17
        '
        'txtNombreSeis
        '
        Me.txtNombreSeis.Location = New System.Drawing.Point(40, 182)
        Me.txtNombreSeis.Name = "txtNombreSeis"
        Me.txtNombreSeis.Size = New System.Drawing.Size(200, 20)
        Me.txtNombreSeis.TabIndex = 18
        '
        'txtCargoSeis
        '
        Me.txtCargoSeis.Location = New System.Drawing.Point(250, 182)
        Me.txtCargoSeis.Name = "txtCargoSeis"
        Me.txtCargoSeis.Size = New System.Drawing.Size(200, 20)
        Me.txtCargoSeis.TabIndex = 19
        '
        'txtAutorizaSeis
        '
        Me.txtAutorizaSeis.Location = New System.Drawing.Point(460, 182)
        Me.txtAutorizaSeis.Name = "txtAutorizaSeis"
        Me.txtAutorizaSeis.Size = New System.Drawing.Size(200, 20)
        Me.txtAutorizaSeis.TabIndex = 20
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(490, 240)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(90, 28)
        Me.btnGuardar.TabIndex = 21
        Me.btnGuardar.Text = "Guardar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(590, 240)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(90, 28)
        Me.btnCerrar.TabIndex = 22
        Me.btnCerrar.Text = "Cerrar"
        '
        'frmFacturaConstFirmas33
        '
        Me.ClientSize = New System.Drawing.Size(700, 290)
        Me.Controls.Add(Me.lblNombre)
        Me.Controls.Add(Me.lblCargo)
        Me.Controls.Add(Me.lblAutoriza)
        Me.Controls.Add(Me.txtNombreUno)
        Me.Controls.Add(Me.txtCargoUno)
        Me.Controls.Add(Me.txtAutorizaUno)
        Me.Controls.Add(Me.txtNombreDos)
        Me.Controls.Add(Me.txtCargoDos)
        Me.Controls.Add(Me.txtAutorizaDos)
        Me.Controls.Add(Me.txtNombreTres)
        Me.Controls.Add(Me.txtCargoTres)
        Me.Controls.Add(Me.txtAutorizaTres)
        Me.Controls.Add(Me.txtNombreCuatro)
        Me.Controls.Add(Me.txtCargoCuatro)
        Me.Controls.Add(Me.txtAutorizaCuatro)
        Me.Controls.Add(Me.txtNombreCinco)
        Me.Controls.Add(Me.txtCargoCinco)
        Me.Controls.Add(Me.txtAutorizaCinco)
        Me.Controls.Add(Me.txtNombreSeis)
        Me.Controls.Add(Me.txtCargoSeis)
        Me.Controls.Add(Me.txtAutorizaSeis)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmFacturaConstFirmas33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Firmas de las estimaciones"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblNombre As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblCargo As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblAutoriza As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtNombreUno As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtCargoUno As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtAutorizaUno As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtNombreDos As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtCargoDos As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtAutorizaDos As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtNombreTres As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtCargoTres As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtAutorizaTres As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtNombreCuatro As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtCargoCuatro As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtAutorizaCuatro As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtNombreCinco As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtCargoCinco As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtAutorizaCinco As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtNombreSeis As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtCargoSeis As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtAutorizaSeis As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
