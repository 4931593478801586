Partial Class frmPrincipal
    Inherits Telerik.WinControls.UI.ShapedForm

    Friend WithEvents rMenuRentaAnual As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCapturaRentaAnual As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuRentaAnualProximasVencer As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem23 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem24 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem25 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rMenuReporteProductosMas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem16 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem28 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem31 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem32 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem35 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem21 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem27 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuReportesClientesMas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuReporteClientePriductosAgrupados As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuReporteClienteVentasGlobalesAgrupadas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuReporteClienteSinVenta As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuClientesComprobantesPago As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuComprobantesPagoEmitidos As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuComprobantesPagoCancelados As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuReporteClientesNuevos As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents frmContratosProximosVencer As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCotizacionesCristal As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuReporteArtesanos As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuVentasFamiliaSubFamilia As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem2 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuReportesCierreDia As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmanuCargarInventarios As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuOperacionesFacturaMasiva As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuFacturasMasivasPlantillaFacturas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuFacturasMasivasElaborarFacturas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuReindex As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogoProcesoTempladora As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuSolicitudCancelacionEmitidas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuSolicitudCancelacionRecibidas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuPtoVentaMinimos As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuPtoVentaMaximos As Telerik.WinControls.UI.RadMenuItem
End Class
