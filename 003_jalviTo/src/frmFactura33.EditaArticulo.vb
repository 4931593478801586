' Loads a saved invoice's detail lines into the dgDetalle grid, recomputes one line after the user
' edits its quantity or price, and handles row drag-and-drop, per-column edit toggling and buttons
' that open helper dialogs. BuscarDetallesParaGas reads every detail row for an invoice from SQL
' Server and fills gaps such as a zero discount amount or a missing product-service key. It
' appends each row to the grid and calls ActualizaTotalGas after each one. editaArticulo shows
' frmEditarArticulo33 for one grid row, rebuilds that row's amounts from the returned price and
' quantity, and then calls ActualizaTotal. The nuevaCantidad and nuevoPrecio fields carry the
' edited values across that dialog, and the drag fields carry the source row index from the mouse
' handler to the drop handler.
Imports ClassCFDi_RALNEZO_V32
Imports IDAutomation.NET
Imports System.Data.SqlClient
Imports System.Data
Imports System.Diagnostics
Imports System.Data.OleDb
Imports System.ComponentModel
Imports ClassCFDiv33
Imports ClassDatos.clases.Empresa
Imports ClassDatos.clases.Cliente
Imports ClassDatos.clases.Factura
Imports ClassDatos.clases.Producto
Imports ClassDatos.clases.Configuracion.ConfiguracionFacturacion
Imports ClassDatos.clases.CFDi.Pagos10.Pagos
Imports Newtonsoft.Json

