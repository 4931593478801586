' Connects the main window's menu items to the screens they open, grouped into regions by menu
' area. Almost every handler uses one of two patterns. In the first, a form's VB default instance
' becomes an MDI child of this window, is raised and is shown without blocking. In the second, a
' form is opened as a modal dialog that blocks this window until it closes. Default instances are
' shared per form class, so a repeat click, or a click on another item naming the same form,
' reaches the window already open rather than creating a second copy.
Imports Telerik.WinControls.UI.Docking
Imports Telerik.WinControls
Imports Telerik.WinControls.UI

Partial Public Class frmPrincipal
    Inherits Telerik.WinControls.UI.ShapedForm


#Region "Punto de venta"

    ''' <summary>
    ''' Naming the form class uses its default instance, which VB creates again on demand after the
    ''' previous one has been closed and disposed. MdiParent is set before Show so the form opens
    ''' inside this window's client area. BringToFront lifts an already open child above its
    ''' siblings when it sits behind them.
    ''' </summary>
    Private Sub RadMenuItem89_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem89.Click
        frmReporteCostoDeLoVendido.MdiParent = Me
        frmReporteCostoDeLoVendido.BringToFront()
        frmReporteCostoDeLoVendido.Show()
    End Sub

    ''' <summary>
    ''' Same default-instance pattern as the handler above. A second click re-surfaces the open
    ''' window instead of adding a new one.
    ''' </summary>
    Private Sub RadMenuItem90_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem90.Click
        frmReporteCostoDeLoComprado.MdiParent = Me
        frmReporteCostoDeLoComprado.BringToFront()
        frmReporteCostoDeLoComprado.Show()
    End Sub

    ''' <summary>
    ''' Uses the MDI-child pattern. If the window is already open, Show does not reload it; it stays
    ''' as the user left it.
    ''' </summary>
    Private Sub RadMenuItem91_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem91.Click
        frmReporteAjustesProductos.MdiParent = Me
        frmReporteAjustesProductos.BringToFront()
        frmReporteAjustesProductos.Show()
    End Sub

    ''' <summary>
    ''' Opens the default instance as a child of this window, so closing the main window also closes
    ''' it.
    ''' </summary>
    Private Sub RadMenuItem92_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem92.Click
        frmInventarioConExistencias.MdiParent = Me
        frmInventarioConExistencias.BringToFront()
        frmInventarioConExistencias.Show()
    End Sub

    ''' <summary>
    ''' Shown modally and without MdiParent, because WinForms throws when ShowDialog is called on an
    ''' MDI child. This default instance must therefore stay top-level, and this handler does not
    ''' return until the dialog closes.
    ''' </summary>
    Private Sub RadMenuItem93_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem93.Click
        frmCostoInventarioFamilia.BringToFront()
        frmCostoInventarioFamilia.ShowDialog()
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, decides which control raises this handler; here
    ''' that control is rmenuCantidadVentas. Renaming the method is harmless, but editing the clause
    ''' rewires the menu.
    ''' </summary>
    Private Sub RadMenuItem74_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rmenuCantidadVentas.Click
        frmReporteVentasCliente.MdiParent = Me
        frmReporteVentasCliente.BringToFront()
        frmReporteVentasCliente.Show()
    End Sub

    ''' <summary>
    ''' WindowState is set before Show so the child first appears maximized within the MDI area.
    ''' Because the default instance is reused, a child the user had restored is maximized again on
    ''' every click.
    ''' </summary>
    Private Sub RadMenuItem73_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rmenuBitacora.Click
        frmReporteBitacoraCliente.MdiParent = Me
        frmReporteBitacoraCliente.BringToFront()
        frmReporteBitacoraCliente.WindowState = FormWindowState.Maximized
        frmReporteBitacoraCliente.Show()

    End Sub

    ''' <summary>
    ''' Same maximize-then-show order as the handler above, so this window also returns to maximized
    ''' each time the item is chosen.
    ''' </summary>
    Private Sub RadMenuItem99_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem99.Click
        frmReporteBitacoraComisionista.MdiParent = Me
        frmReporteBitacoraComisionista.BringToFront()
        frmReporteBitacoraComisionista.WindowState = FormWindowState.Maximized
        frmReporteBitacoraComisionista.Show()
    End Sub

    ''' <summary>
    ''' Plain MDI-child opening; no window state is forced, so the form keeps whatever size and
    ''' state it had.
    ''' </summary>
    Private Sub RadMenuItem98_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem98.Click

        frmCodigoBarrasProducto.MdiParent = Me
        frmCodigoBarrasProducto.BringToFront()
        frmCodigoBarrasProducto.Show()
    End Sub

    ''' <summary>
    ''' Bound to RadMenuItem66 through Handles despite the _1 suffix on the method name.
    ''' </summary>
    Private Sub RadMenuItem66_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem66.Click
        frmReporteVentasUsuario.MdiParent = Me
        frmReporteVentasUsuario.BringToFront()
        frmReporteVentasUsuario.Show()
    End Sub

    ''' <summary>
    ''' Creates a new instance on each click instead of using the default one, so nothing from an
    ''' earlier opening carries over. The form is centered on screen and modal, so the handler waits
    ''' here until it closes.
    ''' </summary>
    Private Sub RadMenuItem67_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem67.Click
        Dim sForm As New frmImprimirChecador
        sForm.StartPosition = FormStartPosition.CenterScreen
        sForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Default-instance MDI child; this item and the one below open two different form classes, and
    ''' each keeps its own single window.
    ''' </summary>
    Private Sub RadMenuItem107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadMenuItem107.Click
        frmReporteVentasCanceladasPeriodo.MdiParent = Me
        frmReporteVentasCanceladasPeriodo.BringToFront()
        frmReporteVentasCanceladasPeriodo.Show()
    End Sub

    ''' <summary>
    ''' Opens its report window inside this window; repeated clicks reuse it.
    ''' </summary>
    Private Sub RadMenuItem106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadMenuItem106.Click
        frmReporteVentasPeriodo.MdiParent = Me
        frmReporteVentasPeriodo.BringToFront()
        frmReporteVentasPeriodo.Show()
    End Sub

    ''' <summary>
    ''' MDI-child pattern. The Handles clause binds it to RadMenuItem11, whatever the method name
    ''' suggests.
    ''' </summary>
    Private Sub RadMenuItem11_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem11.Click
        frmReporteCFDiCanceladasPeriodo.MdiParent = Me
        frmReporteCFDiCanceladasPeriodo.BringToFront()
        frmReporteCFDiCanceladasPeriodo.Show()
    End Sub

    ''' <summary>
    ''' Default instance shown as a child of this window and raised above other open children.
    ''' </summary>
    Private Sub RadMenuItem10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem10.Click
        frmReporteCFDiPeriodo.MdiParent = Me
        frmReporteCFDiPeriodo.BringToFront()
        frmReporteCFDiPeriodo.Show()
    End Sub

#End Region

#Region "Cuentas por cobrar"
    ''' <summary>
    ''' Creates a new instance on each click, passing 0 to its constructor, so several of these
    ''' windows can be open at once, unlike the default-instance handlers. It is a non-modal MDI
    ''' child and opens maximized; StartPosition is also set, but the maximized state decides the
    ''' first layout.
    ''' </summary>
    Private Sub RadMenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuCuentasXCobrar.Click
        Dim mForm = New frmReporteFacturasPorCobrar(0)
        mForm.MdiParent = Me
        mForm.BringToFront()
        mForm.StartPosition = FormStartPosition.CenterScreen
        mForm.WindowState = FormWindowState.Maximized
        mForm.Show()

    End Sub

    ''' <summary>
    ''' Bound to rmenuCobrosRealizados; follows the shared default-instance pattern.
    ''' </summary>
    Private Sub RadMenuItem34_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles rmenuCobrosRealizados.Click
        frmReporteCobros.MdiParent = Me
        frmReporteCobros.BringToFront()
        frmReporteCobros.Show()
    End Sub

    ''' <summary>
    ''' Opens the default instance as an MDI child, reusing it if it is still open.
    ''' </summary>
    Private Sub RadMenuItem104_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem104.Click
        frmReporteNotasCreditoPeriodo.MdiParent = Me
        frmReporteNotasCreditoPeriodo.BringToFront()
        frmReporteNotasCreditoPeriodo.Show()
    End Sub

    ''' <summary>
    ''' Same pattern as the handler above, but for a separate form class, so the two windows can be
    ''' open side by side.
    ''' </summary>
    Private Sub RadMenuItem105_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem105.Click
        frmReporteNotasCreditoCanceladasPeriodo.MdiParent = Me
        frmReporteNotasCreditoCanceladasPeriodo.BringToFront()
        frmReporteNotasCreditoCanceladasPeriodo.Show()
    End Sub

#End Region

#Region "Gastos y compras"

    ''' <summary>
    ''' MDI-child pattern for this catalog window; a second click only brings it forward.
    ''' </summary>
    Private Sub rmenuCatalogoTipoGasto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuCatalogoTipoGasto.Click
        frmTipoGasto.MdiParent = Me
        frmTipoGasto.BringToFront()
        frmTipoGasto.Show()
    End Sub

    ''' <summary>
    ''' Opens the same frmRentaAnual default instance as rmenuCapturaPoliza_Click below. Either menu
    ''' item raises one shared window rather than a separate copy.
    ''' </summary>
    Private Sub RadMenuItemCapturaPolizas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItemCapturaPolizas.Click
        frmRentaAnual.MdiParent = Me
        frmRentaAnual.BringToFront()
        frmRentaAnual.Show()
    End Sub


    ''' <summary>
    ''' Default-instance MDI child opened from MenuConsumoFinkok.
    ''' </summary>
    Private Sub MenuConsumoFinkok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuConsumoFinkok.Click
        frmConsumoFinkok.MdiParent = Me
        frmConsumoFinkok.BringToFront()
        frmConsumoFinkok.Show()
    End Sub

    ''' <summary>
    ''' Reuses the open window if there is one; otherwise VB creates the default instance and it is
    ''' shown inside this window.
    ''' </summary>
    Private Sub rmenuPutoVentaCortesRealizados_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rmenuPutoVentaCortesRealizados.Click
        frmReporteCobrosPuntoVenta.MdiParent = Me
        frmReporteCobrosPuntoVenta.BringToFront()
        frmReporteCobrosPuntoVenta.Show()
    End Sub

    ''' <summary>
    ''' New instance per click, centered and modal, so this handler blocks until the user closes it.
    ''' </summary>
    Private Sub rmenuChecadorPrecios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuChecadorPrecios.Click
        Dim sForm As New frmVerificadorPrecios
        sForm.StartPosition = FormStartPosition.CenterScreen
        sForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Modal and freshly created each time; it never becomes an MDI child, which ShowDialog would
    ''' not allow.
    ''' </summary>
    Private Sub rmenuNominaCatalogoTipoOtroPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuNominaCatalogoTipoOtroPago.Click
        Dim mForm As New frmNominaTipoOtroPago
        mForm.StartPosition = FormStartPosition.CenterScreen
        mForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Bound to frmmenuCatalogosBancos through Handles; opens the shared instance as a child
    ''' window.
    ''' </summary>
    Private Sub frmmenuCatalogosBancos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frmmenuCatalogosBancos.Click
        frmNominaBanco.MdiParent = Me
        frmNominaBanco.BringToFront()
        frmNominaBanco.Show()
    End Sub

    ''' <summary>
    ''' MDI-child pattern; closing the child lets the next click start a fresh default instance.
    ''' </summary>
    Private Sub rmenuCatalogosEstados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuCatalogosEstados.Click
        frmEstados.MdiParent = Me
        frmEstados.BringToFront()
        frmEstados.Show()
    End Sub


#End Region
#Region "Pedidos"
    ''' <summary>
    ''' Opens maximized inside the MDI area, and is re-maximized on each click because the instance
    ''' is shared.
    ''' </summary>
    Private Sub RadMenuItem65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadMenuItem65.Click
        frmPedidosCliente.MdiParent = Me
        frmPedidosCliente.BringToFront()
        frmPedidosCliente.WindowState = FormWindowState.Maximized
        frmPedidosCliente.Show()
    End Sub

    ''' <summary>
    ''' Default-instance child window; nothing is passed to the form before it is shown.
    ''' </summary>
    Private Sub RadMenuItem69_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem69.Click
        frmSerieFolioPedidos.MdiParent = Me
        frmSerieFolioPedidos.BringToFront()
        frmSerieFolioPedidos.Show()
    End Sub

    ''' <summary>
    ''' Same MDI-child pattern; a repeat click raises the open window.
    ''' </summary>
    Private Sub RadMenuItem72_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem72.Click
        frmReportePedidosPeriodo.MdiParent = Me
        frmReportePedidosPeriodo.BringToFront()
        frmReportePedidosPeriodo.Show()
    End Sub

#End Region

#Region "Catalogos Mas"
    ''' <summary>
    ''' Opens this catalog as an MDI child through its default instance.
    ''' </summary>
    Private Sub rmenuCatalogosMasregimenFiscal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuCatalogosMasregimenFiscal.Click
        frmRegimenFiscal.MdiParent = Me
        frmRegimenFiscal.BringToFront()
        frmRegimenFiscal.Show()
    End Sub


    ''' <summary>
    ''' Unlike its neighbours in this region, this opens a new modal instance instead of an MDI
    ''' child, so the user must close it before returning to the main window.
    ''' </summary>
    Private Sub rmenuCatalogosMasMonedas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuCatalogosMasMonedas.Click
        Dim mForm As New frmMonedas
        mForm.StartPosition = FormStartPosition.CenterScreen
        mForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Default-instance child window, raised if already open.
    ''' </summary>
    Private Sub rmenuCatalogosMasUsoCFDi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuCatalogosMasUsoCFDi.Click
        frmUsoCFDi.MdiParent = Me
        frmUsoCFDi.BringToFront()
        frmUsoCFDi.Show()
    End Sub

    ''' <summary>
    ''' MDI-child pattern; one shared window per form class.
    ''' </summary>
    Private Sub rmenuCatalogosMasTipoRelacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuCatalogosMasTipoRelacion.Click
        frmTipoRelacion.MdiParent = Me
        frmTipoRelacion.BringToFront()
        frmTipoRelacion.Show()
    End Sub

    ''' <summary>
    ''' Shows the frmFormaPago33 default instance inside this window.
    ''' </summary>
    Private Sub rmenuCatalogosMasFormaPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuCatalogosMasFormaPago.Click
        frmFormaPago33.MdiParent = Me
        frmFormaPago33.BringToFront()
        frmFormaPago33.Show()
    End Sub

    ''' <summary>
    ''' Same pattern as the handler above, for frmMetodoPago33.
    ''' </summary>
    Private Sub rmenuCatalogosMasMetodoPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuCatalogosMasMetodoPago.Click
        frmMetodoPago33.MdiParent = Me
        frmMetodoPago33.BringToFront()
        frmMetodoPago33.Show()
    End Sub
