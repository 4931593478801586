Partial Class frmProductos
    Inherits Telerik.WinControls.UI.ShapedForm

    Public WithEvents txtFechaCaducidad As System.Windows.Forms.MaskedTextBox
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtLote As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtSerie As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtProducto2 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnSubFamilia As Telerik.WinControls.UI.RadButton
    Public WithEvents cbTipoProductoDetalle As System.Windows.Forms.ComboBox
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents txtClaveProdServ As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents btnBuscarClaveProdServ As Telerik.WinControls.UI.RadButton

    Public WithEvents cbPorcientoIEPS As System.Windows.Forms.ComboBox
    Friend WithEvents txtPrecioPorcentajeDescuento As System.Windows.Forms.TextBox
    Public WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents tbPrecios As System.Windows.Forms.TabPage
    Friend WithEvents txtPrecioMayorista As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio2 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio5 As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio5 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio4 As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio4 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio3 As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio3 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio6 As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio6 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio7 As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio7 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio8 As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio8 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio13 As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio13 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio14 As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio14 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio15 As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio15 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio9 As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio9 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio12 As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio12 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio11 As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio11 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio10 As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio10 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio20 As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio20 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio16 As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio16 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio19 As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio19 As System.Windows.Forms.Label
End Class
