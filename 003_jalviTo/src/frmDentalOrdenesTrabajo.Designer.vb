<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDentalOrdenesTrabajo
    Inherits Telerik.WinControls.UI.ShapedForm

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtidDentalOrdenTrabajo = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox()
        Me.lblCliente = New System.Windows.Forms.Label()
        Me.cbCliente = New System.Windows.Forms.ComboBox()
        Me.lblNumeroOrdenTrabajo = New System.Windows.Forms.Label()
        Me.txtNumeroOrdenTrabajo = New Telerik.WinControls.UI.RadTextBox()
        Me.lblNombrePaciente = New System.Windows.Forms.Label()
        Me.txtNombrePaciente = New Telerik.WinControls.UI.RadTextBox()
        Me.lblEdadPaciente = New System.Windows.Forms.Label()
        Me.txtEdadPaciente = New Telerik.WinControls.UI.RadTextBox()
        Me.lblSexoPaciente = New System.Windows.Forms.Label()
        Me.txtSexoPaciente = New Telerik.WinControls.UI.RadTextBox()
        Me.lblFechaInicio = New System.Windows.Forms.Label()
        Me.txtFechaInicio = New Telerik.WinControls.UI.RadTextBox()
        Me.lblTipoTrabajo = New System.Windows.Forms.Label()
        Me.txtTipoTrabajo = New Telerik.WinControls.UI.RadTextBox()
        Me.lblNumeroUnidades = New System.Windows.Forms.Label()
        Me.txtNumeroUnidades = New Telerik.WinControls.UI.RadTextBox()
        Me.lblFechaPruebas = New System.Windows.Forms.Label()
        Me.txtFechaPruebas = New Telerik.WinControls.UI.RadTextBox()
        Me.lblFechaTermino = New System.Windows.Forms.Label()
        Me.txtFechaTermino = New Telerik.WinControls.UI.RadTextBox()
        Me.lblHacerPruebaDe = New System.Windows.Forms.Label()
        Me.txtHacerPruebaDe = New Telerik.WinControls.UI.RadTextBox()
        Me.lblObservaciones = New System.Windows.Forms.Label()
        Me.txtObservaciones = New Telerik.WinControls.UI.RadTextBox()
        Me.dgOrdenes = New System.Windows.Forms.DataGridView()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnImprimir = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        CType(Me.txtidDentalOrdenTrabajo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroOrdenTrabajo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombrePaciente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEdadPaciente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexoPaciente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoTrabajo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaPruebas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaTermino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHacerPruebaDe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgOrdenes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtidDentalOrdenTrabajo
        '
        Me.txtidDentalOrdenTrabajo.Location = New System.Drawing.Point(12, 10)
        Me.txtidDentalOrdenTrabajo.Size = New System.Drawing.Size(60, 20)
        Me.txtidDentalOrdenTrabajo.Name = "txtidDentalOrdenTrabajo"
        Me.txtidDentalOrdenTrabajo.TabIndex = 0
        Me.txtidDentalOrdenTrabajo.Visible = False
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.Location = New System.Drawing.Point(80, 10)
        Me.txtidEmpresa.Size = New System.Drawing.Size(60, 20)
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.TabIndex = 1
        Me.txtidEmpresa.Visible = False
        '
        'lblCliente
        '
        Me.lblCliente.Location = New System.Drawing.Point(12, 14)
        Me.lblCliente.Size = New System.Drawing.Size(140, 20)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.TabIndex = 2
        Me.lblCliente.Text = "Cliente (laboratorio):"
        '
        'cbCliente
        '
        Me.cbCliente.Location = New System.Drawing.Point(157, 12)
        Me.cbCliente.Size = New System.Drawing.Size(300, 21)
        Me.cbCliente.Name = "cbCliente"
        Me.cbCliente.TabIndex = 3
        Me.cbCliente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCliente.Tag = "Cliente"
        '
        'lblNumeroOrdenTrabajo
        '
        Me.lblNumeroOrdenTrabajo.Location = New System.Drawing.Point(12, 44)
        Me.lblNumeroOrdenTrabajo.Size = New System.Drawing.Size(140, 20)
        Me.lblNumeroOrdenTrabajo.Name = "lblNumeroOrdenTrabajo"
        Me.lblNumeroOrdenTrabajo.TabIndex = 4
        Me.lblNumeroOrdenTrabajo.Text = "Número de orden:"
        '
        'txtNumeroOrdenTrabajo
        '
        Me.txtNumeroOrdenTrabajo.Location = New System.Drawing.Point(157, 42)
        Me.txtNumeroOrdenTrabajo.Size = New System.Drawing.Size(300, 21)
        Me.txtNumeroOrdenTrabajo.Name = "txtNumeroOrdenTrabajo"
        Me.txtNumeroOrdenTrabajo.TabIndex = 5
        Me.txtNumeroOrdenTrabajo.Tag = "Número de orden"
        '
        'lblNombrePaciente
        '
        Me.lblNombrePaciente.Location = New System.Drawing.Point(12, 74)
        Me.lblNombrePaciente.Size = New System.Drawing.Size(140, 20)
        Me.lblNombrePaciente.Name = "lblNombrePaciente"
        Me.lblNombrePaciente.TabIndex = 6
        Me.lblNombrePaciente.Text = "Paciente:"
        '
        'txtNombrePaciente
        '
        Me.txtNombrePaciente.Location = New System.Drawing.Point(157, 72)
        Me.txtNombrePaciente.Size = New System.Drawing.Size(300, 21)
        Me.txtNombrePaciente.Name = "txtNombrePaciente"
        Me.txtNombrePaciente.TabIndex = 7
        Me.txtNombrePaciente.Tag = "Paciente"
        '
        'lblEdadPaciente
        '
        Me.lblEdadPaciente.Location = New System.Drawing.Point(12, 104)
        Me.lblEdadPaciente.Size = New System.Drawing.Size(140, 20)
        Me.lblEdadPaciente.Name = "lblEdadPaciente"
        Me.lblEdadPaciente.TabIndex = 8
        Me.lblEdadPaciente.Text = "Edad:"
        '
        'txtEdadPaciente
        '
        Me.txtEdadPaciente.Location = New System.Drawing.Point(157, 102)
        Me.txtEdadPaciente.Size = New System.Drawing.Size(300, 21)
        Me.txtEdadPaciente.Name = "txtEdadPaciente"
        Me.txtEdadPaciente.TabIndex = 9
        Me.txtEdadPaciente.Tag = "Edad"
        '
        'lblSexoPaciente
        '
        Me.lblSexoPaciente.Location = New System.Drawing.Point(12, 134)
        Me.lblSexoPaciente.Size = New System.Drawing.Size(140, 20)
        Me.lblSexoPaciente.Name = "lblSexoPaciente"
        Me.lblSexoPaciente.TabIndex = 10
        Me.lblSexoPaciente.Text = "Sexo:"
        '
        'txtSexoPaciente
        '
        Me.txtSexoPaciente.Location = New System.Drawing.Point(157, 132)
        Me.txtSexoPaciente.Size = New System.Drawing.Size(300, 21)
        Me.txtSexoPaciente.Name = "txtSexoPaciente"
        Me.txtSexoPaciente.TabIndex = 11
        Me.txtSexoPaciente.Tag = "Sexo"
        '
        'lblFechaInicio
        '
        Me.lblFechaInicio.Location = New System.Drawing.Point(12, 164)
        Me.lblFechaInicio.Size = New System.Drawing.Size(140, 20)
        Me.lblFechaInicio.Name = "lblFechaInicio"
        Me.lblFechaInicio.TabIndex = 12
        Me.lblFechaInicio.Text = "Fecha de inicio:"
        '
        'txtFechaInicio
        '
        Me.txtFechaInicio.Location = New System.Drawing.Point(157, 162)
        Me.txtFechaInicio.Size = New System.Drawing.Size(300, 21)
        Me.txtFechaInicio.Name = "txtFechaInicio"
        Me.txtFechaInicio.TabIndex = 13
        Me.txtFechaInicio.Tag = "Fecha de inicio"
        '
        'lblTipoTrabajo
        '
        Me.lblTipoTrabajo.Location = New System.Drawing.Point(480, 14)
        Me.lblTipoTrabajo.Size = New System.Drawing.Size(140, 20)
        Me.lblTipoTrabajo.Name = "lblTipoTrabajo"
        Me.lblTipoTrabajo.TabIndex = 14
        Me.lblTipoTrabajo.Text = "Tipo de trabajo:"
        '
        'txtTipoTrabajo
        '
        Me.txtTipoTrabajo.Location = New System.Drawing.Point(625, 12)
        Me.txtTipoTrabajo.Size = New System.Drawing.Size(300, 21)
        Me.txtTipoTrabajo.Name = "txtTipoTrabajo"
        Me.txtTipoTrabajo.TabIndex = 15
        Me.txtTipoTrabajo.Tag = "Tipo de trabajo"
        '
        'lblNumeroUnidades
        '
        Me.lblNumeroUnidades.Location = New System.Drawing.Point(480, 44)
        Me.lblNumeroUnidades.Size = New System.Drawing.Size(140, 20)
        Me.lblNumeroUnidades.Name = "lblNumeroUnidades"
        Me.lblNumeroUnidades.TabIndex = 16
        Me.lblNumeroUnidades.Text = "Número de unidades:"
        '
        'txtNumeroUnidades
        '
        Me.txtNumeroUnidades.Location = New System.Drawing.Point(625, 42)
        Me.txtNumeroUnidades.Size = New System.Drawing.Size(300, 21)
        Me.txtNumeroUnidades.Name = "txtNumeroUnidades"
        Me.txtNumeroUnidades.TabIndex = 17
        Me.txtNumeroUnidades.Tag = "Número de unidades"
        '
        'lblFechaPruebas
        '
        Me.lblFechaPruebas.Location = New System.Drawing.Point(480, 74)
        Me.lblFechaPruebas.Size = New System.Drawing.Size(140, 20)
        Me.lblFechaPruebas.Name = "lblFechaPruebas"
        Me.lblFechaPruebas.TabIndex = 18
        Me.lblFechaPruebas.Text = "Fecha de pruebas:"
        '
        'txtFechaPruebas
        '
        Me.txtFechaPruebas.Location = New System.Drawing.Point(625, 72)
        Me.txtFechaPruebas.Size = New System.Drawing.Size(300, 21)
        Me.txtFechaPruebas.Name = "txtFechaPruebas"
        Me.txtFechaPruebas.TabIndex = 19
        Me.txtFechaPruebas.Tag = "Fecha de pruebas"
        '
        'lblFechaTermino
        '
        Me.lblFechaTermino.Location = New System.Drawing.Point(480, 104)
        Me.lblFechaTermino.Size = New System.Drawing.Size(140, 20)
        Me.lblFechaTermino.Name = "lblFechaTermino"
        Me.lblFechaTermino.TabIndex = 20
        Me.lblFechaTermino.Text = "Fecha de término:"
        '
        'txtFechaTermino
        '
        Me.txtFechaTermino.Location = New System.Drawing.Point(625, 102)
        Me.txtFechaTermino.Size = New System.Drawing.Size(300, 21)
        Me.txtFechaTermino.Name = "txtFechaTermino"
        Me.txtFechaTermino.TabIndex = 21
        Me.txtFechaTermino.Tag = "Fecha de término"
        '
        'lblHacerPruebaDe
        '
        Me.lblHacerPruebaDe.Location = New System.Drawing.Point(480, 134)
        Me.lblHacerPruebaDe.Size = New System.Drawing.Size(140, 20)
        Me.lblHacerPruebaDe.Name = "lblHacerPruebaDe"
        Me.lblHacerPruebaDe.TabIndex = 22
        Me.lblHacerPruebaDe.Text = "Hacer prueba de:"
        '
        'txtHacerPruebaDe
        '
        Me.txtHacerPruebaDe.Location = New System.Drawing.Point(625, 132)
        Me.txtHacerPruebaDe.Size = New System.Drawing.Size(300, 21)
        Me.txtHacerPruebaDe.Name = "txtHacerPruebaDe"
        Me.txtHacerPruebaDe.TabIndex = 23
        Me.txtHacerPruebaDe.Tag = "Hacer prueba de"
        '
        'lblObservaciones
        '
        Me.lblObservaciones.Location = New System.Drawing.Point(480, 164)
        Me.lblObservaciones.Size = New System.Drawing.Size(140, 20)
        Me.lblObservaciones.Name = "lblObservaciones"
        Me.lblObservaciones.TabIndex = 24
        Me.lblObservaciones.Text = "Observaciones:"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(625, 162)
        Me.txtObservaciones.Size = New System.Drawing.Size(300, 21)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.TabIndex = 25
        Me.txtObservaciones.Tag = "Observaciones"
        '
        'dgOrdenes
        '
        Me.dgOrdenes.Location = New System.Drawing.Point(12, 195)
        Me.dgOrdenes.Size = New System.Drawing.Size(920, 260)
        Me.dgOrdenes.Name = "dgOrdenes"
        Me.dgOrdenes.TabIndex = 26
        Me.dgOrdenes.AllowUserToAddRows = False
        Me.dgOrdenes.ReadOnly = True
        Me.dgOrdenes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(12, 470)
        Me.btnBuscar.Size = New System.Drawing.Size(90, 30)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.TabIndex = 27
        Me.btnBuscar.Text = "&Buscar"
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Location = New System.Drawing.Point(110, 470)
        Me.btnLimpiar.Size = New System.Drawing.Size(90, 30)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.TabIndex = 28
        Me.btnLimpiar.Text = "&Limpiar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(208, 470)
        Me.btnGuardar.Size = New System.Drawing.Size(90, 30)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.TabIndex = 29
        Me.btnGuardar.Text = "&Guardar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Location = New System.Drawing.Point(306, 470)
        Me.btnEliminar.Size = New System.Drawing.Size(90, 30)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.TabIndex = 30
        Me.btnEliminar.Text = "&Eliminar"
        '
        'btnImprimir
        '
        Me.btnImprimir.Location = New System.Drawing.Point(404, 470)
        Me.btnImprimir.Size = New System.Drawing.Size(90, 30)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.TabIndex = 31
        Me.btnImprimir.Text = "&Imprimir"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(502, 470)
        Me.btnCerrar.Size = New System.Drawing.Size(90, 30)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.TabIndex = 32
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmDentalOrdenesTrabajo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(945, 515)
        Me.Controls.Add(Me.txtidDentalOrdenTrabajo)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.lblCliente)
        Me.Controls.Add(Me.cbCliente)
        Me.Controls.Add(Me.lblNumeroOrdenTrabajo)
        Me.Controls.Add(Me.txtNumeroOrdenTrabajo)
        Me.Controls.Add(Me.lblNombrePaciente)
        Me.Controls.Add(Me.txtNombrePaciente)
        Me.Controls.Add(Me.lblEdadPaciente)
        Me.Controls.Add(Me.txtEdadPaciente)
        Me.Controls.Add(Me.lblSexoPaciente)
        Me.Controls.Add(Me.txtSexoPaciente)
        Me.Controls.Add(Me.lblFechaInicio)
        Me.Controls.Add(Me.txtFechaInicio)
        Me.Controls.Add(Me.lblTipoTrabajo)
        Me.Controls.Add(Me.txtTipoTrabajo)
        Me.Controls.Add(Me.lblNumeroUnidades)
        Me.Controls.Add(Me.txtNumeroUnidades)
        Me.Controls.Add(Me.lblFechaPruebas)
        Me.Controls.Add(Me.txtFechaPruebas)
        Me.Controls.Add(Me.lblFechaTermino)
        Me.Controls.Add(Me.txtFechaTermino)
        Me.Controls.Add(Me.lblHacerPruebaDe)
        Me.Controls.Add(Me.txtHacerPruebaDe)
        Me.Controls.Add(Me.lblObservaciones)
        Me.Controls.Add(Me.txtObservaciones)
        Me.Controls.Add(Me.dgOrdenes)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnEliminar)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnCerrar)
        Me.Name = "frmDentalOrdenesTrabajo"
        Me.Text = "Órdenes de trabajo dental"
        CType(Me.txtidDentalOrdenTrabajo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroOrdenTrabajo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombrePaciente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEdadPaciente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexoPaciente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoTrabajo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaPruebas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaTermino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHacerPruebaDe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgOrdenes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtidDentalOrdenTrabajo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtidEmpresa As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblCliente As System.Windows.Forms.Label
    Friend WithEvents cbCliente As System.Windows.Forms.ComboBox
    Friend WithEvents lblNumeroOrdenTrabajo As System.Windows.Forms.Label
    Friend WithEvents txtNumeroOrdenTrabajo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblNombrePaciente As System.Windows.Forms.Label
    Friend WithEvents txtNombrePaciente As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblEdadPaciente As System.Windows.Forms.Label
    Friend WithEvents txtEdadPaciente As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblSexoPaciente As System.Windows.Forms.Label
    Friend WithEvents txtSexoPaciente As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblFechaInicio As System.Windows.Forms.Label
    Friend WithEvents txtFechaInicio As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblTipoTrabajo As System.Windows.Forms.Label
    Friend WithEvents txtTipoTrabajo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblNumeroUnidades As System.Windows.Forms.Label
    Friend WithEvents txtNumeroUnidades As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblFechaPruebas As System.Windows.Forms.Label
    Friend WithEvents txtFechaPruebas As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblFechaTermino As System.Windows.Forms.Label
    Friend WithEvents txtFechaTermino As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblHacerPruebaDe As System.Windows.Forms.Label
    Friend WithEvents txtHacerPruebaDe As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblObservaciones As System.Windows.Forms.Label
    Friend WithEvents txtObservaciones As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents dgOrdenes As System.Windows.Forms.DataGridView
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