Partial Public Class frmFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Linked order id; zero means no order, and only then does editaArticulo run its stock check.
    ''' </summary>
    Public vidPedido As Integer

    ''' <summary>
    ''' Holds the last value left in a clPredial cell, copied by dgDetalle_CellLeave.
    ''' </summary>
    Public vCuentaPredial As String

    ''' <summary>
    ''' Edited quantity and price, reset to zero by editaArticulo before it opens the edit dialog
    ''' and read once the dialog closes.
    ''' </summary>
    Public nuevaCantidad As Double
    Public nuevoPrecio As Double

    ''' <summary>
    ''' Drag state: the grid row where a drag began and the row under the pointer at drop time; an
    ''' empty rectangle means no drag can start.
    ''' </summary>
    Dim dragBoxFromMouseDown As Rectangle
    Dim rowIndexFromMouseDown As Integer
    Dim rowIndexOfItemUnderMouseToDrop As Integer

    Public WithEvents lblDescImpLocRet As System.Windows.Forms.Label
    Friend WithEvents txtTipoRelacion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents clIdentificador As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecioFinal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcentajeDescuento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoIEPS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoRetIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoISR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clFechaInicialContrato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clFechaFinalContrato As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Replaces the grid contents with the stored detail lines of invoice idFact, normalising
    ''' discount and IVA rates on the way, and refreshes the totals after every appended row.
    ''' </summary>
    Public Sub BuscarDetallesParaGas(ByVal idFact As Integer)

        ' Clearing first means rows from a previously loaded invoice never mix with this one.
        dgDetalle.RowCount = 0

        ' The connection is disposed by Using, and the Finally block also closes it if the query
        ' or row handling throws.
        Using vConexionSQL As New SqlConnection(StringConection)
            Try
                Using vSqlCmd As New SqlCommand
                    With vSqlCmd
                        .CommandType = CommandType.Text
                        ' The joins sit in the WHERE clause, so a detail line whose product, unit
                        ' of measure or invoice header is not found is left out. ISNULL supplies 0
                        ' or an empty string for optional columns. The unit text is built as key,
                        ' a pipe and the unit name, using C62 when the key is null. The identifier
                        ' prefers the one stored on the detail and falls back to the product's.
                        .CommandText = "SELECT FD.idFacturaDetalle,FD.idFactura,FD.idProducto,FD.Cantidad,FD.PrecioInicial," & _
                                                            "FD.PrecioFinal,FD.PorcentajeDescuento,FD.ImporteIVA,FD.IEPS,FD.RetIVA,FD.ISR," & _
                                                            "isnull(FD.ISSH,0) as ISSH," & _
                                                            "isnull(FD.IMCD,0) as IMCD," & _
                                                            "isnull(FD.Observaciones,'') as Observaciones," & _
                                                            " P.Producto, isnull(FD.IdentificadorProducto,P.Identificador) as Identificador , isnull(P.Modelo,'') as Modelo," & _
                                                            "isnull(UM.CLaveUnidadMedida,'C62') + '|' + UM.UnidadMedida as UnidadMedida ," & _
                                                            "isnull(FD.nombreAlumno,'') as NombreAlumno, isnull(FD.CURP,'') as CURP,isnull(FD.nivelEducativo,'') as nivelEducativo, isnull(FD.autRVOE,'') as autRVOE," & _
                                                            " FD.ComplementoAduana ,FD.ComplementoFechaPedimento, FD.ComplementoPedimento, isNull(FD.CuentaPredial,'') as CuentaPredial, isnull(FD.ExistenciaFinal,0) as ExistenciaFinal, " & _
                                                            "isnull(FD.idProductoSeries,'') as idProductoSeries, isnull(FD.idProductoLotes,'') as idProductoLotes, " & _
                                                            "isnull(FD.PorcientoIEPS,0) as PorcientoIEPS ,isnull(FD.DescImpLocalTrasladado,'') as DescImpLocalTrasladado ,isnull(P.ClaveProdServ,'') as ClaveProdServ ," & _
                                                            "isnull(FD.PorcientoIVA,0) as PorcientoIVA ,isnull(FD.PorcientoRetIVA,0) as PorcientoRetIVA ,isnull(FD.PorcientoISR,0) as PorcientoISR ,isnull(FD.Exento,0) as Exento ," & _
                                                            "isnull(FD.esPaquete,0) as esPaquete ," & _
                                                            "isnull(FD.SubTotalSinDescuentoDetalle,0) as SubTotalSinDescuentoDetalle ," & _
                                                            "isnull(FD.SubTotalConDescuentoDetalle,0) as SubTotalConDescuentoDetalle ," & _
                                                            "isnull(FD.TotalDetalle,0) as TotalDetalle ," & _
                                                            "isnull(FD.DescuentoDetalle,0) as DescuentoDetalle ," & _
                                                            "isnull(F.TipoComprobante,'I') as TipoComprobante" & _
                                                            " FROM FacturasDetalle FD," & _
                                                            " Productos P," & _
                                                            " Facturas F," & _
                                                            " UnidadMedida UM" & _
                                                            " Where FD.idFactura = @idFact" & _
                                                            " and F.idFactura=FD.idFactura" & _
                                                            " and FD.idProducto = P.idProducto" & _
                                                            " and P.idUnidadMedida=UM.idUnidadMedida "
                        ' The invoice id is passed as a parameter rather than joined into the SQL
                        ' text.
                        .Parameters.AddWithValue("@idFact", idFact)
                        .Connection = vConexionSQL
                        .Connection.Open()
                        Using vSqlDr As SqlDataReader = .ExecuteReader
                            While vSqlDr.Read

                                ' Quantity is read directly; the other values are declared here
                                ' and filled from the reader below.
                                Dim Cantidad As Double = vSqlDr.Item("Cantidad")
                                Dim ClaveProdServ As String
                                Dim CuentaPredial As String
                                Dim DescImpLocalTrasladado As String

                                Dim DescuentoDetalle As Double
                                Dim PrecioInicial As Double
                                Dim PrecioFinal As Double
                                Dim PorcentajeDescuento As Double
                                Dim TotalDetalle As Double
                                Dim TipoComprobante As String
                                Dim Exento As String
                                Dim esPaquete As String
                                Dim Observaciones As String
                                Dim IEPS As Double
                                Dim PorcientoIEPS As String
                                Dim SubTotalSinDescuentoDetalle As Double
                                Dim SubTotalConDescuentoDetalle As Double
                                Dim PorcientoIVA As String
                                Dim PorcientoRetIVA As String
                                Dim PorcientoISR As String
                                Dim ImporteIVA As Double
                                Dim RetIVA As Double
                                Dim ISR As Double
                                Dim UnidadMedida As String
                                Dim IMCD As Double
                                Dim ISSH As Double
                                Dim serie As String
                                Dim lote As String

                                PrecioInicial = vSqlDr.Item("PrecioInicial")
                                PrecioFinal = vSqlDr.Item("PrecioFinal")
                                SubTotalSinDescuentoDetalle = vSqlDr.Item("SubTotalSinDescuentoDetalle")
                                ' Starts at zero and is replaced by the normalised value from the
                                ' row just below.
                                PorcentajeDescuento = 0

                                TipoComprobante = vSqlDr.Item("TipoComprobante")

                                ' A stored discount above 1 is treated as a whole percentage and a
                                ' value of 1 or less as a fraction; 15 becomes 0.15 while 0.15
                                ' stays 0.15.
                                If CDbl(vSqlDr.Item("PorcentajeDescuento")) > 1 Then
                                    PorcentajeDescuento = CDbl(vSqlDr.Item("PorcentajeDescuento")) / 100
                                Else
                                    PorcentajeDescuento = vSqlDr.Item("PorcentajeDescuento")
                                End If

                                DescuentoDetalle = vSqlDr.Item("DescuentoDetalle")
                                ' A zero stored discount amount is rebuilt from the subtotal and
                                ' rate, rounded to cents; a 250.00 subtotal at 0.10 gives 25.00.
                                If DescuentoDetalle = 0 Then
                                    DescuentoDetalle = Math.Round(SubTotalSinDescuentoDetalle * PorcentajeDescuento, 2)
                                End If

                                IEPS = vSqlDr.Item("IEPS")
                                SubTotalConDescuentoDetalle = vSqlDr.Item("SubTotalConDescuentoDetalle")
                                ImporteIVA = vSqlDr.Item("ImporteIVA")
                                ISR = vSqlDr.Item("ISR")
                                IMCD = vSqlDr.Item("IMCD")
                                ISSH = vSqlDr.Item("ISSH")
                                RetIVA = vSqlDr.Item("RetIVA")
                                TotalDetalle = vSqlDr.Item("TotalDetalle")
                                UnidadMedida = vSqlDr.Item("UnidadMedida")

                                Observaciones = vSqlDr.Item("Observaciones")

                                CuentaPredial = vSqlDr.Item("CuentaPredial")
                                serie = vSqlDr.Item("idProductoSeries")
                                lote = vSqlDr.Item("idProductoLotes")

                                PorcientoIEPS = vSqlDr.Item("PorcientoIEPS")
                                PorcientoIVA = vSqlDr.Item("PorcientoIVA")

                                ' For income invoices the IVA rate is not taken from the stored
                                ' value but inferred from the amount: any non-zero IVA amount sets
                                ' 0.16, zero sets 0. The variable is a String, so it holds the
                                ' converted text of that number.
                                If TipoComprobante.Trim = ClassDatos.datos.TiposComprobante.Ingreso Then
                                    If ImporteIVA = 0 Then
                                        PorcientoIVA = 0
                                    Else
                                        PorcientoIVA = 16 / 100
                                    End If
                                End If

                                PorcientoRetIVA = vSqlDr.Item("PorcientoRetIVA")
                                PorcientoISR = vSqlDr.Item("PorcientoISR")
                                DescImpLocalTrasladado = vSqlDr.Item("DescImpLocalTrasladado")
                                ClaveProdServ = vSqlDr.Item("ClaveProdServ")
                                Exento = vSqlDr.Item("Exento")
                                esPaquete = vSqlDr.Item("esPaquete")

                                ' When the product has no product-service key, an error is shown
                                ' and a modal capture dialog opens while the reader is still open.
                                ' Whatever text is left in that dialog's key box becomes the key
                                ' used for this row.
                                If ClaveProdServ = "" Then
                                    ClassDatos.datos.ShowErrorMessage("Capture clave de productos y servicios.", DatosEmpresa.Nombre)

                                    Dim cFrmEdit As New frmCapturaClaveProdServ(vSqlDr.Item("idProducto"), vSqlDr.Item("Producto"))
                                    cFrmEdit.StartPosition = FormStartPosition.CenterScreen
                                    cFrmEdit.ShowDialog()
                                    ClaveProdServ = cFrmEdit.txtClaveProdServ.Text
                                    cFrmEdit = Nothing
                                End If

                                ' Values are passed in grid column order; the literal "" and "0"
                                ' entries fill columns this load does not populate.
                                With dgDetalle.Rows
                                    .Add(vSqlDr.Item("idProducto"),
                                               vSqlDr.Item("Identificador"),
                                               vSqlDr.Item("Modelo"),
                                               vSqlDr.Item("Producto"),
                                               Cantidad,
                                               PrecioInicial,
                                               PrecioFinal,
                                               PorcentajeDescuento,
                                               DescuentoDetalle,
                                               IEPS,
                                               SubTotalSinDescuentoDetalle,
                                               SubTotalConDescuentoDetalle,
                                               ImporteIVA,
                                               TotalDetalle,
                                               UnidadMedida,
                                               RetIVA,
                                               ISR,
                                               IMCD,
                                               ISSH,
                                               Observaciones,
                                               "",
                                               "",
                                               "",
                                               "",
                                               "",
                                               "",
                                                "",
                                                "",
                                               "0",
                                               "0",
                                               "",
                                               "",
                                               PorcientoIEPS, "",
                                               ClaveProdServ,
                                               PorcientoIVA,
                                               PorcientoRetIVA,
                                               PorcientoISR,
                                               Exento,
                                               "0",
                                                "",
                                                "",
                                                "1", "", "", "0", "", "0")
                                    ' Totals are recomputed after each appended row, so they
                                    ' always match the rows loaded so far.
                                    dgDetalle.PerformLayout()
                                    ActualizaTotalGas()
                                End With
                            End While
                            vSqlDr.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ' On failure only the message is shown; rows already appended stay in the grid.
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If vConexionSQL.State = ConnectionState.Open Then vConexionSQL.Close()
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' Lets the user change the quantity and price of the grid row numFila, then recalculates
    ''' taxes, discount and totals. The old row is removed and a rebuilt row is appended at the end
    ''' of the grid.
    ''' </summary>
    Private Sub editaArticulo(ByVal numFila As Integer)

        Dim vCantidad As Double
        Dim vPrecioInicial As Double
        Dim vPrecioFinal As Double
        Dim vidProducto As Integer
        Dim vPrecio As Double

        nuevaCantidad = 0
        nuevoPrecio = 0

        ' The product's current data is reloaded into arrDatosProducto through fnDatosProducto.
        ' The rebuilt row takes its identifier, model, description and unit from that data rather
        ' than from the old row.
        vCantidad = dgDetalle.Rows(numFila).Cells("clCantidad").Value

        vPrecioInicial = dgDetalle.Rows(numFila).Cells("clPrecioInicial").Value
        vPrecioFinal = dgDetalle.Rows(numFila).Cells("clPrecioFinal").Value
        vidProducto = dgDetalle.Rows(numFila).Cells("clidproducto").Value
        arrDatosProducto = fnDatosProducto(vidProducto)

        vPrecio = 0
        ' The dialog shows the pre-tax price when MostrarPreciosConImpuestos is 0 and the
        ' tax-inclusive price otherwise.
        If CDbl(ContaConfiguracion.MostrarPreciosConImpuestos) = 0 Then
            vPrecio = vPrecioInicial
        Else
            vPrecio = vPrecioFinal
        End If

        Dim cFrmEdit As New frmEditarArticulo33(vCantidad, vPrecio)
        cFrmEdit.StartPosition = FormStartPosition.CenterScreen
        cFrmEdit.ShowDialog()

        ' Changes are applied only when EditarArticulo is True after the dialog closes; otherwise
        ' the row is left as it was.
        If EditarArticulo = True Then

            If nuevaCantidad <> vCantidad Then
                vCantidad = nuevaCantidad
            End If
            If nuevoPrecio <> vPrecioInicial Then
                vPrecioInicial = nuevoPrecio
            End If

            'Si el producto no es paquete se reviza si existen existencias suficientes.

            If vidPedido = 0 And TipoComprobante <> "egreso" And arrDatosProducto(16) = "1" And CType(arrDatosProducto(9), Double) - vCantidad < 0 And CType(ContaConfiguracion.PermiteVentaNegativos, Double) = 0 Then
                ' Reached only when no order is linked, the type is not egreso, product field 16
                ' is "1", stock field 9 minus the new quantity is negative and
                ' PermiteVentaNegativos is 0. For example, stock 3 and quantity 5 gives -2, and
                ' the edit is abandoned.
                If MessageBox.Show("No hay existencia suficiente. No es posible hacer la venta.", "Control de existencias.") Then
                    Exit Sub
                End If
            End If
            '1 revisar si el producto contiene impuestos

            Dim vIEPS As Double = Math.Round(CDbl(dgDetalle.Rows(numFila).Cells("clPorcientoIEPS").Value), 6)
            ' Rates come from the row's percentage columns, rounded to six places. vISR is read
            ' from the retained-IVA column and vRetencion from the ISR column, and IMCD is fixed
            ' at zero in this calculation.
            Dim vIVA As Double = Math.Round(CDbl(dgDetalle.Rows(numFila).Cells("clPorcientoIVA").Value), 6)
            Dim vISR As Double = Math.Round(CDbl(dgDetalle.Rows(numFila).Cells("clPorcientoRetIVA").Value), 6)
            Dim vRetencion As Double = Math.Round(CDbl(dgDetalle.Rows(numFila).Cells("clPorcientoISR").Value), 6)
            Dim vIMCD As Double = 0

            ' Transferred taxes (IEPS plus IVA) and withheld amounts are summed separately so the
            ' price factor can add one and subtract the other.
            Dim vSumaImpuestos As Double = Math.Round(vIEPS + vIVA, 6)
            Dim vSumaRetencion As Double = Math.Round(vISR + vRetencion + vIMCD, 6)

            If CDbl(ContaConfiguracion.MostrarPreciosConImpuestos) = 0 Then
                ' When prices are entered without taxes, the new price is grossed up by 1 +
                ' transferred − withheld + IVA·IEPS, because IVA also applies to the IEPS amount.
                ' With IVA 0.16, IEPS 0.08 and no withholding the factor is 1.2528, so 100 becomes
                ' 125.28.
                nuevoPrecio = Math.Round(nuevoPrecio * (1 + vSumaImpuestos - vSumaRetencion + vIVA * vIEPS), 6)
            End If
            '2 revisar si el producto tiene descuento
            Dim vPorcentajeDescuento As Double = CDbl(dgDetalle.Rows(numFila).Cells("clPorcentajeDescuento").Value)
            Dim vCantidadNueva As Double = CDbl(nuevaCantidad)

            Dim vprecioUnitarioNuevo As Double = Math.Round(nuevoPrecio, 6)
            ' The discount is applied to the gross unit price; 125.28 at 0.10 gives 112.752.
            Dim vprecioConDescuento As Double = Math.Round(vprecioUnitarioNuevo - (vprecioUnitarioNuevo * vPorcentajeDescuento), 6)
            ' Dividing by the same factor recovers the net unit price; 125.28 / 1.2528 = 100.
            Dim vPrecioInicialCalculo As Double = Math.Round(vprecioUnitarioNuevo / (1 + vSumaImpuestos - vSumaRetencion + vIVA * vIEPS), 6)
            ' Quantity uses vCantidad, which already holds the edited quantity; with 2 units the
            ' gross subtotal is 250.56.
            Dim vSubTotalSinDescuento As Double = Math.Round(vCantidad * vprecioUnitarioNuevo, 6)
            Dim vSubTotalConDescuento As Double = Math.Round(vCantidad * vprecioConDescuento, 6)
            ' The net amount before discount, in cents: 250.56 / 1.2528 = 200.00.
            Dim vImporteSinIva As Double = Math.Round(vSubTotalSinDescuento / (1 + vSumaImpuestos - vSumaRetencion + vIVA * vIEPS), 2)
            ' The net amount after discount, left unrounded for the tax lines: 2 × 112.752 =
            ' 225.504, and / 1.2528 = 180.
            Dim vSubTotalSinDescuentoSinIva As Double = vSubTotalConDescuento / (1 + vSumaImpuestos - vSumaRetencion + vIVA * vIEPS)
            ' Taxes are computed on the discounted net base. IEPS is 180 × 0.08 = 14.40, and IVA
            ' is charged on both the base and the IEPS: 180 × 0.16 + 14.40 × 0.16 = 31.104.
            Dim vIepsCalculo As Double = vSubTotalSinDescuentoSinIva * vIEPS
            Dim vIvaCalculo As Double = vSubTotalSinDescuentoSinIva * vIVA + vIepsCalculo * vIVA
            Dim vRetencionIvaCalculo As Double = vSubTotalSinDescuentoSinIva * vISR
            Dim vRetencionCalculo As Double = vSubTotalSinDescuentoSinIva * vRetencion
            Dim vIMCDCalculo As Double = vSubTotalSinDescuentoSinIva * vIMCD
            ' The discount amount is the difference between the two net amounts: 200.00 − 180.00 =
            ' 20.00. It is forced to zero when the row has no discount rate.
            Dim vImporteDescuento As Double = Math.Round(vImporteSinIva, 2) - Math.Round(vSubTotalSinDescuentoSinIva, 2)
            If vPorcentajeDescuento = 0 Then
                vImporteDescuento = 0
            End If

            ' The line total is rebuilt from the cent-rounded parts, so it equals the sum of the
            ' displayed values: 180.00 + 31.10 + 14.40 = 225.50.
            vSubTotalConDescuento = Math.Round(vSubTotalSinDescuentoSinIva, 2) + Math.Round(vIvaCalculo, 2) + Math.Round(vIepsCalculo, 2) - Math.Round(vRetencionIvaCalculo, 2) - Math.Round(vRetencionCalculo, 2) - Math.Round(vIMCDCalculo, 2)

            ' Because Rows.Add appends, the rebuilt row ends up last in the grid rather than in
            ' its old position.
            dgDetalle.Rows.RemoveAt(numFila)
            ' agregamos el producto al dataGrid
            With dgDetalle.Rows
                ' Arguments follow grid column order. The computed amounts are rounded to cents,
                ' the rates are kept at six places, and the local-tax description is taken from
                ' txtDescripcionImpuestoLocal.
                .Add(arrDatosProducto(0), _
                    arrDatosProducto(2), _
                    arrDatosProducto(12), _
                    arrDatosProducto(3), _
                           vCantidad, _
                           vPrecioInicialCalculo, _
                           vprecioUnitarioNuevo, _
                           vPorcentajeDescuento, _
                           Math.Round(vImporteDescuento, 2), _
                           Math.Round(vIepsCalculo, 2), _
                           Math.Round(vImporteSinIva, 2), _
                           Math.Round(vSubTotalSinDescuentoSinIva, 2), _
                           Math.Round(vIvaCalculo, 2), _
                           Math.Round(vSubTotalConDescuento, 2), _
                           arrDatosProducto(7), _
                          Math.Round(vRetencionIvaCalculo, 2), _
                          Math.Round(vRetencionCalculo, 2), _
                          Math.Round(vIMCDCalculo, 2), _
                          "0", _
                          "", _
                          "",
                          "",
                          "",
                           "",
                           "",
                           "",
                           "",
                            "",
                            "",
                            0, _
                           "", _
                            "", _
                            vIEPS, txtDescripcionImpuestoLocal.Text, arrDatosProducto(24), _
                            vIVA, _
                            vISR, _
                            vRetencion _
                    , arrDatosProducto(26), arrDatosProducto(20), _
                    "", _
                    "", _
                    "1", "", "", "0", "", arrDatosProducto(28))

                'Actualizamos el total de la factura
                ActualizaTotal()
            End With

        End If

    End Sub

    ''' <summary>
    ''' Moves the dragged row to the row under the drop point; a drop outside any row does nothing.
    ''' </summary>
    Private Sub Grid_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles dgDetalle.DragDrop
        ' Drag coordinates are screen-based, so they are converted to grid client coordinates
        ' before hit-testing.
        Dim clientPoint As Point = dgDetalle.PointToClient(New Point(e.X, e.Y))
        rowIndexOfItemUnderMouseToDrop = Me.dgDetalle.HitTest(clientPoint.X, clientPoint.Y).RowIndex
        ' If the drag operation was a move then remove and insert the row.
        If rowIndexOfItemUnderMouseToDrop = -1 Then
            Exit Sub
        End If
        If e.Effect = DragDropEffects.Move Then
            ' Only rows whose clespaquete is 0 are moved; package rows keep their place.
            If CDbl(Me.dgDetalle.Rows(rowIndexFromMouseDown).Cells("clespaquete").Value) = 0 Then
                Dim rowToMove As DataGridViewRow = TryCast(e.Data.GetData(GetType(DataGridViewRow)), DataGridViewRow)
                Me.dgDetalle.Rows.RemoveAt(rowIndexFromMouseDown)
                Me.dgDetalle.Rows.Insert(rowIndexOfItemUnderMouseToDrop, rowToMove)
            End If
        End If
    End Sub

    Private Sub Grid_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles dgDetalle.DragOver
        ' Every drag over the grid is accepted as a move, which the drop handler requires before
        ' it reorders rows.
        e.Effect = DragDropEffects.Move
    End Sub

    Private Sub Grid_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgDetalle.MouseMove

        ' A drag starts only while the left button is held, a source row is recorded, and the
        ' pointer has left dragBoxFromMouseDown.
        If e.Button = MouseButtons.Left Then
            ' If the mouse moves outside the rectangle, start the drag.
            If rowIndexFromMouseDown = -1 Then
                Exit Sub
            End If

            Try
                If dragBoxFromMouseDown <> Rectangle.Empty AndAlso Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                    ' Proceed with the drag and drop, passing in the list item.
                    Dim dropEffect As DragDropEffects = sender.DoDragDrop(dgDetalle.Rows(rowIndexFromMouseDown), DragDropEffects.Move)
                End If
            Catch ex As Exception
                ' Any exception from starting the drag is discarded, so a failed drag leaves the
                ' grid unchanged.
                ex.Data.Clear()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The grid is made editable as a whole when one of four columns is clicked: identifier,
    ''' property account or contract start or end date. Header clicks (negative indexes) are
    ''' ignored.
    ''' </summary>
    Private Sub dgDetalle_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If dgDetalle.Columns(e.ColumnIndex).Name = "clIdentificador" Then
            If e.RowIndex >= 0 Then
                dgDetalle.ReadOnly = False
            End If
        End If

        If dgDetalle.Columns(e.ColumnIndex).Name = "clPredial" Then
            If e.RowIndex >= 0 Then
                Dim rownum As Integer = e.RowIndex
                dgDetalle.ReadOnly = False
            End If

        End If

        If dgDetalle.Columns(e.ColumnIndex).Name = "clFechaInicialContrato" Then
            If e.RowIndex >= 0 Then
                dgDetalle.ReadOnly = False
            End If

        End If

        If dgDetalle.Columns(e.ColumnIndex).Name = "clFechaFinalContrato" Then
            If e.RowIndex >= 0 Then
                dgDetalle.ReadOnly = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Restores read-only mode when leaving any of the four editable columns. For the
    ''' property-account column it first copies the cell value into vCuentaPredial.
    ''' </summary>
    Private Sub dgDetalle_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellLeave
        If dgDetalle.Columns(e.ColumnIndex).Name = "clPredial" Then

            If e.RowIndex >= 0 Then
                Dim rownum As Integer = e.RowIndex
                vCuentaPredial = sender.Rows(rownum).Cells("clPredial").Value
                dgDetalle.ReadOnly = True
            End If

        End If
        If dgDetalle.Columns(e.ColumnIndex).Name = "clIdentificador" Then
            If e.RowIndex >= 0 Then
                dgDetalle.ReadOnly = True
            End If
        End If

        If dgDetalle.Columns(e.ColumnIndex).Name = "clFechaInicialContrato" Then
            If e.RowIndex >= 0 Then
                dgDetalle.ReadOnly = True
            End If
        End If

        If dgDetalle.Columns(e.ColumnIndex).Name = "clFechaFinalContrato" Then
            If e.RowIndex >= 0 Then
                dgDetalle.ReadOnly = True
            End If
        End If
    End Sub

    Private Sub btnCalculadora_Click(sender As Object, e As EventArgs) Handles btnCalculadora.Click
        ' Starts the process whose path or name is held in MyApp.
        System.Diagnostics.Process.Start(MyApp)
    End Sub

    Private Sub lnkPrecio_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPrecio.LinkClicked
        ' Opens the price list for the current product and the client's field 20 only when a
        ' product id is loaded. After the list closes, the form is disposed, a collection is
        ' forced and focus returns to the price box.
        If arrDatosProducto(0) <> "" Then
            Dim cFrmEdit As New frmListaPrecios(arrDatosProducto(0), CInt(arrDatosCliente(20)))
            cFrmEdit.StartPosition = FormStartPosition.CenterScreen
            cFrmEdit.ShowDialog()
            cFrmEdit.Dispose()
            cFrmEdit = Nothing
            GC.Collect()
            txtPrecio.Focus()
        End If
    End Sub


    Private Sub btnDonativos_Click(sender As Object, e As EventArgs) Handles btnComplementos.Click
        ' Opens the complements dialog for the current invoice id and its voucher type, then
        ' disposes it once closed.
        Dim cfrmDonativos As New frmComplementos33(txtidFactura.Text, TipoComprobante33)
        cfrmDonativos.StartPosition = FormStartPosition.CenterScreen
        cfrmDonativos.ShowDialog()
        cfrmDonativos.Dispose()
        cfrmDonativos = Nothing
        GC.Collect()
    End Sub


    Private Sub txtDescripcionImpuestoLocal_Leave(sender As Object, e As EventArgs) Handles txtDescripcionImpuestoLocal.Leave
        ' Mirrors the local-tax description into the retained local-tax label with a trailing
        ' colon.
        lblDescImpLocRet.Text = txtDescripcionImpuestoLocal.Text + ":"
    End Sub

    Private Sub txtIMCD_Leave(sender As Object, e As EventArgs) Handles txtIMCD.Leave

    End Sub

    ''' <summary>
    ''' When an IEPS rate above zero is present, derives the IEPS amount from a tax-inclusive price.
    ''' The net price is found by dividing by 1 + IEPS + IVA + IEPS·IVA, then multiplied by the IEPS
    ''' rate. A price of 125.28 with IVA 16 and IEPS 8 gives a net price of 100 and an IEPS of 8.00.
    ''' </summary>
    Private Sub txtPrecio_TextChanged(sender As Object, e As EventArgs) Handles txtPrecio.TextChanged
        If txtPorcientoIEPS.Text <> "" And txtPrecio.Text <> "" Then
            If CDbl(txtPorcientoIEPS.Text) > 0 Then
                Dim vPrecio As Double = CDbl(txtPrecio.Text)
                Dim vIVA As Double = CDbl(txtIVA.Text) / 100
                Dim vIEPSpv As Double = CDbl(txtPorcientoIEPS.Text) / 100
                Dim vIEPS As Double = 0
                Dim PrecioSiva As Double = 0
                PrecioSiva = vPrecio / (1 + vIEPSpv + vIVA + vIEPSpv * vIVA)
                vIEPS = PrecioSiva * vIEPSpv
                txtIEPS.Text = Math.Round(vIEPS, 2)
            End If
        End If
    End Sub

    Private Sub btnAddendas_Click(sender As Object, e As EventArgs) Handles btnAddendas.Click
        ' Opens the addenda dialog for the current invoice id.
        Dim cfrmAddendas As New frmAddendas33(txtidFactura.Text)
        cfrmAddendas.StartPosition = FormStartPosition.CenterScreen
        cfrmAddendas.ShowDialog()
    End Sub

    Private Sub btnCFDiRelacionados_Click(sender As Object, e As EventArgs) Handles btnCFDiRelacionados.Click

        ' Passes the invoice id, the trimmed relation type and the voucher type to the
        ' related-CFDI dialog.
        Dim cFrmCfdiRelacionados As New frmCFDiRelacionados33(txtidFactura.Text, txtTipoRelacion.Text.Trim, TipoComprobante33)
        cFrmCfdiRelacionados.StartPosition = FormStartPosition.CenterScreen
        cFrmCfdiRelacionados.ShowDialog()


    End Sub

    Private Sub txtPorcentajeDescuento_Leave(sender As Object, e As EventArgs) Handles txtPorcentajeDescuento.Leave
        ' An empty discount box is set to "0.00" before SoloPorcientos runs, so that routine
        ' always receives a value.
        If String.IsNullOrEmpty(sender.text) Then
            sender.text = "0.00"
        End If
        SoloPorcientos(sender)
    End Sub
End Class
