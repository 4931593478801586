<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscarFacturaAduana33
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
        Me.lblTipoDocumento = New Telerik.WinControls.UI.RadLabel()
        Me.cbTipoDocumento = New System.Windows.Forms.ComboBox()
        Me.lblFolio = New Telerik.WinControls.UI.RadLabel()
        Me.txtFolio = New Telerik.WinControls.UI.RadTextBox()
        Me.lblCliente = New Telerik.WinControls.UI.RadLabel()
        Me.txtCliente = New Telerik.WinControls.UI.RadTextBox()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.dgFacturas = New System.Windows.Forms.DataGridView()
        Me.btnAceptar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'lblTipoDocumento
        '
        Me.lblTipoDocumento.Location = New System.Drawing.Point(12, 14)
        Me.lblTipoDocumento.Name = "lblTipoDocumento"
        Me.lblTipoDocumento.Size = New System.Drawing.Size(110, 18)
        Me.lblTipoDocumento.TabIndex = 0
        Me.lblTipoDocumento.Text = "Tipo de documento"
        '
        'cbTipoDocumento
        '
        Me.cbTipoDocumento.Location = New System.Drawing.Point(126, 12)
        Me.cbTipoDocumento.Name = "cbTipoDocumento"
        Me.cbTipoDocumento.Size = New System.Drawing.Size(220, 22)
        Me.cbTipoDocumento.TabIndex = 1
        Me.cbTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblFolio
        '
        Me.lblFolio.Location = New System.Drawing.Point(356, 14)
        Me.lblFolio.Name = "lblFolio"
        Me.lblFolio.Size = New System.Drawing.Size(40, 18)
        Me.lblFolio.TabIndex = 2
        Me.lblFolio.Text = "Folio"
        '
        'txtFolio
        '
        Me.txtFolio.Location = New System.Drawing.Point(400, 12)
        Me.txtFolio.Name = "txtFolio"
        Me.txtFolio.Size = New System.Drawing.Size(80, 20)
        Me.txtFolio.TabIndex = 3
        '
        'lblCliente
        '
        Me.lblCliente.Location = New System.Drawing.Point(12, 42)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(110, 18)
        Me.lblCliente.TabIndex = 4
        Me.lblCliente.Text = "Cliente o RFC"
        '
        'txtCliente
        '
        Me.txtCliente.Location = New System.Drawing.Point(126, 40)
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New System.Drawing.Size(354, 20)
        Me.txtCliente.TabIndex = 5
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(490, 38)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(90, 26)
        Me.btnBuscar.TabIndex = 6
        Me.btnBuscar.Text = "Buscar"
        '
        'dgFacturas
        '
        Me.dgFacturas.Location = New System.Drawing.Point(12, 72)
        Me.dgFacturas.Name = "dgFacturas"
        Me.dgFacturas.Size = New System.Drawing.Size(736, 318)
        Me.dgFacturas.TabIndex = 7
        Me.dgFacturas.AllowUserToAddRows = False
        Me.dgFacturas.ReadOnly = True
        Me.dgFacturas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgFacturas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(560, 400)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(90, 28)
        Me.btnAceptar.TabIndex = 8
        Me.btnAceptar.Text = "Aceptar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(658, 400)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(90, 28)
        Me.btnCerrar.TabIndex = 9
        Me.btnCerrar.Text = "Cerrar"
        '
        'frmBuscarFacturaAduana33
        '
        Me.ClientSize = New System.Drawing.Size(760, 440)
        Me.Controls.Add(Me.lblTipoDocumento)
        Me.Controls.Add(Me.cbTipoDocumento)
        Me.Controls.Add(Me.lblFolio)
        Me.Controls.Add(Me.txtFolio)
        Me.Controls.Add(Me.lblCliente)
        Me.Controls.Add(Me.txtCliente)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.dgFacturas)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.btnCerrar)
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmBuscarFacturaAduana33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Buscar factura de la agencia aduanal"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTipoDocumento As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbTipoDocumento As System.Windows.Forms.ComboBox
    Friend WithEvents lblFolio As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtFolio As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblCliente As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtCliente As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents dgFacturas As System.Windows.Forms.DataGridView
    Friend WithEvents btnAceptar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