#End Region


#Region "CFDi v3.3"

    ''' <summary>
    ''' Opens frmFactura33 as a non-modal child, so other windows stay usable while it is open.
    ''' </summary>
    Private Sub rmenuOperacionesCFDiv33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuOperacionesCFDiv33.Click
        frmFactura33.MdiParent = Me
        frmFactura33.BringToFront()
        frmFactura33.Show()
    End Sub

    ''' <summary>
    ''' The shared default instance means at most one frmFacturaRestaurant33 window exists at a
    ''' time.
    ''' </summary>
    Private Sub rmenuOperacionesRestaurant33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuOperacionesRestaurant33.Click
        frmFacturaRestaurant33.MdiParent = Me
        frmFacturaRestaurant33.BringToFront()
        frmFacturaRestaurant33.Show()
    End Sub

    ''' <summary>
    ''' MDI-child pattern; a repeat click only brings the open window forward.
    ''' </summary>
    Private Sub rmenuOperacionesRetenciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuOperacionesRetenciones.Click
        frmRetenciones.MdiParent = Me
        frmRetenciones.BringToFront()
        frmRetenciones.Show()
    End Sub

    ''' <summary>
    ''' Default instance shown inside the main window.
    ''' </summary>
    Private Sub rmenuOperacionesNotaria33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuOperacionesNotaria33.Click
        frmFacturaNotaria33.MdiParent = Me
        frmFacturaNotaria33.BringToFront()
        frmFacturaNotaria33.Show()
    End Sub

    ''' <summary>
    ''' Opens frmFacturaConstConDetalle33 as a child window, reusing any open one.
    ''' </summary>
    Private Sub rmenuOperacionesEstimaciones33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuOperacionesEstimaciones33.Click
        frmFacturaConstConDetalle33.MdiParent = Me
        frmFacturaConstConDetalle33.BringToFront()
        frmFacturaConstConDetalle33.Show()
    End Sub

    ''' <summary>
    ''' MDI-child pattern for frmDatosNomina33.
    ''' </summary>
    Private Sub rmenuNomina33Nominas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuNomina33Nominas.Click
        frmDatosNomina33.MdiParent = Me
        frmDatosNomina33.BringToFront()
        frmDatosNomina33.Show()
    End Sub

    ''' <summary>
    ''' Shared default instance, raised above other children when chosen again.
    ''' </summary>
    Private Sub rmenuNomina33Recibos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuNomina33Recibos.Click
        frmRecibosNomina33.MdiParent = Me
        frmRecibosNomina33.BringToFront()
        frmRecibosNomina33.Show()
    End Sub

    ''' <summary>
    ''' Opens frmObra as a non-modal MDI child.
    ''' </summary>
    Private Sub rmenuControlObrasObras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuControlObrasObras.Click
        frmObra.MdiParent = Me
        frmObra.BringToFront()
        frmObra.Show()
    End Sub

    ''' <summary>
    ''' Same pattern; frmTipoObra keeps a single window.
    ''' </summary>
    Private Sub rmenuControlObraTipoObra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuControlObraTipoObra.Click
        frmTipoObra.MdiParent = Me
        frmTipoObra.BringToFront()
        frmTipoObra.Show()
    End Sub

    ''' <summary>
    ''' Default-instance child window for frmViaticos.
    ''' </summary>
    Private Sub rmenuControlObraViaticos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuControlObraViaticos.Click
        frmViaticos.MdiParent = Me
        frmViaticos.BringToFront()
        frmViaticos.Show()
    End Sub

    ''' <summary>
    ''' MDI-child pattern for frmTipoViatico.
    ''' </summary>
    Private Sub rmenuObraTipoViatico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuObraTipoViatico.Click
        frmTipoViatico.MdiParent = Me
        frmTipoViatico.BringToFront()
        frmTipoViatico.Show()
    End Sub

