<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRentaAnual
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
        Me.txtidPoliza = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidFactura = New Telerik.WinControls.UI.RadTextBox()
        Me.lblSerie = New System.Windows.Forms.Label()
        Me.txtSerie = New Telerik.WinControls.UI.RadTextBox()
        Me.lblFolio = New System.Windows.Forms.Label()
        Me.txtFolio = New Telerik.WinControls.UI.RadTextBox()
        Me.lblNumero = New System.Windows.Forms.Label()
        Me.txtNumero = New Telerik.WinControls.UI.RadTextBox()
        Me.lblFechaInicio = New System.Windows.Forms.Label()
        Me.txtFechaInicio = New Telerik.WinControls.UI.RadTextBox()
        Me.lblFechaFin = New System.Windows.Forms.Label()
        Me.txtFechaFin = New Telerik.WinControls.UI.RadTextBox()
        Me.lblObservaciones = New System.Windows.Forms.Label()
        Me.txtObservaciones = New Telerik.WinControls.UI.RadTextBox()
        Me.lblNombreCliente = New System.Windows.Forms.Label()
        Me.dgPolizas = New System.Windows.Forms.DataGridView()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnImprimir = New Telerik.WinControls.UI.RadButton()
        Me.btnMail = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        CType(Me.txtidPoliza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFolio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaFin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgPolizas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtidPoliza
        '
        Me.txtidPoliza.Location = New System.Drawing.Point(12, 10)
        Me.txtidPoliza.Size = New System.Drawing.Size(60, 20)
        Me.txtidPoliza.Name = "txtidPoliza"
        Me.txtidPoliza.TabIndex = 0
        Me.txtidPoliza.Visible = False
        '
        'txtidFactura
        '
        Me.txtidFactura.Location = New System.Drawing.Point(80, 10)
        Me.txtidFactura.Size = New System.Drawing.Size(60, 20)
        Me.txtidFactura.Name = "txtidFactura"
        Me.txtidFactura.TabIndex = 1
        Me.txtidFactura.Visible = False
        '
        'lblSerie
        '
        Me.lblSerie.Location = New System.Drawing.Point(12, 14)
        Me.lblSerie.Size = New System.Drawing.Size(140, 20)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.TabIndex = 2
        Me.lblSerie.Text = "Serie de la factura:"
        '
        'txtSerie
        '
        Me.txtSerie.Location = New System.Drawing.Point(157, 12)
        Me.txtSerie.Size = New System.Drawing.Size(300, 21)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.TabIndex = 3
        Me.txtSerie.Tag = "Serie"
        '
        'lblFolio
        '
        Me.lblFolio.Location = New System.Drawing.Point(12, 44)
        Me.lblFolio.Size = New System.Drawing.Size(140, 20)
        Me.lblFolio.Name = "lblFolio"
        Me.lblFolio.TabIndex = 4
        Me.lblFolio.Text = "Folio de la factura:"
        '
        'txtFolio
        '
        Me.txtFolio.Location = New System.Drawing.Point(157, 42)
        Me.txtFolio.Size = New System.Drawing.Size(300, 21)
        Me.txtFolio.Name = "txtFolio"
        Me.txtFolio.TabIndex = 5
        Me.txtFolio.Tag = "Folio"
        '
        'lblNumero
        '
        Me.lblNumero.Location = New System.Drawing.Point(12, 74)
        Me.lblNumero.Size = New System.Drawing.Size(140, 20)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.TabIndex = 6
        Me.lblNumero.Text = "Número de póliza:"
        '
        'txtNumero
        '
        Me.txtNumero.Location = New System.Drawing.Point(157, 72)
        Me.txtNumero.Size = New System.Drawing.Size(300, 21)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.TabIndex = 7
        Me.txtNumero.Tag = "Número de póliza"
        '
        'lblFechaInicio
        '
        Me.lblFechaInicio.Location = New System.Drawing.Point(480, 14)
        Me.lblFechaInicio.Size = New System.Drawing.Size(140, 20)
        Me.lblFechaInicio.Name = "lblFechaInicio"
        Me.lblFechaInicio.TabIndex = 8
        Me.lblFechaInicio.Text = "Fecha de inicio:"
        '
        'txtFechaInicio
        '
        Me.txtFechaInicio.Location = New System.Drawing.Point(625, 12)
        Me.txtFechaInicio.Size = New System.Drawing.Size(300, 21)
        Me.txtFechaInicio.Name = "txtFechaInicio"
        Me.txtFechaInicio.TabIndex = 9
        Me.txtFechaInicio.Tag = "Fecha de inicio"
        '
        'lblFechaFin
        '
        Me.lblFechaFin.Location = New System.Drawing.Point(480, 44)
        Me.lblFechaFin.Size = New System.Drawing.Size(140, 20)
        Me.lblFechaFin.Name = "lblFechaFin"
        Me.lblFechaFin.TabIndex = 10
        Me.lblFechaFin.Text = "Fecha de fin:"
        '
        'txtFechaFin
        '
        Me.txtFechaFin.Location = New System.Drawing.Point(625, 42)
        Me.txtFechaFin.Size = New System.Drawing.Size(300, 21)
        Me.txtFechaFin.Name = "txtFechaFin"
        Me.txtFechaFin.TabIndex = 11
        Me.txtFechaFin.Tag = "Fecha de fin"
        '
        'lblObservaciones
        '
        Me.lblObservaciones.Location = New System.Drawing.Point(480, 74)
        Me.lblObservaciones.Size = New System.Drawing.Size(140, 20)
        Me.lblObservaciones.Name = "lblObservaciones"
        Me.lblObservaciones.TabIndex = 12
        Me.lblObservaciones.Text = "Observaciones:"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(625, 72)
        Me.txtObservaciones.Size = New System.Drawing.Size(300, 21)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.TabIndex = 13
        Me.txtObservaciones.Tag = "Observaciones"
        '
        'lblNombreCliente
        '
        Me.lblNombreCliente.Location = New System.Drawing.Point(12, 102)
        Me.lblNombreCliente.Size = New System.Drawing.Size(900, 20)
        Me.lblNombreCliente.Name = "lblNombreCliente"
        Me.lblNombreCliente.TabIndex = 14
        Me.lblNombreCliente.Text = ""
        '
        'dgPolizas
        '
        Me.dgPolizas.Location = New System.Drawing.Point(12, 128)
        Me.dgPolizas.Size = New System.Drawing.Size(920, 300)
        Me.dgPolizas.Name = "dgPolizas"
        Me.dgPolizas.TabIndex = 15
        Me.dgPolizas.AllowUserToAddRows = False
        Me.dgPolizas.ReadOnly = True
        Me.dgPolizas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(12, 440)
        Me.btnBuscar.Size = New System.Drawing.Size(90, 30)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.TabIndex = 16
        Me.btnBuscar.Text = "&Buscar"
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Location = New System.Drawing.Point(110, 440)
        Me.btnLimpiar.Size = New System.Drawing.Size(90, 30)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.TabIndex = 17
        Me.btnLimpiar.Text = "&Limpiar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(208, 440)
        Me.btnGuardar.Size = New System.Drawing.Size(90, 30)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.TabIndex = 18
        Me.btnGuardar.Text = "&Guardar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Location = New System.Drawing.Point(306, 440)
        Me.btnEliminar.Size = New System.Drawing.Size(90, 30)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.TabIndex = 19
        Me.btnEliminar.Text = "&Eliminar"
        '
        'btnImprimir
        '
        Me.btnImprimir.Location = New System.Drawing.Point(404, 440)
        Me.btnImprimir.Size = New System.Drawing.Size(90, 30)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.TabIndex = 20
        Me.btnImprimir.Text = "&Imprimir"
        '
        'btnMail
        '
        Me.btnMail.Location = New System.Drawing.Point(502, 440)
        Me.btnMail.Size = New System.Drawing.Size(90, 30)
        Me.btnMail.Name = "btnMail"
        Me.btnMail.TabIndex = 21
        Me.btnMail.Text = "&Mail"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(600, 440)
        Me.btnCerrar.Size = New System.Drawing.Size(90, 30)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.TabIndex = 22
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmRentaAnual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(945, 485)
        Me.Controls.Add(Me.txtidPoliza)
        Me.Controls.Add(Me.txtidFactura)
        Me.Controls.Add(Me.lblSerie)
        Me.Controls.Add(Me.txtSerie)
        Me.Controls.Add(Me.lblFolio)
        Me.Controls.Add(Me.txtFolio)
        Me.Controls.Add(Me.lblNumero)
        Me.Controls.Add(Me.txtNumero)
        Me.Controls.Add(Me.lblFechaInicio)
        Me.Controls.Add(Me.txtFechaInicio)
        Me.Controls.Add(Me.lblFechaFin)
        Me.Controls.Add(Me.txtFechaFin)
        Me.Controls.Add(Me.lblObservaciones)
        Me.Controls.Add(Me.txtObservaciones)
        Me.Controls.Add(Me.lblNombreCliente)
        Me.Controls.Add(Me.dgPolizas)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnEliminar)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnMail)
        Me.Controls.Add(Me.btnCerrar)
        Me.Name = "frmRentaAnual"
        Me.Text = "Renta anual / pólizas"
        CType(Me.txtidPoliza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFolio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaFin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgPolizas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtidPoliza As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtidFactura As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblSerie As System.Windows.Forms.Label
    Friend WithEvents txtSerie As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblFolio As System.Windows.Forms.Label
    Friend WithEvents txtFolio As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblNumero As System.Windows.Forms.Label
    Friend WithEvents txtNumero As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblFechaInicio As System.Windows.Forms.Label
    Friend WithEvents txtFechaInicio As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblFechaFin As System.Windows.Forms.Label
    Friend WithEvents txtFechaFin As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblObservaciones As System.Windows.Forms.Label
    Friend WithEvents txtObservaciones As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblNombreCliente As System.Windows.Forms.Label
    Friend WithEvents dgPolizas As System.Windows.Forms.DataGridView
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnMail As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
