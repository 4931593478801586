<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPreCargarFacturaConstDetalle33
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
        Me.txtFolioFactura = New Telerik.WinControls.UI.RadTextBox()
        Me.btnAceptar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'lblTipoDocumento
        '
        Me.lblTipoDocumento.Location = New System.Drawing.Point(12, 16)
        Me.lblTipoDocumento.Name = "lblTipoDocumento"
        Me.lblTipoDocumento.Size = New System.Drawing.Size(110, 18)
        Me.lblTipoDocumento.TabIndex = 0
        Me.lblTipoDocumento.Text = "Tipo de documento"
        '
        'cbTipoDocumento
        '
        Me.cbTipoDocumento.Location = New System.Drawing.Point(130, 14)
        Me.cbTipoDocumento.Name = "cbTipoDocumento"
        Me.cbTipoDocumento.Size = New System.Drawing.Size(270, 22)
        Me.cbTipoDocumento.TabIndex = 1
        Me.cbTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblFolio
        '
        Me.lblFolio.Location = New System.Drawing.Point(12, 48)
        Me.lblFolio.Name = "lblFolio"
        Me.lblFolio.Size = New System.Drawing.Size(110, 18)
        Me.lblFolio.TabIndex = 2
        Me.lblFolio.Text = "Folio"
        '
        'txtFolioFactura
        '
        Me.txtFolioFactura.Location = New System.Drawing.Point(130, 46)
        Me.txtFolioFactura.Name = "txtFolioFactura"
        Me.txtFolioFactura.Size = New System.Drawing.Size(120, 20)
        Me.txtFolioFactura.TabIndex = 3
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(210, 100)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(90, 28)
        Me.btnAceptar.TabIndex = 4
        Me.btnAceptar.Text = "Aceptar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(310, 100)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(90, 28)
        Me.btnCerrar.TabIndex = 5
        Me.btnCerrar.Text = "Cerrar"
        '
        'frmPreCargarFacturaConstDetalle33
        '
        Me.ClientSize = New System.Drawing.Size(420, 150)
        Me.Controls.Add(Me.lblTipoDocumento)
        Me.Controls.Add(Me.cbTipoDocumento)
        Me.Controls.Add(Me.lblFolio)
        Me.Controls.Add(Me.txtFolioFactura)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.btnCerrar)
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmPreCargarFacturaConstDetalle33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Precargar estimación"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTipoDocumento As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbTipoDocumento As System.Windows.Forms.ComboBox
    Friend WithEvents lblFolio As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtFolioFactura As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnAceptar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
