' Prepares the invoice search form when it loads: it fills the document-type, status and currency
' combo boxes, selects currency 1, shows the company id and records in esGas the result of
' fnVerificarSiEsGAS for that company. It then registers in hsFields, keyed by control name, a
' three-string array per input whose first element is a column-style name such as idFactura, Total
' or UUID. The WithEvents fields at the end declare many of the controls that the Load handler and
' these entries refer to.
Imports System.Data.OleDb
Imports ClassCFDi
Imports ClassCFDI33
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports Telerik.WinControls.UI

Partial Public Class frmBuscarFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Each combo is filled before any value is selected in it. After that, the mapping entries are
    ''' added, and they only depend on the control names.
    ''' </summary>
    Private Sub frmBuscarFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Agregar los valores del estatus
        FillTipoDocumento(cbTipoDocumento)
        FillEstatusDocumento(cbEstatus)
        'Llenar el combo de Monedas
        FillMonedas(cbMoneda)
        ' Set after FillMonedas because SelectedValue can only match an item already in the list.
        ' The 1 is matched against item values, not used as a position.
        cbMoneda.SelectedValue = 1

        ' Shows the current company's id in the control that hsFields registers below under
        ' idEmpresa.
        txtidEmpresa.Text = DatosEmpresa.idEmpresa

        ' Computed once here from the same company id and stored in esGas.
        esGas = fnVerificarSiEsGAS(DatosEmpresa.idEmpresa)

        ' btnObra is shown only when ContaConfiguracion.ControlObras is True and hidden otherwise.
        btnObra.Visible = ContaConfiguracion.ControlObras

        ' Each value holds three strings. The first is a column-style name. The second is "KA"
        ' only for txtIdFactura, "M" for most entries and empty for four. The third is "V" for
        ' every entry.
        hsFields.Add("txtIdFactura", New String() {"idFactura", "KA", "V"})
        hsFields.Add("txtidEmpresa", New String() {"idEmpresa", "M", "V"})
        hsFields.Add("cbTipoDocumento", New String() {"idTipoDocumento", "M", "V"})
        hsFields.Add("txtidFormaPago", New String() {"idFormaPago", "M", "V"})
        hsFields.Add("txtidMetodoPago", New String() {"idMetodoPago", "M", "V"})
        hsFields.Add("txtidUsoCFDi", New String() {"idUsoCFDi", "M", "V"})
        hsFields.Add("txtTipoRelacion", New String() {"TipoRelacion", "M", "V"})
        hsFields.Add("txtFechaSAT", New String() {"FechaSAT", "M", "V"})
        hsFields.Add("txtFecha", New String() {"Fecha", "M", "V"})
        hsFields.Add("txtFechaVencimientoCredito", New String() {"FechaVencimientoCredito", "M", "V"})
        hsFields.Add("txtidCliente", New String() {"idCliente", "M", "V"})
        hsFields.Add("txtCadenaOriginal", New String() {"CadenaOriginal", "M", "V"})
        hsFields.Add("txtCadenaOriginalTFD", New String() {"CadenaOriginalTFD", "M", "V"})
        hsFields.Add("txtSelloDigital", New String() {"SelloDigital", "M", "V"})
        hsFields.Add("cbEstatus", New String() {"Estatus", "M", "V"})
        hsFields.Add("txtSerie", New String() {"Serie", "M", "V"})
        hsFields.Add("txtFolio", New String() {"Folio", "M", "V"})
        hsFields.Add("txtRFCCliente", New String() {"RFC", "M", "V"})
        hsFields.Add("txtDatosEnvio", New String() {"DatosEnvio", "M", "V"})
        hsFields.Add("txtPorcentajeDescuento", New String() {"PorcentajeDescuento", "M", "V"})
        hsFields.Add("txtSubTotalAntesDescuento", New String() {"SubTotalAntesDescuento", "M", "V"})
        hsFields.Add("txtSubTotalConDescuento", New String() {"SubTotalConDescuento", "M", "V"})
        hsFields.Add("txtTotal", New String() {"Total", "M", "V"})
        hsFields.Add("txtImporteDescuento", New String() {"ImporteDescuento", "M", "V"})
        hsFields.Add("txtImporteIVA", New String() {"ImporteIVA", "M", "V"})
        hsFields.Add("txtImporteRetIVA", New String() {"ImporteRetIVA", "M", "V"})
        hsFields.Add("txtImporteISR", New String() {"ImporteISR", "M", "V"})
        hsFields.Add("txtImporteIMCD", New String() {"ImporteIMCD", "M", "V"})
        hsFields.Add("txtImporteISSH", New String() {"ImporteISSH", "M", "V"})
        hsFields.Add("txtNombreCliente", New String() {"NombreCliente", "M", "V"})
        hsFields.Add("txtImporteIEPS", New String() {"ImporteIEPS", "M", "V"})
        ' These four entries, RutaXML, UUID, Facturado and Saldo, are the only ones whose second
        ' element is empty.
        hsFields.Add("txtRutaXML", New String() {"RutaXML", "", "V"})
        hsFields.Add("txtUUID", New String() {"UUID", "", "V"})
        hsFields.Add("txtFacturado", New String() {"Facturado", "", "V"})
        hsFields.Add("txtSaldo", New String() {"Saldo", "", "V"})
        hsFields.Add("cbMoneda", New String() {"idMoneda", "M", "V"})
        hsFields.Add("txtidCondicionesPago", New String() {"idCondicionesPago", "M", "V"})
        hsFields.Add("txtTipoCambio", New String() {"TipoCambio", "M", "V"})
        hsFields.Add("txtLLavePrivada", New String() {"LlavePrivada", "M", "V"})
        hsFields.Add("txtRutaCertificado", New String() {"RutaCertificado", "M", "V"})
        hsFields.Add("txtidPAC", New String() {"idPAC", "M", "V"})
        hsFields.Add("txtidNotaVenta", New String() {"idNotaVenta", "M", "V"})
        hsFields.Add("txtidVendedor", New String() {"idVendedor", "M", "V"})
        ' txtEstatus carries the same first element, Estatus, as cbEstatus above. Two different
        ' keys therefore map to that name.
        hsFields.Add("txtEstatus", New String() {"Estatus", "M", "V"})
        hsFields.Add("txtTipoComprobante", New String() {"TipoComprobante", "M", "V"})
        hsFields.Add("txtRFCPAC", New String() {"RFCPAC", "M", "V"})
        hsFields.Add("txtesFacturaGlobal", New String() {"esFacturaGlobal", "M", "V"})

    End Sub

    ''' <summary>
    ''' Status, document type and currency are plain WinForms ComboBox controls. Most text inputs
    ''' here are Telerik RadTextBox.
    ''' </summary>
    Public WithEvents cbEstatus As System.Windows.Forms.ComboBox
    Public WithEvents txtidEmpresa As Telerik.WinControls.UI.RadTextBox
    Public WithEvents cbTipoDocumento As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A MaskedTextBox, like txtFechaVencimientoCredito below. By default its Text includes the
    ''' literal characters of whatever mask is set on it.
    ''' </summary>
    Public WithEvents txtFecha As System.Windows.Forms.MaskedTextBox
    Public WithEvents txtidFormaPago As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtCadenaOriginal As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtFechaSAT As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtidMetodoPago As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtidCliente As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtSelloDigital As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtDatosEnvio As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtSubTotalAntesDescuento As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtImporteDescuento As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtImporteIVA As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtNombreCliente As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtSerie As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtFolio As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtRFCCliente As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtImporteIEPS As Telerik.WinControls.UI.RadTextBox
    Public WithEvents cbMoneda As System.Windows.Forms.ComboBox
    Public WithEvents txtCadenaOriginalTFD As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtidUsoCFDi As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtTipoRelacion As Telerik.WinControls.UI.RadTextBox

    Public WithEvents txtSubTotalConDescuento As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtTotal As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtImporteRetIVA As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtImporteISR As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtImporteIMCD As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtImporteISSH As Telerik.WinControls.UI.RadTextBox
    ''' <summary>
    ''' Masked date input that hsFields links to FechaVencimientoCredito. Its type is written
    ''' without the System.Windows.Forms prefix used for txtFecha.
    ''' </summary>
    Public WithEvents txtFechaVencimientoCredito As MaskedTextBox
End Class