#End Region

#Region "Renta Anual"

    ''' <summary>
    ''' Bound to rmenuCapturaRentaAnual, not to the control its name suggests. It reaches the same
    ''' frmRentaAnual instance as RadMenuItemCapturaPolizas_Click.
    ''' </summary>
    Private Sub rmenuCapturaPoliza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuCapturaRentaAnual.Click
        frmRentaAnual.MdiParent = Me
        frmRentaAnual.BringToFront()
        frmRentaAnual.Show()
    End Sub

#End Region
#Region "Menu Catalogos"
    ''' <summary>
    ''' Catalog opened as a shared MDI child.
    ''' </summary>
    Private Sub RadMenuItem23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem23.Click
        frmTallas.MdiParent = Me
        frmTallas.BringToFront()
        frmTallas.Show()
    End Sub

    ''' <summary>
    ''' Default instance shown inside this window; a repeat click raises it.
    ''' </summary>
    Private Sub RadMenuItem24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem24.Click

        frmColores.MdiParent = Me
        frmColores.BringToFront()
        frmColores.Show()

    End Sub

    ' Catálogos > Restaurante: the tables the comandero and its pickers read.
    Private Sub rmenuRestaurantZonasMesas_Click(sender As Object, e As EventArgs) Handles rmenuRestaurantZonasMesas.Click
        ' Each restaurant catalog below uses the shared default instance, so only one window per
        ' catalog can be open.
        frmRestaurantZonasMesas.MdiParent = Me
        frmRestaurantZonasMesas.BringToFront()
        frmRestaurantZonasMesas.Show()
    End Sub

    ''' <summary>
    ''' Same MDI-child pattern as the zones catalog above.
    ''' </summary>
    Private Sub rmenuRestaurantMesas_Click(sender As Object, e As EventArgs) Handles rmenuRestaurantMesas.Click
        frmRestaurantMesas.MdiParent = Me
        frmRestaurantMesas.BringToFront()
        frmRestaurantMesas.Show()
    End Sub

    ''' <summary>
    ''' Opens the shared frmRestaurantZonasImpresion window inside the main form.
    ''' </summary>
    Private Sub rmenuRestaurantZonasImpresion_Click(sender As Object, e As EventArgs) Handles rmenuRestaurantZonasImpresion.Click
        frmRestaurantZonasImpresion.MdiParent = Me
        frmRestaurantZonasImpresion.BringToFront()
        frmRestaurantZonasImpresion.Show()
    End Sub

    ''' <summary>
    ''' MDI-child pattern; a second click only re-surfaces the open window.
    ''' </summary>
    Private Sub rmenuRestaurantMeseros_Click(sender As Object, e As EventArgs) Handles rmenuRestaurantMeseros.Click
        frmRestaurantMeseros.MdiParent = Me
        frmRestaurantMeseros.BringToFront()
        frmRestaurantMeseros.Show()
    End Sub

    ''' <summary>
    ''' Default instance shown as a child window.
    ''' </summary>
    Private Sub rmenuRestaurantComplementos_Click(sender As Object, e As EventArgs) Handles rmenuRestaurantComplementos.Click
        frmRestaurantComplementos.MdiParent = Me
        frmRestaurantComplementos.BringToFront()
        frmRestaurantComplementos.Show()
    End Sub

    ''' <summary>
    ''' Last restaurant catalog; follows the same open-or-raise behaviour.
    ''' </summary>
    Private Sub rmenuRestaurantModificadores_Click(sender As Object, e As EventArgs) Handles rmenuRestaurantModificadores.Click
        frmRestaurantModificadores.MdiParent = Me
        frmRestaurantModificadores.BringToFront()
        frmRestaurantModificadores.Show()
    End Sub

#End Region

#Region "Menu Funciones"
    ''' <summary>
    ''' Hands the work to Respaldar on this same form; no child window is opened here.
    ''' </summary>
    Private Sub RadMenuItem25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem25.Click
        Respaldar()
    End Sub

    ''' <summary>
    ''' Opens the default instance as a non-modal MDI child.
    ''' </summary>
    Private Sub RadMenuItem16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem16.Click
        frmActualizacionMasivaPrecios.MdiParent = Me
        frmActualizacionMasivaPrecios.BringToFront()
        frmActualizacionMasivaPrecios.Show()
    End Sub
#End Region

#Region "Menu Inventarios"
    ''' <summary>
    ''' MDI-child pattern for frmInventarioFisico.
    ''' </summary>
    Private Sub RadMenuItem28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem28.Click
        frmInventarioFisico.MdiParent = Me
        frmInventarioFisico.BringToFront()
        frmInventarioFisico.Show()
    End Sub

    ''' <summary>
    ''' Modal and without MdiParent, like frmCostoInventarioFamilia, because ShowDialog cannot be
    ''' used on an MDI child. The call blocks until the dialog closes.
    ''' </summary>
    Private Sub RadMenuItem31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem31.Click

        frmListadePrecios.BringToFront()
        frmListadePrecios.ShowDialog()

    End Sub

    ''' <summary>
    ''' Forced to maximized before Show, so it opens full-size inside the MDI area on every click.
    ''' </summary>
    Private Sub RadMenuItem32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem32.Click
        frmReporteLotesCaducos.MdiParent = Me
        frmReporteLotesCaducos.BringToFront()
        frmReporteLotesCaducos.WindowState = FormWindowState.Maximized
        frmReporteLotesCaducos.Show()
    End Sub

    ''' <summary>
    ''' Default-instance child window, reused while it is open.
    ''' </summary>
    Private Sub RadMenuItem35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem35.Click
        frmReporteExistenciaTallaColor.MdiParent = Me
        frmReporteExistenciaTallaColor.BringToFront()
        frmReporteExistenciaTallaColor.Show()
    End Sub

