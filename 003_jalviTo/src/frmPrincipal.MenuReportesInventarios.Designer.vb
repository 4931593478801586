Partial Class frmPrincipal
    Inherits Telerik.WinControls.UI.ShapedForm


    Friend WithEvents rmenuClienteReporteUltimaVenta As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuBancoChequesTransito As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogosGiroComercial As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogoAlmacenes As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCatalogoCategoriasServicioCliente As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem68 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuPtoVentaMovimientoProductos As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuTickets As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuGraficaIngresos As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuBitacora As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCantidadVentas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuReporteProductos As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem83 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem81 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem80 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem79 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem78 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem77 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem76 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem75 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem84 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem85 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem86 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem87 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem88 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem89 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem90 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem91 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem92 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem93 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem94 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem98 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem99 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuReporteUsuarios As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem66 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem67 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem106 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem107 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuNotasCredito As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem104 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem105 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem10 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem11 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuReporteCobranza As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCuentasXCobrar As Telerik.WinControls.UI.RadMenuItem
End Class
