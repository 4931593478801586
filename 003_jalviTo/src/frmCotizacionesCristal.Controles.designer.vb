Partial Class frmCotizacionesCristal
    Inherits Telerik.WinControls.UI.ShapedForm

    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents txtidEmpresa As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtidCotizacion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents PanelEncabezado As Telerik.WinControls.UI.RadPanel
    Public WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtNumeroCotizacion As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtDescuento As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtObservaciones As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscarCliente As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtCodigoCliente As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PanelDetalle As Telerik.WinControls.UI.RadPanel
    Friend WithEvents btnAgregar As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtPorcentajeDescuento As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtCantidad As System.Windows.Forms.TextBox
    Friend WithEvents lblNombreProducto As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnBuscarProducto As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtIdentificador As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dgDetalle As System.Windows.Forms.DataGridView
    Public WithEvents txtFecha As System.Windows.Forms.MaskedTextBox
    Public WithEvents lblSaldo As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents lblFacturado As System.Windows.Forms.Label
    Public WithEvents dgClientes As System.Windows.Forms.DataGridView
    Public WithEvents dgProductos As System.Windows.Forms.DataGridView
    Friend WithEvents txtNombreCliente As System.Windows.Forms.TextBox
    Friend WithEvents txtRutaPDF As System.Windows.Forms.TextBox
    Friend WithEvents btnMail As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtIVA As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtSubTotalSinDesc As System.Windows.Forms.TextBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtTotalDescuento As System.Windows.Forms.TextBox
    Public WithEvents Label15 As System.Windows.Forms.Label

End Class