#End Region
#Region "Menu Reportes"
    ''' <summary>
    ''' Opens frmReporteVentasMensuales inside the main window.
    ''' </summary>
    Private Sub RadMenuItem21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem21.Click
        frmReporteVentasMensuales.MdiParent = Me
        frmReporteVentasMensuales.BringToFront()
        frmReporteVentasMensuales.Show()
    End Sub

    ''' <summary>
    ''' MDI-child pattern; repeat clicks raise the existing window.
    ''' </summary>
    Private Sub RadMenuItem27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadMenuItem27.Click
        frmActualizacionPreciosSucursales.MdiParent = Me
        frmActualizacionPreciosSucursales.BringToFront()
        frmActualizacionPreciosSucursales.Show()
    End Sub

#End Region

#Region "Aduana"

    ''' <summary>
    ''' Shows the frmFacturaAduana33 default instance as a child window.
    ''' </summary>
    Private Sub rmenuOperacionesAduana33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuOperacionesAduana33.Click
        frmFacturaAduana33.MdiParent = Me
        frmFacturaAduana33.BringToFront()
        frmFacturaAduana33.Show()
    End Sub

#End Region

#Region "Menu Reportes Faltantes"
    ''' <summary>
    ''' Maximize-then-show order, so this report returns to maximized whenever it is reopened from
    ''' the menu.
    ''' </summary>
    Private Sub rmenuReporteClienteSinVenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuReporteClienteSinVenta.Click

        frmImprimirReporteClientesSinVentas.MdiParent = Me
        frmImprimirReporteClientesSinVentas.BringToFront()
        frmImprimirReporteClientesSinVentas.WindowState = FormWindowState.Maximized
        frmImprimirReporteClientesSinVentas.Show()
    End Sub

    ''' <summary>
    ''' Same maximized MDI-child opening as the handler above.
    ''' </summary>
    Private Sub rmenuReporteClientePriductosAgrupados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuReporteClientePriductosAgrupados.Click

        frmImprimirReporteVentasProductosAgrupadasPorCliente.MdiParent = Me
        frmImprimirReporteVentasProductosAgrupadasPorCliente.BringToFront()
        frmImprimirReporteVentasProductosAgrupadasPorCliente.WindowState = FormWindowState.Maximized
        frmImprimirReporteVentasProductosAgrupadasPorCliente.Show()

    End Sub

    ''' <summary>
    ''' Maximized default-instance child; if it is already open, it is raised and maximized again.
    ''' </summary>
    Private Sub rmenuReporteClienteVentasGlobalesAgrupadas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmenuReporteClienteVentasGlobalesAgrupadas.Click
        frmImprimirReporteVentasGlobalesAgrupadasPorCliente.MdiParent = Me
        frmImprimirReporteVentasGlobalesAgrupadasPorCliente.BringToFront()
        frmImprimirReporteVentasGlobalesAgrupadasPorCliente.WindowState = FormWindowState.Maximized
        frmImprimirReporteVentasGlobalesAgrupadasPorCliente.Show()
    End Sub

#End Region
End Class
