Partial Class frmPrincipal
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Friend WithEvents RadStatusStrip1 As Telerik.WinControls.UI.RadStatusStrip
    Friend WithEvents RadLabelElement1 As Telerik.WinControls.UI.RadLabelElement
    Friend WithEvents rmenuPrincipal As Telerik.WinControls.UI.RadMenu
    Friend WithEvents rMenuConfiguracion As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rMenuOperaciones As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rMenuSalir As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadTitleBar1 As Telerik.WinControls.UI.RadTitleBar
    Friend WithEvents rMenuAcerca As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rMenuReportes As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuProductos As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuClientes As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuProveedores As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuDatosEmpresa As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuSelloLlave As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuFolios As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuUsuarios As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuRespaldo As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents rmenuReporteCFDi As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuContabCompras As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuReporteCFDIPeriodo As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuContabComprasPeriodo As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuContabComprasCuentasPagar As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuContabComprasPagos As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuContabCotizacionesPeriodo As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuTimbres As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem1 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuCotizaciones As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem3 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem4 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem5 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuOperacionesComisionista As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuComisionistaAsociarFactura As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuComisionistaCatalogo As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuContabComisionistas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem7 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem8 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem9 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem13 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuComisionistaAsociarMultiplesFactura As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem17 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem18 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem19 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuPuntodeVenta As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuPuntoVentaVentas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuPuntoVentaMovimientosCaja As Telerik.WinControls.UI.RadMenuItem
End Class
