' Handles the main window's menu clicks: nearly all handlers open a report or catalog form as an
' MDI child of this window, one opens a modal dialog, one runs database maintenance, and one
' exports clients to the web orders database. The export first looks up the web orders user tied
' to the configured web branch and stops when none is found. It then reads the company's active
' clients over the main connection and inserts each one not yet present into the web database over
' a second connection. The lookup must come first, because its id is written into each inserted
' row.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Xml.XPath
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports ClassCFDi_RALNEZO_V32
Imports ClassDatos

Partial Public Class frmPrincipal
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Menu handlers in this file follow one pattern: a form's default instance is given this
    ''' window as MDI parent before Show, so it opens inside the main window. BringToFront raises it
    ''' above other children when it is already open. Because the default instance is reused,
    ''' choosing the same menu item again while the form is open does not create a second copy.
    ''' </summary>
    Private Sub rmenuComprobantesPagoEmitidos_Click(sender As Object, e As EventArgs) Handles rmenuComprobantesPagoEmitidos.Click
        frmReporteComprobantesPagoEmitidos.MdiParent = Me
        frmReporteComprobantesPagoEmitidos.BringToFront()
        frmReporteComprobantesPagoEmitidos.Show()
    End Sub

    ''' <summary>
    ''' Same MDI child pattern, opening the cancelled payment receipts report.
    ''' </summary>
    Private Sub rmenuComprobantesPagoCancelados_Click(sender As Object, e As EventArgs) Handles rmenuComprobantesPagoCancelados.Click
        frmReporteComprobantesPagoCancelados.MdiParent = Me
        frmReporteComprobantesPagoCancelados.BringToFront()
        frmReporteComprobantesPagoCancelados.Show()
    End Sub

    ''' <summary>
    ''' Setting WindowState before Show means the form opens maximized inside the MDI area. It is
    ''' set on every click, so a restored window is maximized again when the item is chosen.
    ''' </summary>
    Private Sub rmenuReporteClientesNuevos_Click(sender As Object, e As EventArgs) Handles rmenuReporteClientesNuevos.Click
        frmImprimirReporteClientesNuevos.MdiParent = Me
        frmImprimirReporteClientesNuevos.BringToFront()
        frmImprimirReporteClientesNuevos.WindowState = FormWindowState.Maximized
        frmImprimirReporteClientesNuevos.Show()
    End Sub

    ''' <summary>
    ''' The handler is named after a form but is wired to a menu item's Click event through Handles,
    ''' and it opens a separate report form.
    ''' </summary>
    Private Sub frmContratosProximosVencer_Click(sender As Object, e As EventArgs) Handles frmContratosProximosVencer.Click
        frmReporteContratosProximosVencer.MdiParent = Me
        frmReporteContratosProximosVencer.BringToFront()
        frmReporteContratosProximosVencer.Show()
    End Sub

    Private Sub rmenuCotizacionesCristal_Click(sender As Object, e As EventArgs) Handles rmenuCotizacionesCristal.Click
        frmCotizacionesCristal.MdiParent = Me
        frmCotizacionesCristal.BringToFront()
        frmCotizacionesCristal.Show()
    End Sub

    Private Sub rmenuReporteArtesanos_Click(sender As Object, e As EventArgs) Handles rmenuReporteArtesanos.Click
        frmImprimirReporteArtesanos.MdiParent = Me
        frmImprimirReporteArtesanos.BringToFront()
        frmImprimirReporteArtesanos.WindowState = FormWindowState.Maximized
        frmImprimirReporteArtesanos.Show()
    End Sub

    ''' <summary>
    ''' The event is tied to the generic menu item name RadMenuItem33. The _1 suffix on the handler
    ''' name does not affect which control it handles.
    ''' </summary>
    Private Sub RadMenuItem33_Click_1(sender As Object, e As EventArgs) Handles RadMenuItem33.Click
        frmReporteRetencionesPeriodo.MdiParent = Me
        frmReporteRetencionesPeriodo.BringToFront()
        frmReporteRetencionesPeriodo.WindowState = FormWindowState.Maximized
        frmReporteRetencionesPeriodo.Show()
    End Sub

    ''' <summary>
    ''' Opens the cancelled withholdings report maximized, using the same steps as the handler
    ''' above.
    ''' </summary>
    Private Sub RadMenuItem34_Click(sender As Object, e As EventArgs) Handles RadMenuItem34.Click
        frmReporteRetencionesCanceladasPeriodo.MdiParent = Me
        frmReporteRetencionesCanceladasPeriodo.BringToFront()
        frmReporteRetencionesCanceladasPeriodo.WindowState = FormWindowState.Maximized
        frmReporteRetencionesCanceladasPeriodo.Show()
    End Sub

    Private Sub rmenuVentasFamiliaSubFamilia_Click(sender As Object, e As EventArgs) Handles rmenuVentasFamiliaSubFamilia.Click
        frmVentasFamiliaSubFamilia.MdiParent = Me
        frmVentasFamiliaSubFamilia.BringToFront()
        frmVentasFamiliaSubFamilia.Show()
    End Sub

    ''' <summary>
    ''' Handler for the generically named RadMenuItem2, opening the sales-with-stock report as an
    ''' MDI child.
    ''' </summary>
    Private Sub RadMenuItem2_Click_1(sender As Object, e As EventArgs) Handles RadMenuItem2.Click
        frmReportVentasConExistencias.MdiParent = Me
        frmReportVentasConExistencias.BringToFront()
        frmReportVentasConExistencias.Show()
    End Sub

    Private Sub rmenuPtoVentaMovimientoProductos_Click(sender As Object, e As EventArgs) Handles rmenuPtoVentaMovimientoProductos.Click
        frmReportePuntoVentaProductosVendidos.MdiParent = Me
        frmReportePuntoVentaProductosVendidos.BringToFront()
        frmReportePuntoVentaProductosVendidos.Show()
    End Sub

    ''' <summary>
    ''' Unlike the other handlers, this form is shown modally with no MDI parent. ShowDialog blocks
    ''' the main window until the dialog is closed.
    ''' </summary>
    Private Sub rmenuReportesCierreDia_Click(sender As Object, e As EventArgs) Handles rmenuReportesCierreDia.Click
        frmReporteCierreDia.ShowDialog()
    End Sub

    ''' <summary>
    ''' The same inventory loading form is also opened by rmenuPtoVentaCargarInventarios further
    ''' down, so both menu items share one default instance.
    ''' </summary>
    Private Sub rmanuCargarInventarios_Click(sender As Object, e As EventArgs) Handles rmanuCargarInventarios.Click
        frmCargarInventarios.MdiParent = Me
        frmCargarInventarios.BringToFront()
        frmCargarInventarios.Show()
    End Sub

    Private Sub rmenuFacturasMasivasPlantillaFacturas_Click(sender As Object, e As EventArgs) Handles rmenuFacturasMasivasPlantillaFacturas.Click
        frmPlantillaFacturas.MdiParent = Me
        frmPlantillaFacturas.BringToFront()
        frmPlantillaFacturas.Show()
    End Sub

    Private Sub rmenuFacturasMasivasElaborarFacturas_Click(sender As Object, e As EventArgs) Handles rmenuFacturasMasivasElaborarFacturas.Click
        frmFacturaMasiva.MdiParent = Me
        frmFacturaMasiva.BringToFront()
        frmFacturaMasiva.Show()
    End Sub

    ''' <summary>
    ''' Runs a fixed maintenance sequence against the main database with no confirmation prompt. All
    ''' barcode values in facturas and NOMINA_Movimientos are cleared, the spreindexar stored
    ''' procedure runs, and the database is shrunk.
    ''' </summary>
    Private Sub rmenuReindex_Click(sender As Object, e As EventArgs) Handles rmenuReindex.Click
        ' The wait cursor covers all four statements, which run one after another on the UI
        ' thread.
        Cursor.Current = Cursors.WaitCursor

        ' Each update has no WHERE clause, so it sets codigobarras to NULL in every row of its
        ' table. If any statement throws, the later steps do not run and the exception leaves the
        ' handler.
        EjecutarQuerySinResultados("update facturas set codigobarras=NULL;")
        EjecutarQuerySinResultados("update NOMINA_Movimientos set codigobarras=NULL;")
        EjecutarQuerySinResultados("exec spreindexar;")
        ' DBCC needs the database name as an identifier, so it is wrapped in square brackets and
        ' any closing bracket in the name is doubled. For example, the name a]b becomes [a]]b].
        EjecutarQuerySinResultados("DBCC SHRINKDATABASE ([" & Replace(NombreDatabase, "]", "]]") & "]);")

        ' The cursor is restored only when all four statements complete without an exception.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub rmenuCatalogoProcesoTempladora_Click(sender As Object, e As EventArgs) Handles rmenuCatalogoProcesoTempladora.Click
        frmProcesoTempladora.MdiParent = Me
        frmProcesoTempladora.BringToFront()
        frmProcesoTempladora.Show()
    End Sub

    Private Sub rmenuSolicitudCancelacionEmitidas_Click(sender As Object, e As EventArgs) Handles rmenuSolicitudCancelacionEmitidas.Click
        frmSolicitudCancelacionEmitidas.MdiParent = Me
        frmSolicitudCancelacionEmitidas.BringToFront()
        frmSolicitudCancelacionEmitidas.Show()
    End Sub

    Private Sub rmenuSolicitudCancelacionRecibidas_Click(sender As Object, e As EventArgs) Handles rmenuSolicitudCancelacionRecibidas.Click
        frmSolicitudCancelacionRecibidas.MdiParent = Me
        frmSolicitudCancelacionRecibidas.BringToFront()
        frmSolicitudCancelacionRecibidas.Show()
    End Sub

    Private Sub rmenuPtoVentaMaximos_Click(sender As Object, e As EventArgs) Handles rmenuPtoVentaMaximos.Click
        frmReporteInventariosMaximo.MdiParent = Me
        frmReporteInventariosMaximo.BringToFront()
        frmReporteInventariosMaximo.Show()
    End Sub

    Private Sub rmenuPtoVentaMinimos_Click(sender As Object, e As EventArgs) Handles rmenuPtoVentaMinimos.Click
        frmReporteInventariosMinimo.MdiParent = Me
        frmReporteInventariosMinimo.BringToFront()
        frmReporteInventariosMinimo.Show()
    End Sub

    Private Sub rmenuPtoVentaCostoVendido_Click(sender As Object, e As EventArgs) Handles rmenuPtoVentaCostoVendido.Click
        frmReporteCostoDeLoVendido.MdiParent = Me
        frmReporteCostoDeLoVendido.BringToFront()
        frmReporteCostoDeLoVendido.Show()
    End Sub

    Private Sub rmenuPtoVentaMasVendidos_Click(sender As Object, e As EventArgs) Handles rmenuPtoVentaMasVendidos.Click
        frmReporteMovimientoProductos.MdiParent = Me
        frmReporteMovimientoProductos.BringToFront()
        frmReporteMovimientoProductos.Show()
    End Sub

    ''' <summary>
    ''' Opens the invoice-splitting form as an MDI child of this window.
    ''' </summary>
    Private Sub rmenuDividirFacturas_Click(sender As Object, e As EventArgs) Handles rmenuDividirFacturas.Click
        frmDividirFactura33.MdiParent = Me
        frmDividirFactura33.BringToFront()
        frmDividirFactura33.Show()
    End Sub


    Private Sub rmenuClavesSAT_Click(sender As Object, e As EventArgs) Handles rmenuClavesSAT.Click
        frmClaveProdServ.MdiParent = Me
        frmClaveProdServ.BringToFront()
        frmClaveProdServ.Show()
    End Sub

    Private Sub rmenuPedaceriaInventario_Click(sender As Object, e As EventArgs) Handles rmenuPedaceriaInventario.Click
        frmPedaceriaInventario.MdiParent = Me
        frmPedaceriaInventario.BringToFront()
        frmPedaceriaInventario.WindowState = FormWindowState.Maximized
        frmPedaceriaInventario.Show()
    End Sub

    ''' <summary>
    ''' The handler name mentions Salidas, but the Handles clause ties it to
    ''' rmenuPedaceriaMovimientos. It opens the offcut movement form maximized.
    ''' </summary>
    Private Sub rmenuPedaceriaSalidas_Click(sender As Object, e As EventArgs) Handles rmenuPedaceriaMovimientos.Click
        frmPedaceriaMovimiento.MdiParent = Me
        frmPedaceriaMovimiento.BringToFront()
        frmPedaceriaMovimiento.WindowState = FormWindowState.Maximized
        frmPedaceriaMovimiento.Show()
    End Sub

    Private Sub rmenuContabOrdenesCompra_Click(sender As Object, e As EventArgs) Handles rmenuContabOrdenesCompra.Click
        frmReporteOrdenesCompraPeriodo.MdiParent = Me
        frmReporteOrdenesCompraPeriodo.BringToFront()
        frmReporteOrdenesCompraPeriodo.Show()
    End Sub

    ''' <summary>
    ''' Opens the same frmCargarInventarios default instance as rmanuCargarInventarios above.
    ''' </summary>
    Private Sub rmenuPtoVentaCargarInventarios_Click(sender As Object, e As EventArgs) Handles rmenuPtoVentaCargarInventarios.Click
        frmCargarInventarios.MdiParent = Me
        frmCargarInventarios.BringToFront()
        frmCargarInventarios.Show()
    End Sub

    Private Sub rmenuTransporteUnidades_Click(sender As Object, e As EventArgs) Handles rmenuTransporteUnidades.Click
        frmTransporteUnidades.MdiParent = Me
        frmTransporteUnidades.BringToFront()
        frmTransporteUnidades.Show()
    End Sub

    Private Sub rmenuTransportistaOperadores_Click(sender As Object, e As EventArgs) Handles rmenuTransportistaOperadores.Click
        frmTransporteOperadores.MdiParent = Me
        frmTransporteOperadores.BringToFront()
        frmTransporteOperadores.Show()
    End Sub

    Private Sub rmenuTransporteOrdenesCompra_Click(sender As Object, e As EventArgs) Handles rmenuTransporteOrdenesCompra.Click
        frmTransporteOrdenCompra.MdiParent = Me
        frmTransporteOrdenCompra.BringToFront()
        frmTransporteOrdenCompra.Show()
    End Sub

    ''' <summary>
    ''' Another handler named after a form but attached to a menu item. It opens the unit-conversion
    ''' sales report maximized.
    ''' </summary>
    Private Sub frmVentasConUnidadConversion_Click(sender As Object, e As EventArgs) Handles frmVentasConUnidadConversion.Click
        frmReporteVentasConUnidadConversion.MdiParent = Me
        frmReporteVentasConUnidadConversion.BringToFront()
        frmReporteVentasConUnidadConversion.WindowState = FormWindowState.Maximized
        frmReporteVentasConUnidadConversion.Show()
    End Sub

    Private Sub rmenuProductosInventariosConteo_Click(sender As Object, e As EventArgs) Handles rmenuProductosInventariosConteo.Click
        frmCargarConteoInventarios.MdiParent = Me
        frmCargarConteoInventarios.BringToFront()
        frmCargarConteoInventarios.Show()
    End Sub

    Private Sub rmenuBuscaTallasColores_Click(sender As Object, e As EventArgs) Handles rmenuBuscaTallasColores.Click
        frmBuscaTallasColores.MdiParent = Me
        frmBuscaTallasColores.BringToFront()
        frmBuscaTallasColores.Show()
    End Sub

    ''' <summary>
    ''' The menu item rmenuExportarClientesWEB starts the client export. All lookup, copying and
    ''' messages happen inside fnTraerClientes.
    ''' </summary>
    Private Sub rmenuClientesWEB_Click(sender As Object, e As EventArgs) Handles rmenuExportarClientesWEB.Click
        fnTraerClientes()
    End Sub

    ''' <summary>
    ''' Returns the Usuario id tied to the given web branch. Returns 0 when no user is found. A
    ''' failed query reaches the caller as an exception.
    ''' </summary>
    Private Function fnDameidUsuarioPedidosWEB(ByVal sucWEB As Integer) As Integer
        ' icon is overwritten by ExecuteScalar, so the initial 0 is returned only if that
        ' assignment is reached with no row.
        Dim icon As Integer = 0
        ' Opens its own connection to the web orders database, separate from any connection the
        ' caller holds.
        Using con = New SqlConnection(StringConeccionPedidosWEB)
            con.Open()
            Try
                Using com As New SqlCommand()

                    With com
                        .CommandType = CommandType.Text
                        .CommandText = "Select id FROM Usuario  WHERE SucursalWEB = @SucWeb "
                        .Parameters.AddWithValue("@SucWeb", sucWEB)
                        .Connection = con
                        ' ExecuteScalar gives Nothing when no user has this SucursalWEB, and
                        ' Nothing converts to 0. A NULL id throws on conversion, and that error
                        ' reaches the caller. When several users match, the id from the first row
                        ' returned is used.
                        icon = .ExecuteScalar()
                    End With
                End Using
            Catch ex As Exception
                ' Rethrowing keeps the original exception and stack. The Finally block below still
                ' closes the connection before the exception reaches fnTraerClientes.
                Throw
            Finally
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
            End Try
        End Using
        Return icon
    End Function


    Private Sub fnTraerClientes()
        'Se busca el ID del propietario del punto de venta de pedidos WEB
        Dim idUsario As Integer
        Try
            ' ContaConfiguracion.ProductosWEB serves as the web branch id here. The same value is
            ' later written to SucursalWEB and passed to the existence check, so the user, the
            ' check and the inserted rows all refer to one branch.
            idUsario = fnDameidUsuarioPedidosWEB(ContaConfiguracion.ProductosWEB)
        Catch ex As Exception
            ' A failed lookup is shown to the user, and the method returns before any database is
            ' read.
            MessageBox.Show(ex.Message)
            Return
        End Try

        ' Zero means no user is registered, and nothing is copied in that case.
        If idUsario = 0 Then
            datos.ShowErrorMessage("No esta registrado ningun usuario en el sistema de pedidos WEB", DatosEmpresa.Nombre)
            Return
        End If

        ' conE is the company database that clients are read from, and conW is the web orders
        ' database they are written to. Both are opened before the Try, so a failure to open
        ' either one leaves the method without going through the Catch below.
        Using conE = New SqlConnection(StringConection)
            Using conW = New SqlConnection(StringConeccionPedidosWEB)
                conE.Open()
                conW.Open()
                Try
                    ' Only active clients of the current company are selected, and a NULL Estatus
                    ' counts as active. For example, a client with Estatus NULL or 'A' is
                    ' exported, while 'B' is skipped. The left join keeps clients with no
                    ' salesperson, and Vendedor is an empty string for them.
                    Dim strQ = "SELECT C.idCliente,C.Nombre,C.RFC,C.Referencia,C.Calle,C.NumeroExterior,C.NumeroInterior,C.Colonia,C.Localidad,C.Referencia,C.Municipio,C.Estado,C.Pais,C.CodigoPostal,C.Contacto,C.Telefonos,C.email,C.Estatus,isnull(CM.Nombre,'') as Vendedor FROM dbo.Cliente C LEFT OUTER JOIN Comisionista CM on C.idComisionista = CM.idComisionista Where isnull(C.Estatus,'A') = 'A' and C.idEmpresa = @idEmpresa"
                    Using com As New SqlCommand(strQ, conE)
                        com.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        ' The reader stays open on conE for the whole loop. Inserts therefore go
                        ' through conW, because a connection with an open reader cannot run
                        ' another command without multiple active result sets.
                        Dim dr As SqlDataReader = com.ExecuteReader
                        Dim strInsert = "INSERT INTO Cliente (SucursalWEB ,UsuarioId ,ClienteId ,Nombre ,RFC ,Referencia ,Calle ,NumeroExterior ,NumeroInterior ,Colonia ,Localidad ,Municipio ,Estado ,Pais ,CodigoPostal ,Contacto ,Telefonos ,email ,Estatus ,Vendedor ,FechaRegistro)" _
                        & " VALUES (@SucursalWEB ,@UsuarioId ,@ClienteID ,@Nombre ,@RFC ,@Referencia ,@Calle ,@NumeroExterior ,@NumeroInterior ,@Colonia ,@Localidad ,@Municipio ,@Estado ,@Pais ,@CodigoPostal ,@Contacto ,@Telefonos ,@email ,@Estatus ,@Vendedor ,getdate()) "
                        ' One insert command is reused for all rows, and only its parameter values
                        ' change per client.
                        Dim comw As New SqlCommand(strInsert, conW)

                        While dr.Read()
                            ' A client is inserted only when fnClientePedidoWEBExiste returns
                            ' False for this branch and client id. Other rows are skipped, so
                            ' running the export again adds only clients missing from the web
                            ' database.
                            If fnClientePedidoWEBExiste(ContaConfiguracion.ProductosWEB, dr("idCliente")) = False Then
                                With comw
                                    ' AddWithValue appends to the collection, so clearing first
                                    ' keeps each parameter name unique. Without it, the second row
                                    ' would add duplicate names, and the command would fail.
                                    .Parameters.Clear()
                                    .Parameters.AddWithValue("@SucursalWEB", ContaConfiguracion.ProductosWEB)
                                    .Parameters.AddWithValue("@UsuarioId", idUsario)
                                    ' Column values are passed as they were read. A NULL column
                                    ' arrives as DBNull and is inserted as NULL in the web table.
                                    .Parameters.AddWithValue("@ClienteID", dr("idCliente"))
                                    .Parameters.AddWithValue("@Nombre", dr("Nombre"))
                                    .Parameters.AddWithValue("@RFC", dr("RFC"))
                                    .Parameters.AddWithValue("@Calle", dr("Calle"))
                                    .Parameters.AddWithValue("@NumeroExterior", dr("NumeroExterior"))
                                    .Parameters.AddWithValue("@NumeroInterior", dr("NumeroInterior"))
                                    .Parameters.AddWithValue("@Colonia", dr("Colonia"))
                                    .Parameters.AddWithValue("@Localidad", dr("Localidad"))
                                    .Parameters.AddWithValue("@Referencia", dr("Referencia"))
                                    .Parameters.AddWithValue("@Municipio", dr("Municipio"))
                                    .Parameters.AddWithValue("@Estado", dr("Estado"))
                                    .Parameters.AddWithValue("@Pais", dr("Pais"))
                                    .Parameters.AddWithValue("@CodigoPostal", dr("CodigoPostal"))
                                    .Parameters.AddWithValue("@Contacto", dr("Contacto"))
                                    .Parameters.AddWithValue("@Telefonos", dr("Telefonos"))
                                    .Parameters.AddWithValue("@email", dr("email"))
                                    .Parameters.AddWithValue("@Estatus", dr("Estatus"))
                                    .Parameters.AddWithValue("@Vendedor", dr("Vendedor"))

                                    ' Each client is inserted as its own statement with no
                                    ' enclosing transaction. If one row fails, clients already
                                    ' inserted stay in the web database, and control jumps to the
                                    ' Catch.
                                    .ExecuteNonQuery()
                                End With
                            End If
                        End While
                        ' The completion message appears once the reader is exhausted, even when
                        ' no client qualified or all were already present.
                        datos.ShowMessage("Carga de clientes completada", DatosEmpresa.Nombre)
                    End Using

                Catch ex As Exception
                    ' Any error during reading or inserting is shown as its message only, and no
                    ' completion message is given.
                    MessageBox.Show(ex.Message)
                Finally
                    ' Both connections are closed here whether the copy succeeded or failed. The
                    ' Using blocks then dispose them.
                    If conE.State = ConnectionState.Open Then
                        conE.Close()
                    End If
                    If conW.State = ConnectionState.Open Then
                        conW.Close()
                    End If
                End Try
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Opens the charts form as an MDI child with the standard steps.
    ''' </summary>
    Private Sub rmenuGraficas_Click(sender As Object, e As EventArgs) Handles rmenuGraficas.Click
        frmGraficas.MdiParent = Me
        frmGraficas.BringToFront()
        frmGraficas.Show()
    End Sub

    Private Sub rmenuReporteEspecialUtilidad_Click(sender As Object, e As EventArgs) Handles rmenuReporteEspecialUtilidad.Click
        frmReporteEspecialUtilidad.MdiParent = Me
        frmReporteEspecialUtilidad.BringToFront()
        frmReporteEspecialUtilidad.Show()
    End Sub

    Private Sub rmenuVentasParaRutas_Click(sender As Object, e As EventArgs) Handles rmenuVentasParaRutas.Click
        frmReporteVentasParaRutas.MdiParent = Me
        frmReporteVentasParaRutas.BringToFront()
        frmReporteVentasParaRutas.Show()
    End Sub

    Private Sub rmenuClientesMejoresClientes_Click(sender As Object, e As EventArgs) Handles rmenuClientesMejoresClientes.Click
        frmReporteMejoresClientes.MdiParent = Me
        frmReporteMejoresClientes.BringToFront()
        frmReporteMejoresClientes.Show()
    End Sub

    ''' <summary>
    ''' Opens the self-invoicing form as an MDI child of this window.
    ''' </summary>
    Private Sub rmenuOtrosAutofactura_Click(sender As Object, e As EventArgs) Handles rmenuOtrosAutofactura.Click
        frmAutoFactura.MdiParent = Me
        frmAutoFactura.BringToFront()
        frmAutoFactura.Show()
    End Sub

    ''' <summary>
    ''' Opens the pending payment complements report using the same reuse-and-raise pattern as the
    ''' other menu items.
    ''' </summary>
    Private Sub rmenuReportesComplementoPagoPendientes_Click(sender As Object, e As EventArgs) Handles rmenuReportesComplementoPagoPendientes.Click
        frmReporteComprobantesPagoPendientes.MdiParent = Me
        frmReporteComprobantesPagoPendientes.BringToFront()
        frmReporteComprobantesPagoPendientes.Show()
    End Sub

    ''' <summary>
    ''' Opens the discount reason catalog as an MDI child. It is the last of the menu handlers in
    ''' this part of the class.
    ''' </summary>
    Private Sub rmenuMotivoDescuento_Click(sender As Object, e As EventArgs) Handles rmenuMotivoDescuento.Click
        frmMotivoDescuento.MdiParent = Me
        frmMotivoDescuento.BringToFront()
        frmMotivoDescuento.Show()
    End Sub

End Class
