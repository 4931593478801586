' Manages the line items of a quotation form: it checks the client header, looks up products,
' prices each item and fills the detail grid, then saves, reloads, prints or clears the quotation.
' The handlers share form-level state: arrDatosCliente holds the loaded client, arrDatosProducto
' holds the product being entered, and dgDetalle holds the rows. ActualizaTotal is called after
' every change to the grid. The expected order is LimpiaTodo to reset and preload the generic
' client, btnBuscarProducto to fill arrDatosProducto, btnAgregar to price the product and append
' it (plus any package components), and btnGuardar to insert or update.
Imports ClassDatos
Imports ClassDatos.datos
Imports Telerik.WinControls
Imports Telerik.WinControls.Compatibility
Imports Telerik.WinControls.RadControlExtensions
Imports Telerik.WinControls.UI

Imports jalviTo.ModuleGenerales
Imports ClassCFDi_RALNEZO_V32

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports ClassCFDi_RALNEZO_V32.Diverso

Imports System.Math
Imports System.Data.SqlClient

Partial Public Class frmCotizaciones
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Builds the client tooltip from fixed positions 3 to 14 of arrDatosCliente, which LimpiaTodo
    ''' fills through fnDatosCliente. With an empty code box it shows a typing hint instead.
    ''' </summary>
    Private Sub txtCodigoCliente_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoCliente.MouseEnter
        If String.IsNullOrEmpty(txtCodigoCliente.Text) Then
            ToolTip1.SetToolTip(Me.txtCodigoCliente, "Teclee RFC del cliente.")
            Exit Sub
        End If
        Dim txtTooltip As String = "Nombre    : " & arrDatosCliente(3) &
        vbCr & "RFC       : " & arrDatosCliente(4) & vbCr &
        "Calle     : " & arrDatosCliente(5) & vbCr &
        "No.Ext    : " & arrDatosCliente(6) & vbCr &
        "No.Int    : " & arrDatosCliente(7) & vbCr &
        "Colonia   : " & arrDatosCliente(8) & vbCr &
        "Localidad : " & arrDatosCliente(9) & vbCr &
        "Referencia: " & arrDatosCliente(10) & vbCr &
        "Municipio : " & arrDatosCliente(11) & vbCr &
        "Estado    : " & arrDatosCliente(12) & vbCr &
        "País      : " & arrDatosCliente(13) & vbCr &
        "C.Postal  : " & arrDatosCliente(14) & vbCr

        ToolTip1.SetToolTip(Me.txtCodigoCliente, txtTooltip)

    End Sub

    ''' <summary>
    ''' The header is usable only when a client id is loaded and both the client code and the
    ''' discount boxes have text. Or evaluates all three tests, not just the first true one.
    ''' </summary>
    Private Function ValidaCamposEncabezado() As Boolean
        If arrDatosCliente(0) = "" Or String.IsNullOrEmpty(txtCodigoCliente.Text) Or String.IsNullOrEmpty(txtDescuento.Text) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Reports whether any product with this identifier exists for the current company; the join
    ''' with UnidadMedida also requires a valid unit. If the query throws, the empty Catch lets the
    ''' function end without a Return, so it yields the Boolean default False, the same as no match.
    ''' </summary>
    Private Function fnBuscarProducto(codProd As String) As Boolean
        Using sqlConn As New SqlConnection(StringConection)
            Try
                Using sqlComm As New SqlCommand
                    With sqlComm
                        .CommandType = CommandType.Text
                        .CommandText = "Select idProducto,idEmpresa,Identificador,Producto,Precio,idTipoProducto,P.idUnidadMedida ,UM.UnidadMedida ,isnull(Existencia,0) as Existencia, isnull(IEPS,0) as IEPS, AplicaIVA " &
                                       "FROM Productos P, UnidadMedida UM WHERE Identificador = @CodProd And idEmpresa = @idEmp And P.idUnidadMedida = UM.idUnidadMedida"
                        .Parameters.AddWithValue("@codProd", codProd)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                        .Connection = sqlConn
                        .Connection.Open()
                        Using reader As SqlDataReader = .ExecuteReader
                            reader.Read()
                            If reader.HasRows Then
                                Return True
                            Else
                                Return False
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If sqlConn.State = ConnectionState.Open Then
                    sqlConn.Close()
                End If
            End Try
        End Using
    End Function

    ''' <summary>
    ''' A product lookup runs only after the header is valid. A hit loads the full product record
    ''' into arrDatosProducto, which btnAgregar_Click then reads. A miss opens the product catalog
    ''' modally and copies its identifier back once it closes, so the user can search again.
    ''' </summary>
    Private Sub btnBuscarProducto_Click(sender As Object, e As EventArgs) Handles btnBuscarProducto.Click
        If ValidaCamposEncabezado() Then
            If fnBuscarProducto(txtIdentificador.Text) Then
                arrDatosProducto = fnDatosProducto(txtIdentificador.Text)
            Else
                ClassDatos.datos.ShowValidationMessage("Producto no existe", DatosEmpresa.Nombre)

                Dim vf As New frmProductos
                vf.StartPosition = FormStartPosition.CenterScreen
                vf.ShowDialog()
                txtIdentificador.Text = vf.txtIdentificador.Text
                txtIdentificador.Focus()
            End If
        Else
            ClassDatos.datos.ShowErrorMessage("Información incompleta en los datos de la factura.", DatosEmpresa.Nombre)
        End If
    End Sub

    ''' <summary>
    ''' Reloads every detail row of a stored quotation by joining the detail with its header,
    ''' product and unit of measure. Nullable amounts are read through isnull, so missing values
    ''' arrive as 0 or an empty string.
    ''' </summary>
    Public Sub BuscarDetalles(idCotiz As Integer)
        ' Setting RowCount to 0 empties the grid, so a reload replaces the old rows instead of
        ' appending to them.
        dgDetalle.RowCount = 0
        Using sqlConn As New SqlConnection(StringConection)
            Try
                Using sqlComm As New SqlCommand
                    With sqlComm
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT CD.idCotizacionDetalle,CD.idCotizacion,CD.idProducto,CD.Cantidad,CD.Precio,CD.PorcentajeDescuento, P.Producto, P.Identificador, UM.UnidadMedida, isnull(C.ImporteIVA,0) as ImporteIVA, isnull(CD.IvaDetalle,0) as IvaDetalle, isnull(CD.IEPSDetalle,0) as IEPSDetalle, isnull(CD.ObservacionesDetalle,'') as ObservacionesDetalle,isnull(CD.Costo,0) as Costo, isnull(CD.PorcientoIVA,0) as PorcientoIVA, isnull(CD.PorcientoIEPS,0) as PorcientoIEPS, isnull(CD.Exento,0) as Exento, isnull(CD.PrecioFinal,0) as PrecioFinal,isnull(CD.SubTotalSinDescuentoDetalle,0) as SubTotalSinDescuentoDetalle,  isnull(CD.DescuentoDetalle,0) as DescuentoDetalle, isnull(CD.SubTotalConDescuentoDetalle,0) as SubTotalConDescuentoDetalle, isnull(CD.TotalDetalle,0) as TotalDetalle " &
                                       "FROM Cotizaciones C, CotizacionesDetalle CD, Productos P, UnidadMedida UM " &
                                       "Where CD.idCotizacion = @idCot and CD.idCotizacion= C.idCotizacion and CD.idProducto = P.idProducto and P.idUnidadMedida=UM.idUnidadMedida "

                        .Parameters.AddWithValue("@idCot", idCotiz)
                        .Connection = sqlConn
                        .Connection.Open()
                        Using reader As SqlDataReader = .ExecuteReader
                            While reader.Read
                                Dim Cantidad As Double
                                Dim Identificador As String
                                Dim Precio As Double
                                Dim PrecioFinal As Double
                                Dim IVADetalle As Double
                                Dim IEPSDetalle As Double
                                Dim SubTotalSinDescDetalle As Double
                                Dim PorcentajeDescuento As Double
                                Dim DescuentoDetalle As Double
                                Dim SubTotalConDescuentoDetalle As Double
                                Dim TotalDetalle As Double
                                Dim UnidadMedida As String
                                Dim Costo As Double
                                Dim PorcientoIVA As Double
                                Dim PorcientoIEPS As Double
                                Dim Exento As Double


                                ' These assignments rely on implicit conversion from the reader's
                                ' objects. A value that cannot convert raises an exception that
                                ' the Catch below reports, and the loop stops at that row.
                                Cantidad = reader("Cantidad")
                                Identificador = reader("Identificador")
                                Precio = reader("Precio")
                                PrecioFinal = reader("PrecioFinal")
                                IVADetalle = reader("IVADetalle")
                                IEPSDetalle = reader("IEPSDetalle")
                                SubTotalSinDescDetalle = reader("SubTotalSinDescuentoDetalle")
                                PorcentajeDescuento = reader("PorcentajeDescuento")
                                DescuentoDetalle = reader("DescuentoDetalle")
                                SubTotalConDescuentoDetalle = reader("SubTotalConDescuentoDetalle")
                                TotalDetalle = reader("TotalDetalle")
                                UnidadMedida = reader("UnidadMedida")
                                Costo = reader("Costo")
                                PorcientoIVA = reader("PorcientoIVA")
                                PorcientoIEPS = reader("PorcientoIEPS")
                                Exento = reader("Exento")

                                With dgDetalle.Rows
                                    ' The argument order is the grid's column order.
                                    ' btnAgregar_Click adds rows in the same order, so loaded rows
                                    ' and newly entered rows share one layout.
                                    .Add(reader("idProducto"), Identificador, reader("Producto"), Cantidad, Precio, PorcentajeDescuento, DescuentoDetalle, IVADetalle, SubTotalConDescuentoDetalle, TotalDetalle, UnidadMedida, reader("ObservacionesDetalle"), Costo, IEPSDetalle, PorcientoIVA, PorcientoIEPS, Exento, PrecioFinal, SubTotalSinDescDetalle)
                                End With
                                ' Totals are recalculated after each row, so after the last row
                                ' they reflect the whole quotation.
                                ActualizaTotal()
                            End While

                            reader.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ' Rows added before the failure stay in the grid; only the message reports the
                ' error.
                ClassDatos.datos.ShowErrorMessage("Error al cargar los detalles de la cotización. " & ex.Message, DatosEmpresa.Nombre)
            Finally
                If sqlConn.State = ConnectionState.Open Then
                    sqlConn.Close()
                End If
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' An empty quantity is turned into "0" so that the zero check below rejects it with a specific
    ''' message.
    ''' </summary>
    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        If String.IsNullOrEmpty(txtCantidad.Text) Then
            txtCantidad.Text = "0"
        End If
        If txtCantidad.Text = 0 Then
            ClassDatos.datos.ShowErrorMessage("El valor de cantidad no puede ser ceros", DatosEmpresa.Nombre)
            Exit Sub
        End If
        txtPrecio.Focus()
        ' Slot 28 is compared as a purchase price. When it is above the typed sale price, the user
        ' must confirm before the item is added.
        If Not String.IsNullOrEmpty(arrDatosProducto(28)) AndAlso arrDatosProducto(28) <> 0 Then 'PrecioCompra
            If CDbl(arrDatosProducto(28)) > CDbl(txtPrecio.Text) Then
                If MessageBox.Show("El precio de venta es menor al precio de compra que es " & Format(CDbl(arrDatosProducto(28)), "c") & ". " & "¿Desea continuar?", "Control de existencias.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If
        End If
        If ValidaCamposDetalle() Then
            Dim porcent As Double
            Dim cantidad As Double
            Dim porcentajeIeps As Double
            Dim porcentajeIva As Double
            Dim IvaIeps As Double
            Dim iPrecio As Double
            Dim pPrecio As Double

            Dim piva As Double
            Dim ieps As Double
            Dim iva As Double

            Dim stsd As Double
            Dim st As Double
            Dim iImporte As Double

            ' The percentage boxes hold whole percents, so 16 becomes 0.16 and 10 becomes 0.10.
            porcent = txtPorcentajeDescuento.Text / 100
            cantidad = txtCantidad.Text

            porcentajeIeps = Round((txtPorcientoIEPS.Text / 100), 6)
            porcentajeIva = Round((txtIVA.Text / 100), 6)
            ' The divisor 1 + IvaIeps + IVA×IEPS equals (1+IEPS)(1+IVA), because IVA is charged on
            ' price plus IEPS. For IVA 16% and IEPS 8% it is 1.16 × 1.08 = 1.2528.
            IvaIeps = Round(porcentajeIeps + porcentajeIva, 6)

            ' When the setting is "1", the typed price already includes taxes and is divided down
            ' to a net price. Otherwise the typed price is net and is multiplied up first. With
            ' the same inputs, both branches produce the same amounts.
            Select Case ContaConfiguracion.MostrarPreciosConImpuestos
                Case "1"
                    pPrecio = Round(CDec(txtPrecio.Text), 6)
                    iPrecio = Round(pPrecio - (pPrecio * porcent), 6)
                    ' piva is the net unit price; for a gross 125.28 at 1.2528 it is 100.
                    piva = Round(pPrecio / (1 + IvaIeps + (porcentajeIva * porcentajeIeps)), 6)

                    Dim stsdConIeps = Round(cantidad * pPrecio, 6)
                    Dim stConIeps = Round(cantidad * iPrecio, 6)

                    ' Worked example: gross price 125.28, quantity 2, discount 10%. stsdConIeps =
                    ' 250.56 and stConIeps = 2 × 112.752 = 225.504. stsd = 200.00 and st = 180.00.
                    stsd = Round((stsdConIeps / (1 + IvaIeps + (porcentajeIva * porcentajeIeps))), 2)
                    st = (stConIeps / (1 + IvaIeps + (porcentajeIva * porcentajeIeps)))
                    ' IEPS is charged on the net discounted subtotal, and IVA on that subtotal
                    ' plus the IEPS. Continuing the example: ieps = 14.40 and iva = 28.80 + 2.304
                    ' = 31.104.
                    ieps = st * porcentajeIeps
                    iva = (st * porcentajeIva) + (ieps * porcentajeIva)
                    ' The difference of the net subtotals before and after the discount is the
                    ' discount amount without taxes: 200 − 180 = 20.
                    iImporte = stsd - st
                    ' The row total is rebuilt from the rounded parts, 180.00 + 31.10 + 14.40 =
                    ' 225.50 rather than 225.504, so the displayed parts add up to it.
                    stConIeps = Round(st, 2) + Round(iva, 2) + Round(ieps, 2)
                    Dim ivaDetalle As Double = cantidad * arrDatosProducto(16)
                    With dgDetalle.Rows
                        ' In this branch the price column gets the net price (piva) and the
                        ' PrecioFinal column gets the typed gross price.
                        .Add(arrDatosProducto(0), arrDatosProducto(2), arrDatosProducto(3), cantidad, piva, porcent, Round(iImporte, 2), Round(iva, 2), Round(st, 2), Round(stConIeps, 2),
                             arrDatosProducto(7), arrDatosProducto(49), ivaDetalle, Round(ieps, 2), porcentajeIva, porcentajeIeps, arrDatosProducto(26), pPrecio, Round(stsd, 2))
                    End With
                Case Else
                    ' Typing a net 100 with the same rates gives pPrecioConImpuestos = 125.28, and
                    ' from there the example values above repeat.
                    pPrecio = Round(CDec(txtPrecio.Text), 6)
                    Dim pPrecioConImpuestos = Round(pPrecio * (1 + IvaIeps + (porcentajeIva * porcentajeIeps)), 6)
                    iPrecio = Round(pPrecioConImpuestos - (pPrecioConImpuestos * porcent), 6)

                    Dim stsdConIeps = Round(cantidad * pPrecioConImpuestos, 6)
                    Dim stConIeps = Round(cantidad * iPrecio, 6)

                    stsd = Round((stsdConIeps / (1 + IvaIeps + (porcentajeIva * porcentajeIeps))), 2)
                    st = (stConIeps / (1 + IvaIeps + (porcentajeIva * porcentajeIeps)))
                    ieps = (st * porcentajeIeps)
                    iva = (st * porcentajeIva) + (ieps * porcentajeIva)


                    iImporte = stsd - st

                    stConIeps = Round(st, 2) + Round(iva, 2) + Round(ieps, 2)
                    Dim ivaDetalle As Double = cantidad * arrDatosProducto(16)

                    With dgDetalle.Rows
                        ' Here the price column keeps the typed net price, and PrecioFinal
                        ' receives the computed gross price.
                        .Add(arrDatosProducto(0), arrDatosProducto(2), arrDatosProducto(3), cantidad, pPrecio, porcent, Round(iImporte, 2), Round(iva, 2), Round(st, 2), Round(stConIeps, 2),
                             arrDatosProducto(7), arrDatosProducto(49), ivaDetalle, Round(ieps, 2), porcentajeIva, porcentajeIeps, arrDatosProducto(26), pPrecioConImpuestos, Round(stsd, 2))
                    End With
            End Select




            ' A positive value in slot 20 marks the product as a package. This check must run
            ' before AgregaDetallePaquete, because that method overwrites arrDatosProducto.
            If CInt(arrDatosProducto(20)) > 0 Then
                AgregaDetallePaquete(arrDatosProducto(0), cantidad)
            End If

            ' Totals are updated before the inputs are cleared. Clearing slot 0 means a new
            ' product must be looked up before the next add can pass validation.
            ActualizaTotal()
            LimpiaCamposDetalle()
            txtIdentificador.Focus()
        Else
            ClassDatos.datos.ShowErrorMessage("Información incompleta en los datos del producto.", DatosEmpresa.Nombre)
        End If
    End Sub


    ''' <summary>
    ''' Appends one grid row per component listed in ProductoPaquete for the package product. Each
    ''' row's quantity is the component quantity times the package quantity, for example 3 × 2 = 6,
    ''' and every amount column is zero.
    ''' </summary>
    Private Sub AgregaDetallePaquete(vidProducto As String, vcantidad As String)
        Using sqlConn As New SqlConnection(StringConection)
            Try
                Using sqlComm As New SqlCommand
                    With sqlComm
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT idProductoHijo,Cantidad FROM ProductoPaquete Where idProducto = @idProducto  "

                        .Parameters.AddWithValue("@idProducto", vidProducto)
                        .Connection = sqlConn
                        .Connection.Open()
                        Using reader As SqlDataReader = .ExecuteReader
                            While reader.Read
                                Dim PCantidad As Double
                                Dim idProductoHijo As Integer

                                PCantidad = reader("Cantidad")
                                idProductoHijo = reader("idProductoHijo")
                                ' Each component replaces arrDatosProducto, so after the loop the
                                ' array holds the last component's data until LimpiaCamposDetalle
                                ' clears it.
                                arrDatosProducto = fnDatosProducto(idProductoHijo)

                                With dgDetalle.Rows
                                    .Add(arrDatosProducto(0), arrDatosProducto(2), arrDatosProducto(3), PCantidad * vcantidad, "0", "0", "0", "0", "0", "0",
                                         arrDatosProducto(7), "", "0", "0", "0", "0", arrDatosProducto(26), "0", "0")
                                End With

                            End While
                            reader.Close()

                        End Using
                    End With
                End Using
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error al agregar los componentes del paquete. " & ex.Message, DatosEmpresa.Nombre)
            Finally
                If sqlConn.State = ConnectionState.Open Then
                    sqlConn.Close()
                End If
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' An item is complete when a product is loaded, quantity and price are neither empty nor the
    ''' exact text "0", and the discount box has text.
    ''' </summary>
    Private Function ValidaCamposDetalle() As Boolean
        If arrDatosProducto(0) = "" Or String.IsNullOrEmpty(txtCantidad.Text) Or txtCantidad.Text = "0" Or
            String.IsNullOrEmpty(txtPrecio.Text) Or txtPrecio.Text = "0" Or String.IsNullOrEmpty(txtPorcentajeDescuento.Text) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Resets the entry boxes to "0" and blanks slots 0 to 24 of the product array. LimpiaTodo
    ''' blanks the full 0 to 60 range itself.
    ''' </summary>
    Private Sub LimpiaCamposDetalle()
        txtIdentificador.Text = ""
        lblNombreProducto.Text = ""
        txtCantidad.Text = "0"
        txtPrecio.Text = "0"
        txtIEPS.Text = "0"
        txtPorcentajeDescuento.Text = "0"
        txtPorcientoIEPS.Text = "0"

        For i As Integer = 0 To 24
            arrDatosProducto(i) = ""
        Next
    End Sub

    ''' <summary>
    ''' The same handler serves all numeric entry boxes. Enter triggers the add button, so
    ''' validation and pricing run exactly as on a click.
    ''' </summary>
    Private Sub Detalles_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCantidad.KeyPress, txtPrecio.KeyPress, txtPorcentajeDescuento.KeyPress, txtIEPS.KeyPress, txtIVA.KeyPress
        NumConFracTextBox(sender, e)
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            btnAgregar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Empty percentage boxes get "0.00" before SoloPorcientos runs, so that routine always
    ''' receives text. The text members are reached through late binding on sender.
    ''' </summary>
    Private Sub txtPorcentajeDescuento_Leave(sender As Object, e As EventArgs) Handles txtPorcentajeDescuento.Leave, txtIVA.Leave, txtIEPS.Leave
        If String.IsNullOrEmpty(sender.text) Then
            sender.text = "0.00"
        End If
        SoloPorcientos(sender)
    End Sub

    ''' <summary>
    ''' Only a click in the "Eliminar" column removes a row; the totals are then recalculated.
    ''' </summary>
    Private Sub dgDetalle_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        If dgDetalle.Columns(e.ColumnIndex).Name = "Eliminar" Then
            dgDetalle.Rows.RemoveAt(e.RowIndex)
            ActualizaTotal()
        End If
    End Sub

    ''' <summary>
    ''' Returns the form to a new, unsaved quotation. It disables printing and advances, resets
    ''' header fields and combos, blanks both data arrays and the grid, and then preloads the
    ''' generic public client.
    ''' </summary>
    Public Sub LimpiaTodo()
        btnImprimir.Enabled = False
        btnAnticipos.Enabled = False
        txtidCotizacion.Text = ""
        txtFecha.Text = fnFechaServidor()
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        txtNumeroCotizacion.Text = ""
        txtDirectorioObra.Text = ""
        txtCodigoCliente.Text = ""
        txtObservaciones.Text = ""
        txtDescuento.Text = "0"
        cbMoneda.SelectedValue = 1
        cbComisionista.SelectedValue = 0
        cbCanal.SelectedValue = 0
        txtNombreCliente.Text = ""
        txtFolioInternoPresupuesto.Text = ""
        txtRutaPDF.Text = ""
        chkImprimirClave.Checked = True
        chlImprimirModelo.Checked = True
        cbAlmacen.SelectedValue = idAlmacenUsuario

        LimpiaCamposDetalle()
        For i As Integer = 0 To 60
            arrDatosProducto(i) = ""
        Next
        For i As Integer = 0 To 31
            arrDatosCliente(i) = ""
        Next

        dgDetalle.RowCount = 0
        ActualizaTotal()
        ' Clears the flag that btnBuscar_Click sets before it opens the search dialog.
        Buscando = False

        ' If the client is not found, arrDatosCliente(0) stays empty and ValidaCamposEncabezado
        ' keeps failing until a real client is loaded.
        txtCodigoCliente.Text = "XAXX010101000"
        fnBuscarClientePublicoGeneral(txtCodigoCliente.Text)
        If arrDatosCliente(0) <> "" Then
            arrDatosCliente = fnDatosCliente(arrDatosCliente(0))
            cbComisionista.SelectedValue = DatosUsuario.idVendedor
        End If

        txtIdentificador.Select()
    End Sub

    ''' <summary>
    ''' The lookup returns its result through arrDatosCliente(0), not through the return value. If
    ''' several clients match, the last one read wins; if none match or the query fails, the slot
    ''' keeps its previous value.
    ''' </summary>
    Public Function fnBuscarClientePublicoGeneral(RFCCli As String) As Integer
        Dim iEncontrado As Integer = 0
        Using sqlConn As New SqlConnection(StringConection)
            Try
                Using sqlComm As New SqlCommand
                    With sqlComm
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT idCliente FROM Cliente Where RFC='XAXX010101000' and upper(Nombre)='PUBLICO EN GENERAL' and idEmpresa=@idEmp"
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                        .Connection = sqlConn
                        .Connection.Open()

                        Using reader As SqlDataReader = .ExecuteReader
                            While reader.Read
                                arrDatosCliente(0) = reader("idCliente")

                            End While

                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If sqlConn.State = ConnectionState.Open Then
                    sqlConn.Close()
                End If
            End Try
        End Using
        Return iEncontrado
    End Function

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        LimpiaTodo()
    End Sub

    ''' <summary>
    ''' Printing needs a saved quotation id. The print dialog is modal and is disposed right after
    ''' it closes.
    ''' </summary>
    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        If Not String.IsNullOrEmpty(txtidCotizacion.Text) Then
            Me.Refresh()
            Dim vf As New frmImprimirCotizacion(txtidCotizacion.Text, txtRutaPDF.Text)
            vf.StartPosition = FormStartPosition.CenterScreen
            vf.ShowDialog()
            vf.Dispose()
            vf = Nothing
            GC.Collect()
        Else
            ClassDatos.datos.ShowErrorMessage("Debe seleccionar una cotización.", DatosEmpresa.Nombre)
        End If
    End Sub

    ''' <summary>
    ''' The flag is set before the modal search dialog opens and stays set afterwards. Advances are
    ''' enabled after the dialog closes, whatever the user chose in it.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Buscando = True
        Dim vf As New frmBuscarCotizacion
        vf.StartPosition = FormStartPosition.CenterScreen
        vf.ShowDialog()
        vf.Dispose()
        vf = Nothing
        GC.Collect()
        btnAnticipos.Enabled = True
    End Sub

    ''' <summary>
    ''' Saving needs at least one detail row. An empty id means a new quotation is inserted, which
    ''' also enables printing and advances. An existing id is updated only while lblFacturado still
    ''' reads "NO Facturada".
    ''' </summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click

        Cursor.Current = Cursors.WaitCursor


        If dgDetalle.RowCount > 0 Then
            If txtidCotizacion.Text = "" Then
                If GuardarCotizacion() Then
                    ClassDatos.datos.ShowMessage("Cotización guardado correctamente.", DatosEmpresa.Nombre)
                    btnImprimir.Enabled = True
                    btnAnticipos.Enabled = True

                Else
                    ClassDatos.datos.ShowErrorMessage("Error al guardar la cotización.", DatosEmpresa.Nombre)
                End If
            Else
                If lblFacturado.Text <> "NO Facturada" Then
                    ClassDatos.datos.ShowMessage("Cotización  ya está facturada.", DatosEmpresa.Nombre)
                    Exit Sub
                End If
                If ModificarCotizacion() Then
                    ClassDatos.datos.ShowMessage("Cotización guardado correctamente.", DatosEmpresa.Nombre)
                Else
                    ClassDatos.datos.ShowErrorMessage("Error al guardar la Cotización.", DatosEmpresa.Nombre)
                End If
            End If
        Else
            ClassDatos.datos.ShowErrorMessage("Información incompleta en los datos de la Cotización.", DatosEmpresa.Nombre)
        End If
        Cursor.Current = Cursors.Default
    End Sub

End Class
