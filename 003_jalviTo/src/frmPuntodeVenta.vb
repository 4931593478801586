' Declares the control fields of a Windows Forms form, combining standard WinForms controls with
' Telerik RadControls, plus one empty Paint handler. Every field is declared WithEvents, so any
' Handles clause in the class attaches to whichever control is currently assigned to that field,
' and reassigning a field moves those handlers to the new control. No field is initialized here,
' so each stays Nothing until it is assigned, and that must happen before any code reads it.
Partial Class frmPuntodeVenta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With no Handles clause it runs only if wired up with AddHandler, and its empty body adds no
    ''' drawing to the panel's default rendering.
    ''' </summary>
    Private Sub PanelDetalle_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs)

    End Sub
    ''' <summary>
    ''' Public fields are reachable from outside this assembly, while Friend fields are visible only
    ''' inside it, so narrowing an access level can break code that references the control.
    ''' </summary>
    Public WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtSerie As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscarCliente As Telerik.WinControls.UI.RadButton
    Public WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtFolio As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscarProducto As Telerik.WinControls.UI.RadButton
    Friend WithEvents panelPie As Telerik.WinControls.UI.RadPanel
    Public WithEvents lblNotasVenta As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents lblCantidadProductos As System.Windows.Forms.Label
    Public WithEvents lblEstatus As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    ''' <summary>
    ''' These TextBox fields hold amounts as text, so any arithmetic on them must first parse the
    ''' Text value and cope with empty or non-numeric input.
    ''' </summary>
    Friend WithEvents txtTotalIEPS As System.Windows.Forms.TextBox
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalIVA As System.Windows.Forms.TextBox
    Friend WithEvents txtSubTotalConDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalDescuento As System.Windows.Forms.TextBox
    Friend WithEvents txtSubTotalSinDesc As System.Windows.Forms.TextBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    ''' <summary>
    ''' A single ToolTip component can serve many controls, with the text set per control through
    ''' SetToolTip.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The Text of a MaskedTextBox may include mask literals or prompt characters, depending on
    ''' TextMaskFormat, which matters when the value is parsed.
    ''' </summary>
    Public WithEvents txtFecha As System.Windows.Forms.MaskedTextBox
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RadLabelElement1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtidEmpresa As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtidFactura As Telerik.WinControls.UI.RadTextBox
    ''' <summary>
    ''' SelectedIndex on these ComboBox fields is -1 while nothing is chosen, and SelectedValue
    ''' depends on how the items or DataSource are filled.
    ''' </summary>
    Public WithEvents cbMoneda As System.Windows.Forms.ComboBox
    Public WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtTipoCambio As System.Windows.Forms.TextBox
    Friend WithEvents txtFechaSat As Telerik.WinControls.UI.RadTextBox
    Public WithEvents lblSaldo As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents lblCantidadLetras As System.Windows.Forms.Label
    Friend WithEvents txtFacturado As System.Windows.Forms.TextBox
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPorcientoIEPS As System.Windows.Forms.TextBox
    Public WithEvents cbCondicionesPago As System.Windows.Forms.ComboBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtDescuento As System.Windows.Forms.TextBox
    Friend WithEvents btnAgregar As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblNombreProducto As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPorcentajeDescuento As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtIEPS As System.Windows.Forms.TextBox
    Friend WithEvents txtCodigoCliente As System.Windows.Forms.TextBox
    Friend WithEvents lblNombreCliente As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtIdentificador As System.Windows.Forms.TextBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents cbFormaPago As System.Windows.Forms.ComboBox
    Public WithEvents cbTipoDocumento As System.Windows.Forms.ComboBox
    Friend WithEvents txtCantidad As System.Windows.Forms.TextBox
    Public WithEvents cbMetodoPago As System.Windows.Forms.ComboBox
End Class
