' Fills the dgDetalle invoice detail grid from detail rows already saved for an invoice, using a
' parameterised SQL query per call. BuscarDetalles copies the invoice line by line.
' BuscarDetallesParaFacturaGlobal and BuscarDetallesParaFacturaConsumoAlimentos collapse the
' invoice into one summary line per folio and IVA/IEPS rate pair, taking catalog defaults from the
' arrDatosProducto array that fnDatosProducto fills. All three rebuild amounts the same way: a
' tax-inclusive amount is divided by 1 + transferred rates − withheld rates + IVA·IEPS to get the
' subtotal, taxes are taken from that subtotal, and the total is summed from parts rounded to 2
' decimals. Errors go to datos.ShowErrorMessage and are not rethrown, so any rows added before a
' failure stay in the grid.
Imports ClassCFDI
Imports ClassDatos
Imports Telerik.WinControls.UI
Imports ThoughtWorks.QRCode.Codec
Imports System.Drawing.Imaging
Imports Newtonsoft.Json
Imports System.Net.Mail

Partial Public Class frmFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Appends one summary row per distinct folio/IVA rate/IEPS rate group of invoice idFact, each
    ''' with quantity 1. The grid is not cleared first, so rows are added after whatever dgDetalle
    ''' already holds. A zero DesglosaIEPS or DesglosaIVA drops that tax from the breakdown, so its
    ''' share stays inside the subtotal instead of being split out.
    ''' </summary>
    Public Sub BuscarDetallesParaFacturaGlobal(ByVal idFact As Integer, ByVal DesglosaIEPS As Integer, DesglosaIVA As Integer)
        'Buscamos el campo predeterminados.VENTAS
        arrDatosProducto = fnDatosProducto("VENTAS")

        Using Conexion As New SqlClient.SqlConnection(StringConection)
            Try
                Using command As SqlClient.SqlCommand = New SqlClient.SqlCommand
                    With command
                        .CommandType = CommandType.Text

                        ' Sums each group's subtotals and totals. Detail rows whose product has
                        ' Facturable = 0 are left out (a null flag counts as 1), and so are rows
                        ' whose espaquete is -1. Because the rates are part of the GROUP BY, lines
                        ' taxed at different rates never share a summary row.
                        .CommandText = "SELECT " & _
                                            " F.Folio as Identificador , " & _
                                            " sum(isnull(FD.SubTotalConDescuentoDetalle,0)) as SubTotalConDescuento  , " & _
                                            " sum(FD.ImporteIVA) as ImporteIVA , " & _
                                            " sum(FD.IEPS) as IEPS , " & _
                                            " sum(isnull(FD.TotalDetalle,0)) as TotalDetalle  , " & _
                                            " isnull(FD.PorcientoIVA,0) as PorcientoIVA  , " & _
                                            " isnull(FD.PorcientoIEPS,0) as PorcientoIEPS  " & _
                                            "  FROM FacturasDetalle FD, Facturas F , Productos P " & _
                                            " Where  FD.idFactura = @idFact and F.idFactura=FD.idFactura  and FD.idProducto=P.idProducto And isnull(P.Facturable,1) =1 " & _
                                            " And isnull(FD.espaquete,0)<>-1 " & _
                                            "group by F.folio,FD.PorcientoIVA,FD.PorcientoIEPS   "

                        .Parameters.AddWithValue("@idFact", idFact)
                        .Connection = Conexion
                        .Connection.Open()

                        Dim ProductoUtilizar As String
                        Dim Sku As String
                        Dim Cantidad As Double
                        Dim Modelo As String
                        Dim Precio As Double
                        Dim PrecioFinal As Double
                        Dim TotalDetalle As Double
                        Dim PorcentajeDescuento As Double
                        Dim PorcentajeDescuentoDecimales As Double
                        Dim Descuento As Double
                        Dim PorcientoIVADecimal As Double
                        Dim PorcientoRetencionIVADecimal As Double
                        Dim PorcientoRetencionISRDecimal As Double
                        Dim ImporteIEPS As Double
                        Dim PorcientoIEPS As Double
                        Dim ImporteIVA As Double
                        Dim ImporteRetIVA As Double
                        Dim ImporteRetISR As Double
                        Dim ImporteImpLocTra As Double
                        Dim SumaPorcientoTraslados As Double
                        Dim SumaPorcientoRetenciones As Double
                        Dim PrecioSinImpuestos As Double
                        Dim ImporteSinDescuento As Double
                        Dim SubTotalSinDescuento As Double
                        Dim SubTotalConDescuento As Double
                        Dim DescImpLocTra As String
                        Dim DescuentoGeneral As Double
                        Dim ImporteConDescGeneral As Double
                        Dim ImporteFinalConDescGeneral As Double

                        ' When the query returns no rows, the loop body never runs and no row is
                        ' added.
                        Using objSreader As SqlClient.SqlDataReader = .ExecuteReader()
                            While objSreader.Read()
                                ProductoUtilizar = objSreader("Identificador")
                                ' A summary line always has quantity 1, so its unit price equals
                                ' its subtotal.
                                Cantidad = 1

                                PrecioFinal = objSreader("SubTotalConDescuento")
                                ImporteFinalConDescGeneral = objSreader("TotalDetalle")

                                PorcentajeDescuento = 0
                                ' DescuentoGeneral holds the group's summed tax-inclusive total
                                ' rounded to 6 decimals. PorcentajeDescuento is fixed at 0, so
                                ' ImporteConDescGeneral comes out equal to it.
                                DescuentoGeneral = System.Math.Round(ImporteFinalConDescGeneral, 6)
                                ImporteConDescGeneral = System.Math.Round((DescuentoGeneral - (DescuentoGeneral * PorcentajeDescuento)), 6)


                                PorcientoIEPS = 0
                                ' The rate is read only when the caller asks for the breakdown.
                                ' Otherwise it stays 0 and drops out of the divisor and the tax
                                ' amounts below.
                                If DesglosaIEPS <> 0 Then
                                    PorcientoIEPS = System.Math.Round(CDbl(objSreader("PorcientoIEPS")), 6)
                                End If

                                PorcientoIVADecimal = 0
                                If DesglosaIVA <> 0 Then
                                    PorcientoIVADecimal = System.Math.Round(CDbl(objSreader("PorcientoIVA")), 6)
                                End If
                                ' Summary rows never carry withholdings, so both withholding rates
                                ' are 0 and SumaPorcientoRetenciones is 0.
                                PorcientoRetencionIVADecimal = System.Math.Round(0D, 6)
                                PorcientoRetencionISRDecimal = System.Math.Round(0D, 6)

                                SumaPorcientoTraslados = System.Math.Round(PorcientoIEPS + PorcientoIVADecimal, 6)
                                SumaPorcientoRetenciones = System.Math.Round(PorcientoRetencionIVADecimal + PorcientoRetencionISRDecimal, 6)

                                ' With no withholdings the divisor is (1 + IVA)(1 + IEPS). For
                                ' example, IVA 0.16 and IEPS 0.08 give 1 + 0.24 + 0.0128 = 1.2528.
                                PrecioSinImpuestos = System.Math.Round(DescuentoGeneral / (1 + SumaPorcientoTraslados - SumaPorcientoRetenciones + PorcientoIVADecimal * PorcientoIEPS), 6)
                                ImporteSinDescuento = System.Math.Round(Cantidad * DescuentoGeneral, 6)
                                TotalDetalle = System.Math.Round(Cantidad * ImporteConDescGeneral, 6)

                                ' Dividing the total by the divisor backs out the pre-tax amount.
                                ' For example, a 125.28 total at IVA 0.16 and IEPS 0.08 gives
                                ' 125.28 / 1.2528 = 100.00.
                                SubTotalSinDescuento = System.Math.Round(ImporteSinDescuento / (1 + SumaPorcientoTraslados - SumaPorcientoRetenciones + PorcientoIVADecimal * PorcientoIEPS), 2)
                                ' Kept unrounded so the tax amounts below are computed from the
                                ' exact subtotal and rounded only at the end.
                                SubTotalConDescuento = TotalDetalle / (1 + SumaPorcientoTraslados - SumaPorcientoRetenciones + PorcientoIVADecimal * PorcientoIEPS)

                                ' IEPS is charged on the subtotal. In the example above that is
                                ' 100 × 0.08 = 8.
                                ImporteIEPS = SubTotalConDescuento * PorcientoIEPS
                                ' IVA is charged on the subtotal plus the IEPS, which is where the
                                ' IVA·IEPS term in the divisor comes from: 100 × 0.16 + 8 × 0.16 =
                                ' 17.28.
                                ImporteIVA = SubTotalConDescuento * PorcientoIVADecimal + ImporteIEPS * PorcientoIVADecimal
                                ImporteRetIVA = SubTotalConDescuento * PorcientoRetencionIVADecimal
                                ImporteRetISR = SubTotalConDescuento * PorcientoRetencionISRDecimal
                                ImporteImpLocTra = 0

                                ' This is the discount amount, the rounded subtotal before
                                ' discount minus the rounded subtotal after discount.
                                Precio = System.Math.Round(SubTotalSinDescuento, 2) - System.Math.Round(SubTotalConDescuento, 2)

                                ' With no discount percentage the discount is forced to exactly 0,
                                ' so rounding noise between the two subtotals never shows as a
                                ' discount.
                                If PorcentajeDescuento = 0 Then
                                    Precio = 0
                                End If

                                ' The total is rebuilt from parts rounded to 2 decimals, so it can
                                ' differ by a cent from the summed total in the database. In the
                                ' example it is 100 + 17.28 + 8 = 125.28.
                                TotalDetalle = System.Math.Round(SubTotalConDescuento, 2) + System.Math.Round(ImporteIVA, 2) + System.Math.Round(ImporteIEPS, 2) - System.Math.Round(ImporteRetIVA, 2) - System.Math.Round(ImporteRetISR, 2) - System.Math.Round(ImporteImpLocTra, 2)

                                ' Column 5 takes the net unit price; with quantity 1 that is
                                ' simply the rounded subtotal.
                                PrecioFinal = SubTotalSinDescuento / Cantidad
                                ' The columns follow the same positional layout as BuscarDetalles.
                                ' The unrounded summed total goes into column 6. Both subtotal
                                ' columns get SubTotalConDescuento, which matches the pre-discount
                                ' subtotal because there is no discount. The unit column is a
                                ' fixed text and the product-service key column is a fixed code,
                                ' and the trailing "1" fills the existence-factor column.
                                dgDetalle.Rows.Add(New Object() {arrDatosProducto(0), ProductoUtilizar, "", "VENTA", Cantidad, PrecioFinal, ImporteFinalConDescGeneral, PorcentajeDescuento, System.Math.Round(Precio, 2), System.Math.Round(ImporteIEPS, 2), System.Math.Round(SubTotalConDescuento, 2), System.Math.Round(SubTotalConDescuento, 2), System.Math.Round(ImporteIVA, 2), System.Math.Round(TotalDetalle, 2), "ACT|Actividad", System.Math.Round(ImporteRetIVA, 2), System.Math.Round(ImporteRetISR, 2), System.Math.Round(ImporteImpLocTra, 2), "0", "", "", "", "", "", "", "", "", "", "", 0, "", "", PorcientoIEPS, "", "01010101", PorcientoIVADecimal, "0", "0", "0", "0", "", "", "1", "", "", "0", "", "0"})

                                dgDetalle.PerformLayout()
                            End While
                            objSreader.Close()
                        End Using


                    End With
                End Using
            Catch ex As Exception
                ' Any failure in the query or in converting a column is reported to the user and
                ' swallowed, so the caller cannot tell a failed load from an empty one.
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs on both the success path and the error path, so the connection is released
                ' even when the reader threw partway through.
                If Conexion.State = ConnectionState.Open Then
                    Conexion.Close()
                End If
            End Try
        End Using

    End Sub
    ''' <summary>
    ''' Builds the same rate-grouped summary rows as BuscarDetallesParaFacturaGlobal and with the
    ''' same arithmetic. The difference is that the description (column 3), unit (column 14) and
    ''' product-service key (column 34) come from arrDatosProducto indices 3, 7 and 24 instead of
    ''' fixed text. Like that method, it appends rows without clearing the grid.
    ''' </summary>
    Public Sub BuscarDetallesParaFacturaConsumoAlimentos(ByVal idFact As Integer, ByVal DesglosaIEPS As Integer, DesglosaIVA As Integer)
        'Buscamos el campo predeterminados.CONSUMO
        arrDatosProducto = fnDatosProducto("CONSUMO")

        Using Conexion As New SqlClient.SqlConnection(StringConection)
            Try
                Using command As SqlClient.SqlCommand = New SqlClient.SqlCommand
                    With command
                        .CommandType = CommandType.Text

                        ' The filter matches the global summary query: non-facturable products and
                        ' detail rows with espaquete -1 are excluded, and totals are summed per
                        ' folio and rate pair.
                        .CommandText = "SELECT " & _
                                            " F.Folio as Identificador , " & _
                                            " sum(isnull(FD.SubTotalConDescuentoDetalle,0)) as SubTotalConDescuento  , " & _
                                            " sum(FD.ImporteIVA) as ImporteIVA , " & _
                                            " sum(FD.IEPS) as IEPS , " & _
                                            " sum(isnull(FD.TotalDetalle,0)) as TotalDetalle  , " & _
                                            " isnull(FD.PorcientoIVA,0) as PorcientoIVA  , " & _
                                            " isnull(FD.PorcientoIEPS,0) as PorcientoIEPS  " & _
                                            "  FROM FacturasDetalle FD, Facturas F , Productos P " & _
                                            " Where  FD.idFactura = @idFact and F.idFactura=FD.idFactura  and FD.idProducto=P.idProducto And isnull(P.Facturable,1) =1" & _
                                             " And isnull(FD.espaquete,0)<>-1 " & _
                                            "group by F.folio,FD.PorcientoIVA,FD.PorcientoIEPS   "

                        .Parameters.AddWithValue("@idFact", idFact)
                        .Connection = Conexion
                        .Connection.Open()

                        Dim ProductoUtilizar As String
                        Dim Sku As String
                        Dim Cantidad As Double
                        Dim Modelo As String
                        Dim Precio As Double
                        Dim PrecioFinal As Double
                        Dim TotalDetalle As Double
                        Dim PorcentajeDescuento As Double
                        Dim PorcentajeDescuentoDecimales As Double
                        Dim Descuento As Double
                        Dim PorcientoIVADecimal As Double
                        Dim PorcientoRetencionIVADecimal As Double
                        Dim PorcientoRetencionISRDecimal As Double
                        Dim ImporteIEPS As Double
                        Dim PorcientoIEPS As Double
                        Dim ImporteIVA As Double
                        Dim ImporteRetIVA As Double
                        Dim ImporteRetISR As Double
                        Dim ImporteImpLocTra As Double
                        Dim SumaPorcientoTraslados As Double
                        Dim SumaPorcientoRetenciones As Double
                        Dim PrecioSinImpuestos As Double
                        Dim ImporteSinDescuento As Double
                        Dim SubTotalSinDescuento As Double
                        Dim SubTotalConDescuento As Double
                        Dim DescImpLocTra As String
                        Dim DescuentoGeneral As Double
                        Dim ImporteConDescGeneral As Double
                        Dim ImporteFinalConDescGeneral As Double

                        Using objSreader As SqlClient.SqlDataReader = .ExecuteReader()
                            While objSreader.Read()
                                ProductoUtilizar = objSreader("Identificador")
                                Cantidad = 1

                                PrecioFinal = objSreader("SubTotalConDescuento")
                                ImporteFinalConDescGeneral = objSreader("TotalDetalle")

                                PorcentajeDescuento = 0
                                DescuentoGeneral = System.Math.Round(ImporteFinalConDescGeneral, 6)
                                ImporteConDescGeneral = System.Math.Round((DescuentoGeneral - (DescuentoGeneral * PorcentajeDescuento)), 6)


                                PorcientoIEPS = 0
                                If DesglosaIEPS <> 0 Then
                                    PorcientoIEPS = System.Math.Round(CDbl(objSreader("PorcientoIEPS")), 6)
                                End If

                                PorcientoIVADecimal = 0
                                If DesglosaIVA <> 0 Then
                                    PorcientoIVADecimal = System.Math.Round(CDbl(objSreader("PorcientoIVA")), 6)
                                End If

                                PorcientoRetencionIVADecimal = System.Math.Round(0D, 6)
                                PorcientoRetencionISRDecimal = System.Math.Round(0D, 6)

                                SumaPorcientoTraslados = System.Math.Round(PorcientoIEPS + PorcientoIVADecimal, 6)
                                SumaPorcientoRetenciones = System.Math.Round(PorcientoRetencionIVADecimal + PorcientoRetencionISRDecimal, 6)

                                ' With both rates at 0 the divisor is 1, so the subtotal equals
                                ' the summed total and no tax is split out.
                                PrecioSinImpuestos = System.Math.Round(DescuentoGeneral / (1 + SumaPorcientoTraslados - SumaPorcientoRetenciones + PorcientoIVADecimal * PorcientoIEPS), 6)
                                ImporteSinDescuento = System.Math.Round(Cantidad * DescuentoGeneral, 6)
                                TotalDetalle = System.Math.Round(Cantidad * ImporteConDescGeneral, 6)

                                SubTotalSinDescuento = System.Math.Round(ImporteSinDescuento / (1 + SumaPorcientoTraslados - SumaPorcientoRetenciones + PorcientoIVADecimal * PorcientoIEPS), 2)
                                SubTotalConDescuento = TotalDetalle / (1 + SumaPorcientoTraslados - SumaPorcientoRetenciones + PorcientoIVADecimal * PorcientoIEPS)

                                ImporteIEPS = SubTotalConDescuento * PorcientoIEPS
                                ImporteIVA = SubTotalConDescuento * PorcientoIVADecimal + ImporteIEPS * PorcientoIVADecimal
                                ImporteRetIVA = SubTotalConDescuento * PorcientoRetencionIVADecimal
                                ImporteRetISR = SubTotalConDescuento * PorcientoRetencionISRDecimal
                                ImporteImpLocTra = 0

                                Precio = System.Math.Round(SubTotalSinDescuento, 2) - System.Math.Round(SubTotalConDescuento, 2)

                                If PorcentajeDescuento = 0 Then
                                    Precio = 0
                                End If

                                ' The total is summed from the rounded subtotal and the rounded
                                ' taxes, so it matches what the grid shows rather than the stored
                                ' sum.
                                TotalDetalle = System.Math.Round(SubTotalConDescuento, 2) + System.Math.Round(ImporteIVA, 2) + System.Math.Round(ImporteIEPS, 2) - System.Math.Round(ImporteRetIVA, 2) - System.Math.Round(ImporteRetISR, 2) - System.Math.Round(ImporteImpLocTra, 2)

                                PrecioFinal = SubTotalSinDescuento / Cantidad

                                ' Only the columns tied to the array differ from the global row.
                                ' The rest of the layout, including the "1" in the
                                ' existence-factor column, is the same.
                                dgDetalle.Rows.Add(New Object() {arrDatosProducto(0), ProductoUtilizar, "", arrDatosProducto(3), Cantidad, PrecioFinal, ImporteFinalConDescGeneral, PorcentajeDescuento, System.Math.Round(Precio, 2), System.Math.Round(ImporteIEPS, 2), System.Math.Round(SubTotalConDescuento, 2), System.Math.Round(SubTotalConDescuento, 2), System.Math.Round(ImporteIVA, 2), System.Math.Round(TotalDetalle, 2), arrDatosProducto(7), System.Math.Round(ImporteRetIVA, 2), System.Math.Round(ImporteRetISR, 2), System.Math.Round(ImporteImpLocTra, 2), "0", "", "", "", "", "", "", "", "", "", "", 0, "", "", PorcientoIEPS, "", arrDatosProducto(24), PorcientoIVADecimal, "0", "0", "0", "0", "", "", "1", "", "", "0", "", "0"})

                                dgDetalle.PerformLayout()
                            End While
                            objSreader.Close()
                        End Using


                    End With
                End Using
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If Conexion.State = ConnectionState.Open Then
                    Conexion.Close()
                End If
            End Try
        End Using

    End Sub
    ''' <summary>
    ''' Reloads the grid with one row per saved detail line of invoice idFact. Amounts are
    ''' recomputed from quantity, tax-inclusive unit price and rates instead of being copied from
    ''' the stored amounts. The only stored amount written to the grid as read is ISSH.
    ''' </summary>
    Public Sub BuscarDetalles(ByVal idFact As Integer)

        ' Clearing first makes a reload replace the grid's contents rather than append to them.
        dgDetalle.RowCount = 0

        Using Conexion As New SqlClient.SqlConnection(StringConection)
            Try
                Using command As SqlClient.SqlCommand = New SqlClient.SqlCommand
                    With command
                        .CommandType = CommandType.Text

                        ' These are inner joins, so a detail line only appears if its product
                        ' exists and that product's unit of measure matches a UnidadMedida row.
                        ' The stored description and identifier win over the catalog ones when
                        ' present, and most optional columns are defaulted with isnull so the
                        ' string assignments below receive values instead of DBNull.
                        .CommandText = "SELECT FD.idFacturaDetalle,FD.idFactura,FD.idProducto,FD.Cantidad," & _
                        "FD.PrecioInicial,FD.PrecioFinal,FD.PorcentajeDescuento,FD.ImporteIVA,FD.IEPS,FD.RetIVA,FD.ISR," & _
                        "isnull(FD.ISSH,0) as ISSH,isnull(FD.IMCD,0) as IMCD,isnull(FD.Observaciones,'') as Observaciones, isnull(FD.DescripcionProducto,P.Producto) as Producto, isnull(FD.IdentificadorProducto,P.Identificador) as Identificador , isnull(P.Modelo,'') as Modelo,isnull(UM.CLaveUnidadMedida,'C62') + '|' + UM.UnidadMedida as UnidadMedida ,isnull(FD.nombreAlumno,'') as NombreAlumno, isnull(FD.CURP,'') as CURP,isnull(FD.nivelEducativo,'') as nivelEducativo, isnull(FD.autRVOE,'') as autRVOE, FD.ComplementoAduana ,FD.ComplementoFechaPedimento, FD.ComplementoPedimento," & _
                                      " isNull(FD.CuentaPredial,'') as CuentaPredial, isnull(FD.ExistenciaFinal,0) as ExistenciaFinal, isnull(FD.idProductoSeries,'') as idProductoSeries, isnull(FD.idProductoLotes,'') as idProductoLotes, isnull(FD.PorcientoIEPS,0) as PorcientoIEPS ,isnull(FD.DescImpLocalTrasladado,'') as DescImpLocalTrasladado ,isnull(P.ClaveProdServ,'') as ClaveProdServ ,isnull(FD.PorcientoIVA,0) as PorcientoIVA ,isnull(FD.PorcientoRetIVA,0) as PorcientoRetIVA ,isnull(FD.PorcientoISR,0) as PorcientoISR ,isnull(FD.Exento,0) as Exento ,isnull(FD.esPaquete,0) as esPaquete ,isnull(FD.SubTotalSinDescuentoDetalle,0) as SubTotalSinDescuentoDetalle ,isnull(FD.SubTotalConDescuentoDetalle,0) as SubTotalConDescuentoDetalle ,isnull(FD.TotalDetalle,0) as TotalDetalle ,isnull(FD.DescuentoDetalle,0) as DescuentoDetalle ,isnull(F.TipoComprobante,'I') as TipoComprobante ,isnull(FD.FechaInicialContrato,'') as FechaInicialContrato ,isnull(FD.FechaFinalContrato,'') as FechaFinalContrato ,isnull(FD.FactorExistencia,1) as FactorExistencia ,isnull(FD.Placas,'') as PlacasHolograma ,isnull(FD.PrecioCompra,0) as PrecioCompra ,isnull(FD.FolioHolograma,'0') as FolioHolograma, isnull(FD.idProductoTallas,'') as idProductoTallas FROM FacturasDetalle FD, Productos P, Facturas F, UnidadMedida UM Where FD.idFactura = @idFact and F.idFactura=FD.idFactura and FD.idProducto = P.idProducto and P.idUnidadMedida=UM.idUnidadMedida "

                        .Parameters.AddWithValue("@idFact", idFact)
                        .Connection = Conexion
                        .Connection.Open()

                        Dim idProducto As Integer
                        Dim Sku As String
                        Dim Cantidad As Double
                        Dim Modelo As String
                        Dim CuentaPredial As String
                        Dim Observaciones As String
                        Dim UnidadMedida As String
                        Dim Precio As Double
                        Dim PrecioFinal As Double
                        Dim PrecioInicial As Double
                        Dim TotalDetalle As Double
                        Dim PorcentajeDescuento As Double
                        Dim PorcentajeDescuentoDecimales As Double
                        Dim Descuento As Double
                        Dim SubTotalSinDescuento As Double
                        Dim SubTotalConDescuento As Double
                        Dim IEPS As Double
                        Dim ISR As Double
                        Dim IMCD As Double
                        Dim ISSH As Double
                        Dim RetIVA As Double
                        Dim ImporteNetoIVA As Double
                        Dim PorcientoIVA As String
                        Dim PorcientoIVADecimal As Double
                        Dim PorcientoRetencionIVADecimal As Double
                        Dim PorcientoRetencionISRDecimal As Double
                        Dim PorcientoImpLocTraDecimal As Double
                        Dim ImporteIEPS As Double
                        Dim PorcientoIEPS As String
                        Dim PorcientoIEPSDecimal As Double
                        Dim ImporteIVA As Double
                        Dim ImporteTrasladoIVA As Double
                        Dim PorcientoRetIVA As String
                        Dim PorcientoISR As String
                        Dim ImporteRetIVA As Double
                        Dim ImporteRetISR As Double
                        Dim ImporteImpLocTra As Double
                        Dim DescImpLocTra As String
                        Dim SumaPorcientoTraslados As Double
                        Dim SumaPorcientoRetenciones As Double
                        Dim CantidadUtilizar As Double
                        Dim PrecioUtilizar As Double
                        Dim PrecioInicialUtilizar As Double
                        Dim PrecioSinImpuestos As Double
                        Dim ImporteSinDescuento As Double
                        Dim SubTotalSinDescuentoUtilizar As Double
                        Dim SubTotalConDescuentoUtilizar As Double
                        Dim TotalUtilizar As Double
                        Dim ImporteConDescGeneral As Double
                        Dim PorcentajeDescuentoGeneral As Double
                        Dim idProductoSeries As String
                        Dim idProductoLotes As String
                        Dim ClaveProdServ As String
                        Dim TipoComprobante As String
                        Dim PlacasHolograma As String
                        Dim FolioHolograma As String
                        Dim NumeroDeParte As String
                        Dim Exento As String
                        Dim esPaquete As String
                        Dim FechaInicialContrato As String
                        Dim FechaFinalContrato As String
                        Dim PrecioCompra As String
                        Dim idProductoTallas As String

                        Using objSreader As SqlClient.SqlDataReader = .ExecuteReader()
                            While objSreader.Read()
                                Cantidad = objSreader("Cantidad")
                                PrecioInicial = objSreader("PrecioInicial")
                                PrecioFinal = objSreader("PrecioFinal")
                                SubTotalSinDescuento = objSreader("SubTotalSinDescuentoDetalle")
                                PorcentajeDescuento = 0
                                TipoComprobante = objSreader("TipoComprobante")

                                ' Accepts the discount either as a fraction or as a whole
                                ' percentage. For example, 15 becomes 0.15 while 0.15 is kept as
                                ' is. A stored value of exactly 1 is kept as 1.
                                If CDbl(objSreader("PorcentajeDescuento")) > 1 Then
                                    PorcentajeDescuento = CDbl(objSreader("PorcentajeDescuento")) / 100
                                Else
                                    PorcentajeDescuento = objSreader("PorcentajeDescuento")
                                End If
                                Descuento = objSreader("DescuentoDetalle")

                                ' When no discount amount was stored, it is derived from the
                                ' percentage. For example, a 200 subtotal at 0.15 gives 30.00.
                                If Descuento = 0 Then
                                    Descuento = Math.Round(SubTotalSinDescuento * PorcentajeDescuento, 2)
                                End If

                                ' These stored tax amounts are read into locals, but the grid row
                                ' below uses the amounts recomputed from the rates.
                                IEPS = objSreader("IEPS")
                                SubTotalConDescuento = objSreader("SubTotalConDescuentoDetalle")
                                ImporteIVA = objSreader("ImporteIVA")
                                ISR = objSreader("ISR")
                                IMCD = objSreader("IMCD")
                                ISSH = objSreader("ISSH")
                                RetIVA = objSreader("RetIVA")
                                TotalDetalle = objSreader("TotalDetalle")
                                UnidadMedida = objSreader("UnidadMedida")
                                Observaciones = objSreader("Observaciones")
                                CuentaPredial = objSreader("CuentaPredial")
                                idProductoSeries = objSreader("idProductoSeries")
                                idProductoLotes = objSreader("idProductoLotes")
                                idProductoTallas = objSreader("idProductoTallas")
                                PorcientoIEPS = objSreader("PorcientoIEPS")
                                PorcientoIVA = objSreader("PorcientoIVA")

                                ' For a blank voucher type the stored IVA rate is ignored and
                                ' inferred from the stored IVA amount: 0 when there is no IVA,
                                ' otherwise 0.16. A null type already arrives as 'I' from the
                                ' query, so only blank strings reach this branch.
                                If TipoComprobante.Trim = "" Then
                                    If ImporteIVA = 0 Then
                                        PorcientoIVA = 0
                                    Else
                                        PorcientoIVA = 0.16
                                    End If
                                End If

                                PorcientoRetIVA = objSreader("PorcientoRetIVA")
                                PorcientoISR = objSreader("PorcientoISR")
                                DescImpLocTra = objSreader("DescImpLocalTrasladado")
                                ClaveProdServ = objSreader("ClaveProdServ")
                                PlacasHolograma = objSreader("PlacasHolograma")
                                FolioHolograma = objSreader("FolioHolograma")
                                Exento = objSreader("Exento")
                                esPaquete = objSreader("esPaquete")
                                FechaInicialContrato = objSreader("FechaInicialContrato")
                                FechaFinalContrato = objSreader("FechaFinalContrato")
                                PrecioCompra = objSreader("PrecioCompra")

                                ' With an amount but no percentage, the percentage is derived
                                ' unrounded, so the discount recomputed below is the stored one.
                                If PorcentajeDescuento = 0 And Descuento > 0 Then
                                    PorcentajeDescuento = Descuento / SubTotalSinDescuento
                                End If

                                ' A line without a product-service key is not added until the user
                                ' types one. The loop stops on the modal dialog while the reader
                                ' and connection are still open.
                                If ClaveProdServ = "" Then
                                    datos.ShowErrorMessage("Capture clave de productos y servicios.", DatosEmpresa.Nombre)
                                    Dim objCapturaClave = New frmCapturaClaveProdServ(objSreader("idProducto"), objSreader("Producto"))
                                    objCapturaClave.StartPosition = FormStartPosition.CenterScreen
                                    objCapturaClave.ShowDialog()
                                    ' Whatever is in the dialog's text box when it closes is used,
                                    ' including an empty string if the user entered nothing.
                                    ClaveProdServ = objCapturaClave.txtClaveProdServ.Text
                                    objCapturaClave = Nothing
                                End If

                                CantidadUtilizar = Cantidad
                                PrecioInicialUtilizar = PrecioInicial
                                PrecioUtilizar = PrecioFinal
                                PorcentajeDescuentoGeneral = PorcentajeDescuento

                                ' PrecioFinal is treated as the tax-inclusive unit price, and the
                                ' rest of the row is derived from it.
                                ImporteNetoIVA = Math.Round(PrecioUtilizar, 6)
                                ' Applies the discount fraction to the unit price. For example,
                                ' 116 at 0.10 gives 104.4.
                                ImporteConDescGeneral = Math.Round((ImporteNetoIVA - (ImporteNetoIVA * PorcentajeDescuentoGeneral)), 6)

                                PorcientoIEPSDecimal = Math.Round(CDbl(PorcientoIEPS), 6)
                                PorcientoIVADecimal = Math.Round(CDbl(PorcientoIVA), 6)
                                PorcientoRetencionIVADecimal = Math.Round(CDbl(PorcientoRetIVA), 6)
                                PorcientoRetencionISRDecimal = Math.Round(CDbl(PorcientoISR), 6)
                                ' The local transferred tax rate is always 0 here, so
                                ' ImporteImpLocTra comes out as 0 even when DescImpLocTra has a
                                ' description.
                                PorcientoImpLocTraDecimal = 0

                                ' Transferred taxes add to the divisor and withholdings subtract
                                ' from it. For example, IVA 0.16 with withholdings of 0.106667 and
                                ' 0.10 gives 1.16 − 0.206667 = 0.953333, and a 95.3333 price then
                                ' backs out to a subtotal of about 100.
                                SumaPorcientoTraslados = Math.Round(PorcientoIEPSDecimal + PorcientoIVADecimal, 6)
                                SumaPorcientoRetenciones = Math.Round(PorcientoRetencionIVADecimal + PorcientoRetencionISRDecimal + PorcientoImpLocTraDecimal, 6)

                                ' The pre-tax unit price goes into grid column 5. For example, 116
                                ' / 1.16 = 100.
                                PrecioSinImpuestos = Math.Round(ImporteNetoIVA / (1 + SumaPorcientoTraslados - SumaPorcientoRetenciones + PorcientoIVADecimal * PorcientoIEPSDecimal), 6)
                                ' The gross amount before discount is quantity times the inclusive
                                ' price. For example, 2 × 116 = 232.
                                ImporteSinDescuento = Math.Round(CantidadUtilizar * ImporteNetoIVA, 6)
                                TotalUtilizar = Math.Round(CantidadUtilizar * ImporteConDescGeneral, 6)

                                ' Rounded to cents here because it feeds both the subtotal column
                                ' and the discount amount. For example, 232 / 1.16 = 200.00.
                                SubTotalSinDescuentoUtilizar = Math.Round(ImporteSinDescuento / (1 + SumaPorcientoTraslados - SumaPorcientoRetenciones + PorcientoIVADecimal * PorcientoIEPSDecimal), 2)
                                ' Left unrounded so the taxes below stay exact. For example, 2 ×
                                ' 104.4 = 208.8, and 208.8 / 1.16 = 180.
                                SubTotalConDescuentoUtilizar = TotalUtilizar / (1 + SumaPorcientoTraslados - SumaPorcientoRetenciones + PorcientoIVADecimal * PorcientoIEPSDecimal)

                                ' Every tax and withholding is a rate times the discounted
                                ' subtotal. IVA also applies to the IEPS amount, which matches the
                                ' IVA·IEPS term in the divisor. In the example, IVA is 180 × 0.16
                                ' = 28.8.
                                ImporteIEPS = SubTotalConDescuentoUtilizar * PorcientoIEPSDecimal
                                ImporteTrasladoIVA = SubTotalConDescuentoUtilizar * PorcientoIVADecimal + ImporteIEPS * PorcientoIVADecimal
                                ImporteRetIVA = SubTotalConDescuentoUtilizar * PorcientoRetencionIVADecimal
                                ImporteRetISR = SubTotalConDescuentoUtilizar * PorcientoRetencionISRDecimal
                                ImporteImpLocTra = SubTotalConDescuentoUtilizar * PorcientoImpLocTraDecimal


                                ' The discount amount is the difference of the two rounded
                                ' subtotals, 200 − 180 = 20 in the example. A zero percentage
                                ' forces it to 0 so rounding differences never show as a discount.
                                Precio = Math.Round(SubTotalSinDescuentoUtilizar, 2) - Math.Round(SubTotalConDescuentoUtilizar, 2)
                                If PorcentajeDescuentoGeneral = 0 Then Precio = 0

                                ' The total is rebuilt from rounded parts, 180 + 28.8 = 208.8 in
                                ' the example, so the grid row adds up to the cent even if the
                                ' stored TotalDetalle differs slightly.
                                TotalUtilizar = Math.Round(SubTotalConDescuentoUtilizar, 2) + Math.Round(ImporteTrasladoIVA, 2) + Math.Round(ImporteIEPS, 2) - Math.Round(ImporteRetIVA, 2) - Math.Round(ImporteRetISR, 2) - Math.Round(ImporteImpLocTra, 2)

                                ' The column order here is the layout the two summary methods
                                ' reproduce. Rates go in as decimals, the existence factor
                                ' defaults to 1 in the query, and columns 28 and 29 are always
                                ' "0".
                                dgDetalle.Rows.Add(New Object() {objSreader("idProducto"), objSreader("Identificador"), objSreader("Modelo"), objSreader("Producto"), CantidadUtilizar, PrecioSinImpuestos, ImporteNetoIVA, PorcentajeDescuentoGeneral, Math.Round(Precio, 2), Math.Round(ImporteIEPS, 2), Math.Round(SubTotalSinDescuentoUtilizar, 2), Math.Round(SubTotalConDescuentoUtilizar, 2), Math.Round(ImporteTrasladoIVA, 2), Math.Round(TotalUtilizar, 2), UnidadMedida, Math.Round(ImporteRetIVA, 2), Math.Round(ImporteRetISR, 2), Math.Round(ImporteImpLocTra, 2), Math.Round(ISSH, 2), Observaciones, objSreader("nombreAlumno"), objSreader("CURP"), objSreader("nivelEducativo"), objSreader("autRVOE"), objSreader("ComplementoAduana"), objSreader("ComplementoFechaPedimento"), objSreader("ComplementoPedimento"), CuentaPredial, "0", "0", idProductoSeries, idProductoLotes, PorcientoIEPSDecimal, DescImpLocTra, ClaveProdServ, PorcientoIVADecimal, PorcientoRetencionIVADecimal, PorcientoRetencionISRDecimal, Exento, esPaquete, FechaInicialContrato, FechaFinalContrato, objSreader("FactorExistencia"), "", PlacasHolograma, FolioHolograma, idProductoTallas, PrecioCompra})

                                ' Called after each row is added, so it runs against a grid that
                                ' already includes the row just added.
                                ActualizaTotal()

                                dgDetalle.PerformLayout()
                            End While
                            objSreader.Close()
                        End Using
                    End With
                End Using


            Catch ex As Exception
                ' The error is shown and swallowed, so a failure midway leaves the rows loaded so
                ' far in the grid.
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If Conexion.State = ConnectionState.Open Then
                    Conexion.Close()
                End If
            End Try
        End Using
    End Sub

End Class
