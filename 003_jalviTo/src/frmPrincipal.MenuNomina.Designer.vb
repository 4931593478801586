Partial Class frmPrincipal
    Inherits Telerik.WinControls.UI.ShapedForm

    Friend WithEvents rmenuPuntoVentaReportes As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuClientePedidos As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuPuntoVentaCorteZ As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuDental As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuDentalOrdenesTrabajo As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuNomina As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuNominaCatalogos As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuNominaEmpleados As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem29 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem30 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem44 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem45 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem46 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem47 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogos As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogosCondicionesPago As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogosUnidadesMedida As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogosFamilias As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem48 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem49 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem50 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuNominaReporteFechaPago As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuRemoto As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem51 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem52 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogoEntidadFederativa As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogoTipoInmueble As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogoPaises As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuDatosNotario As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadPanelBarGroupElement2 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents RadMenuItem53 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem59 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem60 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem61 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem62 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
    Friend WithEvents RadMenuItem55 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem56 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem57 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem58 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem64 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rMenuProductosCostoInventariosFamilia As Telerik.WinControls.UI.RadMenuItem
End Class
