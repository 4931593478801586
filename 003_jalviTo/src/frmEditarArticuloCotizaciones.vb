' Lets the user change the quantity and price of one quotation article and passes the result back
' through members of frmCotizaciones. Aceptar stores the new quantity and price and sets
' EditarArticulo True, while Cerrar sets it False and closes. Load asks the database once whether
' the product has a promotion. After that, each quantity change on a promoted product looks up the
' promotion row whose range contains the quantity, picks the matching price tier from a fresh read
' of the product and writes it into the price box. The cargando flag keeps that lookup from
' running while the constructor and Load fill the boxes, and every database helper swallows its
' errors and falls back to False, 0 or empty strings.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.Data.SqlClient
Imports System.Data

Public Class frmEditarArticuloCotizaciones
    ''' <summary>
    ''' Product id given to the constructor; both the promotion check in Load and every price
    ''' recalculation are keyed on it.
    ''' </summary>
    Private ld_idProd As Integer
    ''' <summary>
    ''' Being True from the field initializer matters: the constructor writes txtCantidad.Text,
    ''' which raises TextChanged before Load runs, and this flag makes that handler do nothing then.
    ''' </summary>
    Dim cargando As Boolean = True 'Se inicia de TRUE y al final de Load se pasa a FALSE
    ''' <summary>
    ''' Set once in Load from fnTienePromocion; while it is False, quantity edits never touch the
    ''' price box.
    ''' </summary>
    Dim TienePromocion As Boolean
    ''' <summary>Almacén del usuario; 0 busca el producto en todos los almacenes.</summary>
    Private idAlmacenUsuario As Integer = 0

    ''' <summary>
    ''' cant and prec are shown exactly as given; the price is only recalculated later, when the
    ''' user edits the quantity of a promoted product.
    ''' </summary>
    Public Sub New(ByVal cant As String, ByVal prec As String, ByVal idProd As Integer)
        Me.Shape = New RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 0

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ld_idProd = idProd
        ' Raises TextChanged, which is ignored because cargando is still True at this point.
        txtCantidad.Text = cant
        txtPrecio.Text = prec
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        ' Marks the edit as cancelled in frmCotizaciones, the opposite of what btnAceptar sets.
        frmCotizaciones.EditarArticulo = False
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' OrElse short-circuits, so the comparison with 0 only runs on text that IsNumeric
        ' accepted; the text is converted to a number for it, so "0" and "0.00" are both rejected.
        If String.IsNullOrEmpty(txtCantidad.Text) OrElse Not IsNumeric(txtCantidad.Text) OrElse txtCantidad.Text = 0 Then
            ShowMessageLocal("La cantidad no puede ser ceros", DatosEmpresa.Nombre)
        Else
            ' Both values go back as the text of their boxes; only the quantity was checked above.
            frmCotizaciones.EditarArticulo = True
            frmCotizaciones.nuevaCantidad = txtCantidad.Text
            frmCotizaciones.nuevoPrecio = txtPrecio.Text
        End If
    End Sub

    Private Sub frmEditarArticulo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargando = True 'Para que no se active el evento cuando carga el form
        'Saber si tiene promocion
        TienePromocion = fnTienePromocion(ld_idProd)
        txtCantidad.Focus()
        ' From here on, every change to the quantity box can trigger a price lookup.
        cargando = False 'Se termina de cargar el form, ya se puede activar los eventos
    End Sub

    ''' <summary>
    ''' Evaluates dbo.fnProductoTienePromocion for the product; the Integer result becomes True when
    ''' nonzero. Any error, including a NULL result that cannot be stored in the Integer, returns
    ''' False, so a failed check just disables promotion pricing. The Integer id passed in is
    ''' converted to String by the call.
    ''' </summary>
    Private Function fnTienePromocion(ByVal idProd As String) As Boolean
        Dim valor As Integer = 0
        Using oConn As New SqlConnection(StringConection)
            Try
                Using oCmd As New SqlCommand
                    With oCmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT dbo.fnProductoTienePromocion(@idProducto)  "
                        .Parameters.AddWithValue("@idProducto", idProd)
                        .Connection = oConn
                        If .Connection.State = ConnectionState.Closed Then
                            .Connection.Open()
                        End If
                        valor = .ExecuteScalar
                    End With
                End Using
            Catch ex As Exception
                Return False
            Finally
                If oConn.State = ConnectionState.Open Then
                    oConn.Close()
                End If
            End Try
        End Using

        Return valor
    End Function

    ''' <summary>
    ''' Returns the price tier (idPrecio) of the ProductoPromocion row whose inclusive desde to
    ''' hasta range contains the quantity; for example a row 10 to 49 with idPrecio 2 gives 2 for a
    ''' quantity of 12. If several rows match, ExecuteScalar takes the first one. When none matches
    ''' it yields Nothing, which becomes 0; errors also return 0, and fnDamePrecioPromocion treats 0
    ''' as the base price.
    ''' </summary>
    Private Function fndameidPrecioPromocion(ByVal idProd As String, ByVal cant As String) As Integer
        Dim valor As Integer = 0
        Using oConn As New SqlConnection(StringConection)
            Try
                Using oCmd As New SqlCommand
                    With oCmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT isnull(idPrecio,0)  " & _
                                        "FROM ProductoPromocion  with (NOLOCK) " & _
                                        "Where idproducto=@idProducto  " &
                                        "and @Cantidad between desde and hasta  "
                        .Parameters.AddWithValue("@idProducto", idProd)
                        .Parameters.AddWithValue("@Cantidad", cant)
                        .Connection = oConn
                        If .Connection.State = ConnectionState.Closed Then
                            .Connection.Open()
                        End If
                        valor = .ExecuteScalar
                    End With
                End Using
            Catch ex As Exception
                Return 0
            Finally
                If oConn.State = ConnectionState.Open Then
                    oConn.Close()
                End If
            End Try
        End Using

        Return valor
    End Function

    ''' <summary>
    ''' Reads one active product, limited to the user's warehouse, into a 61-slot string array that
    ''' callers index by position (4 price, 8 wholesale, 10 IEPS amount, 11 AplicaIVA, 13 to 15 and
    ''' 29 to 43 tiers Precio3 to Precio20, 22 IEPS percent). Unfilled slots stay "", so callers
    ''' test slot 4 for "" to detect a missing row or a swallowed error. It also writes the rounded
    ''' base price into txtPrecio.
    ''' </summary>
    Private Function fnDatosProducto(ByVal idProd As Integer) As String()
        Using oConn As New SqlConnection(StringConection)
            Dim datosProd As String() = New String(60) {}
            Try
                For i As Integer = 0 To 60
                    datosProd(i) = ""
                Next
                Using oCmd As New SqlCommand
                    With oCmd
                        .CommandType = CommandType.Text
                        ' AplicaIVA is clamped to 0 when negative, with Exento set to 1 for that
                        ' case; Existencia subtracts the stock reported by
                        ' dbo.fnExistenciaBloqueada; a missing currency defaults to idMoneda 1.
                        .CommandText = "Select idProducto,P.idEmpresa,Identificador,Producto,Precio,isnull(PrecioMayorista,0) as PrecioMayorista," &
                                        "isnull(P.Precio3,0) as Precio3,isnull(P.Precio4,0) as Precio4,isnull(P.Precio5,0) as Precio5,idTipoProducto,P.idUnidadMedida ,UM.UnidadMedida ," &
                                         "isnull(Existencia,0) - dbo.fnExistenciaBloqueada(idProducto) as Existencia, " &
                                        "isnull(IEPS,0) as IEPS, " &
                                        "CASE WHEN AplicaIVA < 0 THEN 0 ELSE AplicaIVA END as AplicaIVA, " &
                                        "isnull(Modelo,'') as Modelo , dbo.fnControlInventario(P.idProducto) as ControlaInventario, isnull(P.Minimo,0) as Minimo,isnull(P.Maximo,0) as Maximo, " &
                                        "dbo.fnPorImporte(P.idProducto) as PorImporte, dbo.fnProductoTienePaquete(idProducto) as TienePaquete, dbo.fnProductoTieneSerie(idProducto) as TieneSerie, " &
                                        "isnull(P.PorcientoIEPS,0) as PorcientoIEPS,  dbo.fnProductoTieneLote(idProducto) as TieneLote, isnull(P.PorcentajeDescuento,0) as PorcentajeDescuento , " &
                                        "CASE WHEN AplicaIVA < 0 THEN 1 ELSE 0 END as Exento,  dbo.fnProductoTieneTallas(idProducto) as TieneTalla,  isnull(P.PrecioCompra,0) as PrecioCompra, " &
                                        "isnull(P.Precio6,0) as Precio6,isnull(P.Precio7,0) as Precio7,isnull(P.Precio8,0) as Precio8,isnull(P.Precio9,0) as Precio9, " &
                                        "isnull(P.Precio10,0) as Precio10,isnull(P.Precio11,0) as Precio11,isnull(P.Precio12,0) as Precio12,isnull(P.Precio13,0) as Precio13, " &
                                        "isnull(P.Precio14,0) as Precio14,isnull(P.Precio15,0) as Precio15,isnull(P.Precio16,0) as Precio16,isnull(P.Precio17,0) as Precio17, " &
                                        "isnull(P.Precio18,0) as Precio18,isnull(P.Precio19,0) as Precio19,isnull(P.Precio20,0) as Precio20, " &
                                        "isnull(P.RequiereReceta,0) as RequiereReceta, " &
                                        "dbo.fnProductoTienePromocion(idProducto) as TienePromocion, " &
                                        "dbo.fnProductoTienePresentacion(idProducto) as TienePresentacion, " &
                                        "isNull(P.Pedimento,'') as Pedimento, " &
                                        "isNull(P.ClaveProdServ,'') as ClaveProdServ, " &
                                        "M.Abreviatura as Moneda " &
                                        "FROM Productos P with (NOLOCK) " &
                                            "INNER JOIN UnidadMedida UM with (NOLOCK) On P.idUnidadMedida = UM.idUnidadMedida " &
                                            "INNER JOIN Monedas M with (NOLOCK) on M.idMoneda=isnull(P.idMoneda,1) " &
                                            "left outer JOIN Almacenes A with (NOLOCK) on A.idAlmacen=P.idAlmacen " &
                                        "WHERE idProducto = @idProd And P.idUnidadMedida = UM.idUnidadMedida and isNull(P.Estatus,'A') = 'A'  And (isnull(P.idAlmacen,0) = @idAlmacenUsuario or @idAlmacenUsuario=0) "

                        .Parameters.AddWithValue("@idProd", idProd)
                        .Parameters.AddWithValue("@idAlmacenUsuario", idAlmacenUsuario)
                        .Connection = oConn
                        .Connection.Open()
                        Using myReader As SqlDataReader = .ExecuteReader
                            ' Only the first row is read; with no row, HasRows is False and every
                            ' slot keeps its empty string.
                            myReader.Read()
                            If myReader.HasRows Then
                                datosProd(0) = myReader("idProducto")
                                datosProd(1) = myReader("idEmpresa")
                                datosProd(2) = myReader("Identificador")
                                datosProd(3) = myReader("Producto")
                                datosProd(4) = myReader("Precio")
                                datosProd(5) = myReader("idTipoProducto")
                                datosProd(6) = myReader("idUnidadMedida")
                                datosProd(7) = myReader("UnidadMedida")
                                datosProd(8) = myReader("PrecioMayorista")
                                datosProd(9) = myReader("Existencia")
                                datosProd(10) = myReader("IEPS")
                                datosProd(11) = myReader("AplicaIVA")
                                datosProd(12) = myReader("Modelo")
                                datosProd(13) = myReader("Precio3")
                                datosProd(14) = myReader("Precio4")
                                datosProd(15) = myReader("Precio5")
                                datosProd(16) = myReader("ControlaInventario")
                                datosProd(17) = myReader("Maximo")
                                datosProd(18) = myReader("Minimo")
                                datosProd(19) = myReader("PorImporte")
                                datosProd(20) = myReader("TienePaquete")
                                datosProd(21) = myReader("TieneSerie")
                                datosProd(22) = myReader("PorcientoIEPS")
                                datosProd(23) = myReader("TieneLote")
                                datosProd(24) = myReader("PorcentajeDescuento")
                                ' Slot 25 is never assigned and stays empty.
                                datosProd(26) = myReader("Exento")
                                datosProd(27) = myReader("TieneTalla")
                                datosProd(28) = myReader("PrecioCompra")
                                datosProd(29) = myReader("Precio6")
                                datosProd(30) = myReader("Precio7")
                                datosProd(31) = myReader("Precio8")
                                datosProd(32) = myReader("Precio9")
                                datosProd(33) = myReader("Precio10")
                                datosProd(34) = myReader("Precio11")
                                datosProd(35) = myReader("Precio12")
                                datosProd(36) = myReader("Precio13")
                                datosProd(37) = myReader("Precio14")
                                datosProd(38) = myReader("Precio15")
                                datosProd(39) = myReader("Precio16")
                                datosProd(40) = myReader("Precio17")
                                datosProd(41) = myReader("Precio18")
                                datosProd(42) = myReader("Precio19")
                                datosProd(43) = myReader("Precio20")
                                datosProd(44) = myReader("RequiereReceta")
                                datosProd(45) = myReader("TienePromocion")
                                datosProd(46) = myReader("TienePresentacion")
                                datosProd(47) = "1" 'Para indicar que aun no se ha usado
                                datosProd(48) = myReader("Pedimento") 'Pedimento del producto final
                                datosProd(49) = myReader("ClaveProdServ") 'Clave de Prodructos y Servicios
                                datosProd(50) = myReader("Moneda")
                                Dim Precio As Double
                                Dim PrecioIVA As Double
                                Dim PrecioIEPS As Double
                                Dim porIVA As Double
                                Dim porIEPS As Double
                                Precio = datosProd(4)
                                ' Example with IVA 16 and AplicaIVA 1: porIVA is 0.16, so for
                                ' Precio 100 and PorcientoIEPS 8, PrecioIVA is 16 and PrecioIEPS
                                ' is 8 + 8 × 0.16 = 9.28, giving 125.28 when prices are shown with
                                ' taxes. Exempt products have AplicaIVA clamped to 0, so their
                                ' porIVA is 0.
                                porIVA = DatosEmpresaImpuestos.IVA * CInt(datosProd(11)) / 100
                                PrecioIVA = Precio * porIVA
                                porIEPS = datosProd(22) / 100
                                ' IVA is charged on the IEPS amount as well, which is why porIVA
                                ' multiplies the IEPS part a second time.
                                PrecioIEPS = ((Precio * porIEPS) + ((Precio * porIEPS) * porIVA))
                                If ContaConfiguracion.MostrarPreciosConImpuestos = "1" Then Precio = Precio + PrecioIVA + PrecioIEPS
                                ' Slot 4 now holds the price with taxes only when prices are shown
                                ' with them, as the other tiers are; tier 0 later uses it as is.
                                datosProd(4) = Precio
                                ' Side effect: the box shows this base price even when the caller
                                ' goes on to pick another tier.
                                txtPrecio.Text = Math.Round(Precio, 2)
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If oConn.State = ConnectionState.Open Then
                    oConn.Close()
                End If
            End Try
            ' Because errors are swallowed, the array returned may be partly filled or entirely
            ' empty.
            Return datosProd
        End Using
    End Function
    ''' <summary>
    ''' Prices the article for a quantity: reloads the product, finds the promotion tier for that
    ''' quantity and maps it to an array slot (0 base, 1 wholesale, 2 to 4 Precio3 to Precio5, 5 to
    ''' 19 Precio6 to Precio20). A tier outside 0 to 19 leaves the price at 0. The result is written
    ''' into txtPrecio and returned.
    ''' </summary>
    Private Function fnDamePrecioPromocion(ByVal idProd As String, ByVal cant As String) As String
        Dim PorcentajeIVA As Double
        Dim idprecio As Integer
        Dim PrecioSIva As Double
        Dim ImporteIVA As Double
        Dim ImporteIEPS As Double
        Dim Precio As Double
        Dim datosProd As String() = New String(60) {}
        'Obtener los datos del producto
        datosProd = fnDatosProducto(idProd)
        ' Slot 4 is empty only when fnDatosProducto found no row or failed, and then the price
        ' already in the box is kept.
        If datosProd(4) = "" Then Return txtPrecio.Text
        idprecio = fndameidPrecioPromocion(idProd, cant)
        Precio = 0
        If idprecio = 0 Then
            Precio = datosProd(4)
        ElseIf idprecio = 1 Then
            Precio = datosProd(8)
        ElseIf idprecio = 2 Then
            Precio = datosProd(13)
        ElseIf idprecio = 3 Then
            Precio = datosProd(14)
        ElseIf idprecio = 4 Then
            Precio = datosProd(15)
        ElseIf idprecio = 5 Then
            Precio = datosProd(29)
        ElseIf idprecio = 6 Then
            Precio = datosProd(30)
        ElseIf idprecio = 7 Then
            Precio = datosProd(31)
        ElseIf idprecio = 8 Then
            Precio = datosProd(32)
        ElseIf idprecio = 9 Then
            Precio = datosProd(33)
        ElseIf idprecio = 10 Then
            Precio = datosProd(34)
        ElseIf idprecio = 11 Then
            Precio = datosProd(35)
        ElseIf idprecio = 12 Then
            Precio = datosProd(36)
        ElseIf idprecio = 13 Then
            Precio = datosProd(37)
        ElseIf idprecio = 14 Then
            Precio = datosProd(38)
        ElseIf idprecio = 15 Then
            Precio = datosProd(39)
        ElseIf idprecio = 16 Then
            Precio = datosProd(40)
        ElseIf idprecio = 17 Then
            Precio = datosProd(41)
        ElseIf idprecio = 18 Then
            Precio = datosProd(42)
        ElseIf idprecio = 19 Then
            Precio = datosProd(43)
        End If

        'Iva del producto
        PorcentajeIVA = DatosEmpresaImpuestos.IVA * CInt(datosProd(11)) / 100
        ImporteIVA = Precio * PorcentajeIVA
        ' This uses the IEPS amount in slot 10, not the percentage in slot 22, and adds IVA on it.
        ' Example: tier 2 with Precio3 90, IVA 16, AplicaIVA 1 and IEPS 0 gives 90 + 14.4 + 0 =
        ' 104.4 when prices are shown with taxes.
        ImporteIEPS = datosProd(10) + (datosProd(10) * PorcentajeIVA)

        'Los precios no incluyen impuestos
        If ContaConfiguracion.MostrarPreciosConImpuestos = "1" And Not idprecio = 0 Then
            Precio = Math.Round(Precio + ImporteIVA + ImporteIEPS, 2)
        End If

        ' The caller also assigns the returned value to txtPrecio, so the box ends up with the
        ' same number either way.
        txtPrecio.Text = Precio
        Return Precio
    End Function

    ''' <summary>
    ''' Runs on every keystroke once loading is over, and each qualifying change reruns the product
    ''' query and the tier query. The text is not checked for being numeric here; any failure in the
    ''' tier lookup gives tier 0, the base price.
    ''' </summary>
    Private Sub txtCantidad_TextChanged(sender As Object, e As EventArgs) Handles txtCantidad.TextChanged
        If cargando <> True Then
            If txtCantidad.Text <> "" And TienePromocion = True Then
                txtPrecio.Text = fnDamePrecioPromocion(ld_idProd, txtCantidad.Text)
            End If
        End If
    End Sub
End Class
