Partial Class frmPrincipal
    Inherits Telerik.WinControls.UI.ShapedForm

    Friend WithEvents rmenuCobrosRealizados As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuRetenciones As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem33 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem34 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogoTipoGasto As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItemClientePoliza As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItemCapturaPolizas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents MenuConsumoFinkok As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuPutoVentaCortesRealizados As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuChecadorPrecios As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuNominaCatalogoTipoOtroPago As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents frmmenuCatalogosBancos As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogosEstados As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem65 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem69 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem72 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogosMas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogosMasregimenFiscal As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogosMasMonedas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogosMasMetodoPago As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogosMasFormaPago As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogosMasUsoCFDi As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogosMasTipoRelacion As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuOperacionesCFDiv33 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuOperacionesRestaurant33 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuOperacionesNotaria33 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuOperacionesEstimaciones33 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuOperacionesAduana33 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuOperacionesRetenciones As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuNomina33 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuNomina33Nominas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuNomina33Recibos As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuControlObras As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuControlObrasObras As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuControlObraTipoObra As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuControlObraViaticos As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuObraTipoViatico As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuObraReportes As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuObraReporteReporte1 As Telerik.WinControls.UI.RadMenuItem
End Class
