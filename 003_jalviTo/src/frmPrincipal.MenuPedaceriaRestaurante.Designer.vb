Partial Class frmPrincipal
    Inherits Telerik.WinControls.UI.ShapedForm

    Friend WithEvents rmenuPtoVentaCostoVendido As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuPtoVentaMasVendidos As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuDividirFacturas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuClavesSAT As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuProductosPedaceria As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuPedaceriaMovimientos As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuPedaceriaInventario As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuContabOrdenesCompra As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuPtoVentaCargarInventarios As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuTransporteOrdenesCompra As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuTransporteUnidades As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuTransportistaOperadores As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents frmVentasConUnidadConversion As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuProductosInventariosConteo As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuBuscaTallasColores As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuExportarProductosWEB As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuExportarClientesWEB As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuActualizarExistenciasPedidosWEB As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuMotivoDescuento As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem6 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuVehicular As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuVehicularHologramas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuVehicularReportes As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuReporteEspecialUtilidad As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuGraficas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogoDoctores As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuReportesComplementoPagoPendientes As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuFacturaMasivaGAS As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuOperacionesCapturaRapidaProductos As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuMedicamentoReceta As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuComandero As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogosRestaurante As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuRestaurantZonasMesas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuRestaurantMesas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuRestaurantZonasImpresion As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuRestaurantMeseros As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuRestaurantComplementos As Telerik.WinControls.UI.RadMenuItem
End Class
