' Reads product, customer and currency rows from SQL Server into fixed-size string arrays and
' copies chosen values into the quotation form's controls. The customer search stores
' fnDatosCliente's result in arrDatosCliente. Its slot 20 later picks which price column
' fnDatosProducto uses, and its discount becomes that method's fallback, so a customer should be
' loaded before a product is looked up. The Load handler fills the combo boxes before calling
' fnDatosMoneda, and ActualizaTotal later spells the grid total in words with that currency's
' description and abbreviation. Every lookup catches its own exceptions and returns an array
' instead of throwing.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource


Partial Public Class frmCotizaciones
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Returns a 61-slot array for an active product whose id is idProd, limited to the warehouse
    ''' chosen in cbAlmacen unless that value is 0. As side effects it fills the product name,
    ''' discount, price, IVA and IEPS boxes. If no row matches, every slot is "".
    ''' </summary>
    Private Function fnDatosProducto(ByVal idProd As Integer) As String()
        ' Slots 17-19, 27 and 50-60 are never assigned below, so they stay "" for callers.
        Dim arrProd(60) As String
        Using conn As New SqlConnection(StringConection)
            Try
                ' Pre-blanking lets callers test for "" instead of Nothing, both when the row is
                ' missing and for the unused slots.
                For j = 0 To 60
                    arrProd(j) = ""
                Next

                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        ' The isnull wrappers give 0 or '' for missing prices, stock and text. A
                        ' negative AplicaIVA comes back as AplicaIVA 0 plus Exento 1. Only rows
                        ' whose Estatus is 'A' or null qualify, and @idAlmacen = 0 turns off the
                        ' warehouse filter.
                        .CommandText = "Select idProducto,P.idEmpresa,Identificador,Producto,Precio,isnull(PrecioMayorista,0) as PrecioMayorista,isnull(P.Precio3,0) as Precio3,isnull(P.Precio4,0) as Precio4,isnull(P.Precio5,0) as Precio5,idTipoProducto,P.idUnidadMedida ,isnull(UM.CLaveUnidadMedida,'') + '|' + isnull(UM.UnidadMedida,'') as UnidadMedida ,isnull(Existencia,0) as Existencia, " _
                                      & "isnull(IEPS,0) as IEPS, " _
                                      & "CASE WHEN AplicaIVA < 0 THEN 0 ELSE AplicaIva END as AplicaIVA , " _
                                      & "isnull(Modelo,'') as Modelo , " _
                                      & "dbo.fnControlInventario(P.idProducto) as ControlaInventario, " _
                                      & "isnull(P.Minimo,0) as Minimo,isnull(P.Maximo,0) as Maximo, " _
                                      & "dbo.fnPorImporte(P.idProducto) as PorImporte, " _
                                      & "dbo.fnProductoTienePaquete(idProducto) as TienePaquete, " _
                                      & "dbo.fnProductoTieneSerie(idProducto) as TieneSerie, " _
                                      & "isnull(P.PorcientoIEPS,0) as PorcientoIEPS, " _
                                      & " dbo.fnProductoTieneLote(idProducto) as TieneLote, " _
                                      & "isnull(P.ClaveProdServ,'') as ClaveProdServ, " _
                                      & "isnull(P.PorcentajeDescuento,0) as PorcentajeDescuento, " _
                                      & "CASE WHEN AplicaIVA < 0 THEN 1 ELSE 0 END as Exento,isnull(UM.Estatus,'I') as EstatusUM, " & _
                                      "  isnull(P.PrecioCompra,0) as PrecioCompra, isnull(P.Precio6,0) as Precio6,isnull(P.Precio7,0) as Precio7,isnull(P.Precio8,0) as Precio8,isnull(P.Precio9,0) as Precio9, isnull(P.Precio10,0) as Precio10," & _
                                       "isnull(P.Precio11,0) as Precio11,isnull(P.Precio12,0) as Precio12,isnull(P.Precio13,0) as Precio13, isnull(P.Precio14,0) as Precio14,isnull(P.Precio15,0) as Precio15,isnull(P.Precio16,0) as Precio16," & _
                                       "isnull(P.Precio17,0) as Precio17, isnull(P.Precio18,0) as Precio18,isnull(P.Precio19,0) as Precio19,isnull(P.Precio20,0) as Precio20, isnull(P.TienePredial,0) as TienePredial, dbo.fnProductoTienePromocion(idProducto) as TienePromocion, " & _
                                       "dbo.fnProductoTienePresentacion(idProducto) as TienePresentacion, isNull(P.Pedimento,'') as Pedimento, isnull(P.Producto2,'') as Producto2" & _
                                       " FROM Productos P Left outer join UnidadMedida UM On P.idUnidadMedida = UM.idUnidadMedida" _
                                       & " left outer JOIN Almacenes A  with (NOLOCK) on A.idAlmacen=P.idAlmacen" _
                                       & " WHERE idProducto = @idProd " _
                                       & " and isNull(P.Estatus,'A') = 'A'" _
                                       & " And (isnull(P.idAlmacen,0) = @idAlmacen or @idAlmacen=0) "

                        .Parameters.AddWithValue("@idProd", idProd)
                        ' AddWithValue takes whatever object cbAlmacen.SelectedValue holds, so the
                        ' parameter type follows the combo's bound value.
                        .Parameters.AddWithValue("@idAlmacen", cbAlmacen.SelectedValue)
                        .Connection = conn
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader
                            ' Only the first row is read; HasRows false leaves the array blank and
                            ' the controls untouched.
                            dr.Read()
                            If dr.HasRows = True Then
                                ' Each field is converted to String implicitly. A null in a column
                                ' the query doesn't wrap in isnull (for example Producto or
                                ' Precio) can't convert, so it jumps to the catch, which blanks
                                ' the whole array.
                                arrProd(0) = dr("idProducto")
                                arrProd(1) = dr("idEmpresa")
                                arrProd(2) = dr("Identificador")
                                arrProd(3) = dr("Producto")
                                arrProd(4) = dr("Precio")
                                arrProd(5) = dr("idTipoProducto")
                                arrProd(6) = dr("idUnidadMedida")
                                arrProd(7) = dr("UnidadMedida")
                                arrProd(8) = dr("PrecioMayorista")
                                arrProd(9) = dr("Existencia")
                                arrProd(10) = dr("IEPS")
                                arrProd(11) = dr("AplicaIVA")
                                arrProd(12) = dr("Modelo")
                                arrProd(13) = dr("Precio3")
                                arrProd(14) = dr("Precio4")
                                arrProd(15) = dr("Precio5")
                                ' Cost goes into slot 16 and again into slot 28. Slot 16 later
                                ' gets IVA added, while slot 28 keeps the cost as stored.
                                arrProd(16) = dr("PrecioCompra")
                                arrProd(20) = dr("TienePaquete")
                                arrProd(21) = dr("TieneSerie")
                                arrProd(22) = dr("PorcientoIEPS")
                                arrProd(23) = dr("TieneLote")
                                arrProd(24) = dr("ClaveProdServ")
                                arrProd(25) = dr("PorcentajeDescuento")
                                arrProd(26) = dr("Exento")
                                arrProd(28) = dr("PrecioCompra")

                                arrProd(29) = dr("Precio6")
                                arrProd(30) = dr("Precio7")
                                arrProd(31) = dr("Precio8")
                                arrProd(32) = dr("Precio9")
                                arrProd(33) = dr("Precio10")
                                arrProd(34) = dr("Precio11")
                                arrProd(35) = dr("Precio12")
                                arrProd(36) = dr("Precio13")
                                arrProd(37) = dr("Precio14")
                                arrProd(38) = dr("Precio15")
                                arrProd(39) = dr("Precio16")
                                arrProd(40) = dr("Precio17")
                                arrProd(41) = dr("Precio18")
                                arrProd(42) = dr("Precio19")
                                arrProd(43) = dr("Precio20")
                                arrProd(44) = dr("TienePredial")
                                arrProd(45) = dr("TienePromocion")
                                arrProd(46) = dr("TienePresentacion")
                                arrProd(47) = "1"
                                arrProd(48) = dr("Pedimento")
                                arrProd(49) = dr("Producto2")

                                lblNombreProducto.Text = arrProd(3)

                                ' A nonzero product discount of at most 100 wins. Zero or anything
                                ' above 100 falls back to the customer discount that
                                ' fnDatosCliente put in txtDescuento. For example, 15 gives 15,
                                ' while 0 or 150 gives the customer's value.
                                If arrProd(25) <> 0 Then

                                    If arrProd(25) > 100 Then
                                        txtPorcentajeDescuento.Text = txtDescuento.Text
                                    Else
                                        txtPorcentajeDescuento.Text = arrProd(25)
                                    End If

                                Else
                                    txtPorcentajeDescuento.Text = txtDescuento.Text
                                End If

                                Dim ivaProducto As Double
                                Dim precioP As Double = 0.0

                                ' arrDatosCliente(20) holds the customer's isMayorista value and
                                ' acts as a price-level selector. "0" picks Precio, "1"
                                ' PrecioMayorista, "2"-"4" Precio3-Precio5, and "5"-"19"
                                ' Precio6-Precio20 (slots 29-43). Any other text, including "",
                                ' leaves precioP at 0.
                                If arrDatosCliente(20) = "0" Then precioP = arrProd(4)
                                If arrDatosCliente(20) = "1" Then precioP = arrProd(8)
                                If arrDatosCliente(20) = "2" Then precioP = arrProd(13)
                                If arrDatosCliente(20) = "3" Then precioP = arrProd(14)
                                If arrDatosCliente(20) = "4" Then precioP = arrProd(15)
                                If arrDatosCliente(20) = "5" Then precioP = arrProd(29)
                                If arrDatosCliente(20) = "6" Then precioP = arrProd(30)
                                If arrDatosCliente(20) = "7" Then precioP = arrProd(31)
                                If arrDatosCliente(20) = "8" Then precioP = arrProd(32)
                                If arrDatosCliente(20) = "9" Then precioP = arrProd(33)
                                If arrDatosCliente(20) = "10" Then precioP = arrProd(34)
                                If arrDatosCliente(20) = "11" Then precioP = arrProd(35)
                                If arrDatosCliente(20) = "12" Then precioP = arrProd(36)
                                If arrDatosCliente(20) = "13" Then precioP = arrProd(37)
                                If arrDatosCliente(20) = "14" Then precioP = arrProd(38)
                                If arrDatosCliente(20) = "15" Then precioP = arrProd(39)
                                If arrDatosCliente(20) = "16" Then precioP = arrProd(40)
                                If arrDatosCliente(20) = "17" Then precioP = arrProd(41)
                                If arrDatosCliente(20) = "18" Then precioP = arrProd(42)
                                If arrDatosCliente(20) = "19" Then precioP = arrProd(43)

                                '//TASA IVA                
                                Dim TasaIVA As Double = (CDbl(DatosEmpresaImpuestos.IVA) * CInt(arrProd(11))) / 100

                                ' TasaIVA is the company IVA percent times AplicaIVA over 100.
                                ' With IVA 16 and AplicaIVA 1 it is 0.16; with AplicaIVA 0, exempt
                                ' rows included, it is 0. importeIva is the price times that rate.
                                Dim importeIva As Double = precioP * TasaIVA
                                ' IEPS is handled as a fixed amount that carries IVA itself, so an
                                ' IEPS of 2 at rate 0.16 becomes 2.32.
                                Dim importeIeps As Double = arrProd(10) + (arrProd(10) * TasaIVA)

                                ' Only when prices are configured to show taxes does the price
                                ' absorb them. For example, 100 + 16 + 2.32 = 118.32, rounded to 2
                                ' decimals. Otherwise the net price is kept.
                                If ContaConfiguracion.MostrarPreciosConImpuestos = "1" Then
                                    precioP = Math.Round(precioP + importeIva + importeIeps, 2)
                                End If


                                txtPrecio.Text = precioP
                                ' Overwrites slot 4 so callers get the price shown to the user
                                ' (level-selected and maybe tax-inclusive), not the raw Precio
                                ' column.
                                arrProd(4) = precioP
                                ' txtIVA holds a percent (e.g. 16, or 0 when IVA doesn't apply),
                                ' and the next cost step reads it back from the box.
                                txtIVA.Text = CDbl(DatosEmpresaImpuestos.IVA) * CInt(arrProd(11))
                                txtIEPS.Text = arrProd(10)
                                txtPorcientoIEPS.Text = arrProd(22)

                                ' Adds IVA to the cost in slot 16 using that percent: a cost of 50
                                ' at 16 becomes 58. Slot 28 still holds 50.
                                ivaProducto = ((CDbl(arrProd(16)) * (CDbl(txtIVA.Text) / 100)))
                                arrProd(16) = CDbl(arrProd(16)) + ivaProducto

                            End If
                        End Using

                    End With
                End Using
            Catch ex As Exception
                ' Any failure blanks all 61 slots, but controls already written before the failure
                ' keep their new values.
                For j = 0 To 60
                    arrProd(j) = ""
                Next
            Finally
                If conn.State = ConnectionState.Open Then conn.Close()
            End Try

            ' Returning inside the Using still disposes the connection after the array is handed
            ' back.
            Return arrProd
        End Using
    End Function



    ''' <summary>
    ''' Runs SPBuscarClienteXID for idCli and returns a 33-slot array; slot 26 is never assigned and
    ''' stays "". It also sets the customer name, the discount box and the channel combo.
    ''' </summary>
    Function fnDatosCliente(ByVal idCli As String) As String()
        Dim arrCte(32) As String
        Using conn As New SqlConnection(StringConection)
            Try


                For j = 0 To 32
                    arrCte(j) = ""
                Next

                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of 0 makes ADO.NET wait for the procedure without limit.
                        .CommandTimeout = 0
                        .CommandText = "SPBuscarClienteXID"
                        .Parameters.AddWithValue("@idCli", idCli)
                        .Connection = conn
                        If .Connection.State = ConnectionState.Closed Then
                            .Connection.Open()
                        End If
                        Using dr As SqlDataReader = .ExecuteReader
                            dr.Read()
                            If dr.HasRows = True Then
                                ' The catch is empty, so an error partway through returns the
                                ' slots read so far while the rest stay "". A missing row returns
                                ' all blanks.
                                arrCte(0) = dr("idCliente")
                                arrCte(1) = dr("idEmpresa")
                                arrCte(2) = dr("CodigoCliente")
                                arrCte(3) = dr("Nombre")
                                arrCte(4) = dr("RFC")
                                arrCte(5) = dr("Calle")
                                arrCte(6) = dr("NumeroExterior")
                                arrCte(7) = dr("NumeroInterior")
                                arrCte(8) = dr("Colonia")
                                arrCte(9) = dr("Localidad")
                                arrCte(10) = dr("Referencia")
                                arrCte(11) = dr("Municipio")
                                arrCte(12) = dr("Estado")
                                arrCte(13) = dr("Pais")
                                arrCte(14) = dr("CodigoPostal")
                                arrCte(15) = dr("Contacto")
                                arrCte(16) = dr("Telefonos")
                                arrCte(17) = dr("email")
                                arrCte(18) = dr("PaginaWeb")
                                arrCte(19) = dr("NumCtaPago")
                                ' This is the selector fnDatosProducto compares against "0"-"19"
                                ' to pick a price column.
                                arrCte(20) = dr("isMayorista")
                                arrCte(21) = dr("Saldo")

                                arrCte(22) = dr("LimiteCredito")
                                arrCte(23) = dr("PorcentajeDescuento")

                                arrCte(24) = dr("ClaveEstado")
                                arrCte(25) = dr("ClavePais")

                                arrCte(27) = dr("idFormaPago")
                                arrCte(28) = dr("idMetodoPago")
                                arrCte(29) = dr("idCondicionesPago")

                                arrCte(30) = dr("usoCFDi")
                                arrCte(31) = dr("idComisionista")
                                arrCte(32) = dr("idCanal")


                                txtNombreCliente.Text = arrCte(3)
                                ' txtDescuento becomes the fallback discount for products whose
                                ' own percentage is 0 or above 100.
                                txtDescuento.Text = arrCte(23)


                                ' Selects the customer's channel in cbCanal by value.
                                cbCanal.SelectedValue = arrCte(32)

                            End If
                        End Using

                    End With
                End Using
            Catch ex As Exception
            Finally
                If conn.State = ConnectionState.Open Then conn.Close()
            End Try
            Return arrCte
        End Using
    End Function


    ''' <summary>
    ''' Sums each grid row's tax, subtotal, discount, total and cost cells into the summary boxes,
    ''' then writes the total in words. Under CDbl an empty (Nothing) cell counts as 0, and a cell
    ''' with non-numeric text throws.
    ''' </summary>
    Private Sub ActualizaTotal()
        Dim STotal As Double = 0.0
        Dim Descuento As Double = 0.0
        Dim SubTotalConDesc As Double = 0.0
        Dim IVA As Double = 0.0
        Dim Total As Double = 0.0
        Dim TotalCosto As Double = 0.0
        Dim TotalIEPS As Double = 0.0

        For r = 0 To dgDetalle.Rows.Count - 1
            TotalIEPS += CDbl(dgDetalle.Rows(r).Cells("clIEPS").Value)
            '' CALCULA DESCUENTO  
            STotal += CDbl(dgDetalle.Rows(r).Cells("clSubTotalSinDesc").Value)
            Descuento += CDbl(dgDetalle.Rows(r).Cells("clDescuento").Value)
            SubTotalConDesc += CDbl(dgDetalle.Rows(r).Cells("clSubTotalConDesc").Value)
            IVA += CDbl(dgDetalle.Rows(r).Cells("clIVA").Value)
            Total += CDbl(dgDetalle.Rows(r).Cells("clTotal").Value)
            TotalCosto += CDbl(dgDetalle.Rows(r).Cells("clPrecioCompra").Value)
        Next

        Dim aSTot As Double = 0.0
        Dim aDesc As Double = 0.0
        Dim aSDesc As Double = 0.0
        Dim aIVA As Double = 0.0
        Dim aTOT As Double = 0.0
        Dim aTotCosto As Double = 0.0
        Dim aIEPS As Double = 0.0

        ' Intermediate sums keep 6 decimals, while total and cost are rounded to 2. Format "c"
        ' then shows each value with the culture's currency decimals.
        aSTot = Math.Round(STotal, 6)
        aDesc = Math.Round(Descuento, 6)
        aSDesc = Math.Round(SubTotalConDesc, 6)
        aIVA = Math.Round(IVA, 6)
        aTOT = Math.Round(Total, 2)
        aTotCosto = Math.Round(TotalCosto, 2)
        aIEPS = Math.Round(TotalIEPS, 6)


        txtSubTotalSinDesc.Text = Format(aSTot, "c")
        txtTotalDescuento.Text = Format(aDesc, "c")
        txtSubTotalConDesc.Text = Format(aSDesc, "c")
        txtTotalIVA.Text = Format(aIVA, "c")
        txtTotal.Text = Format(aTOT, "c")
        txtCosto.Text = Format(aTotCosto, "c")
        txtTotalIEPS.Text = Format(aIEPS, "c")


        Dim convertidor As New Numalet
        ' The "00/100" mask and the separator use arrMoneda from fnDatosMoneda, so that array must
        ' be filled before this runs.
        convertidor.MascaraSalidaDecimal = "00/100 " & arrMoneda(2)
        convertidor.SeparadorDecimalSalida = arrMoneda(1) & " "
        ' The total is parsed back from its formatted text by stripping "$" and ",". For example,
        ' "$1,234.50" becomes 1234.5. This depends on the current culture formatting currency with
        ' those symbols.
        lblCantidadLetras.Text = convertidor.ToCustomCardinal(CDbl(txtTotal.Text.Replace("$", "").Replace(",", ""))).ToUpper


    End Sub

    ''' <summary>
    ''' Returns the currency id, description and abbreviation in slots 0-2, or "" in those slots
    ''' when there is no row or an error occurs.
    ''' </summary>
    Public Function fnDatosMoneda(ByVal idMon As Integer) As String()
        Dim arrMon(3) As String
        Using conn As New SqlConnection(StringConection)
            Try


                For j = 0 To 2
                    arrMon(j) = ""
                Next

                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select idMoneda,Descripcion,Abreviatura From Monedas Where idMoneda=@idMon "
                        .Parameters.AddWithValue("@idMon", idMon)
                        .Connection = conn
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader
                            dr.Read()
                            If dr.HasRows = True Then
                                arrMon(0) = dr("idMoneda")
                                arrMon(1) = dr("Descripcion")
                                arrMon(2) = dr("Abreviatura")
                            End If
                        End Using

                    End With
                End Using
            Catch ex As Exception

            Finally
                If conn.State = ConnectionState.Open Then conn.Close()
            End Try
        End Using
        Return arrMon
    End Function


    ''' <summary>
    ''' User permissions switch discount editing and cost visibility. The project/works controls
    ''' appear only when ControlObras is "1". The combos are filled before the currency lookup reads
    ''' cbMoneda.SelectedValue, and LimpiaTodo runs after both.
    ''' </summary>
    Private Sub frmCotizaciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        txtPorcentajeDescuento.Enabled = DatosUsuario.PtoVentaDescuento
        txtDescuento.Enabled = DatosUsuario.PtoVentaDescuento
        txtCosto.Visible = DatosUsuario.PrecioCompra
        lblCosto.Visible = DatosUsuario.PrecioCompra


        If ContaConfiguracion.ControlObras = "1" Then
            lblFolioInternoPresupuesto.Visible = True
            txtFolioInternoPresupuesto.Visible = True
            txtDirectorioObra.Visible = True
            btnDirectorioObra.Visible = True
        End If

        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        FillMonedas(cbMoneda)
        FillComisionista(cbComisionista)
        FillAlmacenes(cbAlmacen)
        FillCanal(cbCanal)
        ' ActualizaTotal needs arrMoneda for the amount in words, so it is loaded from whatever
        ' currency the freshly filled combo selects.
        arrMoneda = fnDatosMoneda(cbMoneda.SelectedValue)

        LimpiaTodo()

        btnBuscarCliente.Focus()
    End Sub


    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the customer search with the current code in its txtRFC box, then copies the RFC back
    ''' and loads the customer from the dialog's txtidCliente. If that id matches no row,
    ''' arrDatosCliente(20) becomes "" and product prices later come out as 0.
    ''' </summary>
    Private Sub btnBuscarCliente_Click(sender As Object, e As EventArgs) Handles btnBuscarCliente.Click

        Using frm As New frmClientes

        frm.StartPosition = FormStartPosition.CenterScreen
        frm.txtRFC.Text = txtCodigoCliente.Text
        frm.ShowDialog()

        txtCodigoCliente.Text = frm.txtRFC.Text
        ' The dialog's boxes are read before End Using disposes the form.
        arrDatosCliente = fnDatosCliente(frm.txtidCliente.Text)
        End Using
        txtNombreCliente.Focus()

    End Sub


End Class
