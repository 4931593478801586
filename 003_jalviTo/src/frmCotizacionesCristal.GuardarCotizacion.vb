' Saves quotes to SQL Server and handles the customer lookup on the quote form. A new quote is
' inserted through a stored procedure and an existing one is rewritten with UPDATE. In both cases
' the detail lines are rebuilt from the dgDetalle grid as commands by GuardarDetalle, and
' everything runs inside a single transaction per save. Typing in txtCodigoCliente fills
' dgClientes, and picking a row loads arrDatosCliente through fnDatosCliente; GuardarCotizacion
' then reads element 0 of that array as the customer id. txtidCotizacion carries the quote key
' between GuardarCotizacion, ModificarCotizacion and fnTotalPagado, and the Buscando flag gates
' every customer search.
Imports System.Data.SqlClient
Imports ClassDatos.datos
Imports System.Text

Partial Public Class frmCotizacionesCristal
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Rewrites an existing quote in one transaction: update the header row, delete every detail
    ''' row for the id, then insert the grid's current lines from GuardarDetalle's commands. The
    ''' commit comes only after the last detail insert, so a failure in the detail loop also rolls
    ''' back the header update and the delete, and the stored quote keeps its old lines. Returns
    ''' True only after a commit; otherwise the exception text is shown in a message box.
    ''' </summary>
    Private Function ModificarCotizacion() As Boolean
        Dim Resultado As Boolean = False
        Using ConexionSQL As New SqlConnection(StringConection)
            ConexionSQL.Open()
            Using ComandoSQL As SqlCommand = ConexionSQL.CreateCommand
                Dim Query As String = ""
                Dim ArrDetalle As ArrayList
                Dim Transaccion As SqlTransaction
                ' The transaction starts before any statement runs. Every command on this
                ' connection must carry it, because SqlClient rejects a command on a connection
                ' with a pending local transaction unless its Transaction property is set.
                Transaccion = ConexionSQL.BeginTransaction
                ComandoSQL.Connection = ConexionSQL
                ComandoSQL.Transaction = Transaccion
                ComandoSQL.CommandType = CommandType.Text
                'Actualiza Remision
                Query = "Update Cotizaciones Set NombreCliente=@NombreCliente,CantidadLetra=@CantidadLetra, " &
                    "SubTotalAntesDescuento = @SubTotal,ImporteDescuento = @Descuento ,ImporteIVA = @Iva, Total=@Total," &
                    "Observaciones=@Observaciones, Costo=@Costo ,ImprimirClave = @ImprimirClave ,ImprimirModelo = @ImprimirModelo, idMoneda = @idMoneda " &
                    "Where idCotizacion= @idCot"
                ComandoSQL.CommandText = Query.ToString
                ComandoSQL.Parameters.AddWithValue("@NombreCliente", txtNombreCliente.Text)
                ComandoSQL.Parameters.AddWithValue("@CantidadLetra", lblCantidadLetras.Text)
                ' The money boxes show formatted currency, so "$" and "," are stripped before the
                ' text goes to the server. For example, "$1,234.50" becomes "1234.50", and the
                ' server converts that string to the column type.
                ComandoSQL.Parameters.AddWithValue("@SubTotal", txtSubTotalSinDesc.Text.Replace("$", "").Replace(",", ""))
                ComandoSQL.Parameters.AddWithValue("@Descuento", txtTotalDescuento.Text.Replace("$", "").Replace(",", ""))
                ComandoSQL.Parameters.AddWithValue("@Iva", txtTotalIVA.Text.Replace("$", "").Replace(",", ""))
                ComandoSQL.Parameters.AddWithValue("@Total", txtTotal.Text.Replace("$", "").Replace(",", ""))
                ComandoSQL.Parameters.AddWithValue("@Observaciones", txtObservaciones.Text)
                ' txtidCotizacion holds the key that GuardarCotizacion writes after an insert, so
                ' the update touches only that one quote.
                ComandoSQL.Parameters.AddWithValue("@idCot", txtidCotizacion.Text)
                ComandoSQL.Parameters.AddWithValue("@Costo", txtCosto.Text.Replace("$", "").Replace(",", ""))
                ComandoSQL.Parameters.AddWithValue("@ImprimirClave", chkImprimirClave.Checked)
                ComandoSQL.Parameters.AddWithValue("@ImprimirModelo", chlImprimirModelo.Checked)
                ComandoSQL.Parameters.AddWithValue("@idMoneda", cbMoneda.SelectedValue)
                ComandoSQL.ExecuteNonQuery()
                'Borra detalle de cotizacion
                ComandoSQL.CommandType = CommandType.Text
                ' The update's parameters are still on this same command. This statement uses only
                ' @idCotizacion, added next, which carries the same id as @idCot.
                Query = "Delete from CotizacionesDetalle Where idCotizacion= @idCotizacion"
                ComandoSQL.CommandText = Query.ToString
                ComandoSQL.Parameters.AddWithValue("@idCotizacion", txtidCotizacion.Text)
                ComandoSQL.ExecuteNonQuery()
                'Guarda nuevo detalle
                ArrDetalle = GuardarDetalle(CInt(txtidCotizacion.Text))
                Try
                    For Each item As SqlCommand In ArrDetalle
                        ' The commands come back with no connection, so each one is bound here to
                        ' this connection and to the open transaction before it runs.
                        item.Connection = ConexionSQL
                        item.Transaction = Transaccion
                        item.ExecuteNonQuery()
                    Next
                    Transaccion.Commit()
                    Resultado = True

                Catch exp As Exception
                    MessageBox.Show(exp.Message)
                    Transaccion.Rollback()
                    Resultado = False
                Finally
                    If ConexionSQL.State = ConnectionState.Open Then
                        ConexionSQL.Close()
                    End If
                End Try
            End Using
        End Using
        Return Resultado
    End Function

    Dim fecha As Date
    ''' <summary>
    ''' Saves a new quote. It makes sure the month folder exists, takes the company's next quote
    ''' number and builds the PDF path, then inserts the header through SPInsertCotizacion and reads
    ''' back the new key. The details are inserted in the same transaction. The key is written to
    ''' txtidCotizacion, where ModificarCotizacion and fnTotalPagado read it afterwards. Returns
    ''' True only after a commit.
    ''' </summary>
    Public Function GuardarCotizacion() As Boolean
        ' fnMesActual turns the quote date into the name of the month folder. CDate throws if
        ' txtFecha does not hold a readable date; txtFecha_Leave checks that when the box loses
        ' focus.
        Dim Mes As String = fnMesActual(CDate(txtFecha.Text))
        Dim IdCotizacion As Integer
        Dim Resultado As Boolean

        'Verifica y crear Directorio del mes
        If (Not System.IO.Directory.Exists(RutaAplicacion & "Cotizaciones\" & Mes)) Then
            System.IO.Directory.CreateDirectory(RutaAplicacion & "Cotizaciones\" & Mes)
        End If

        'obtiene numero de cotizacion y ruta del pdf
        txtNumeroCotizacion.Text = CStr(fnTraerNumeroCotizacion(CInt(txtidEmpresa.Text)))
        ' With quote number 57, the path ends in Cotizaciones\<month>\Cotizacion_<RFC>_57.pdf
        ' under RutaAplicacion. This method only stores the path, through @RutaPDF; it writes no
        ' file.
        txtRutaPDF.Text = RutaAplicacion & "Cotizaciones\" & Mes & "\Cotizacion_" & DatosEmpresa.RFC & "_" & txtNumeroCotizacion.Text & ".pdf"
        Resultado = False
        IdCotizacion = 0

        Using ConexionSQL As New SqlConnection(StringConection)
            ConexionSQL.Open()
            Using ComandoSQL As SqlCommand = ConexionSQL.CreateCommand
                Dim Query As String = ""
                Dim ArrDetalle As ArrayList
                Dim Transaccion As SqlTransaction
                Dim paramIdCotizacion As SqlParameter

                Transaccion = ConexionSQL.BeginTransaction
                ComandoSQL.Connection = ConexionSQL
                ComandoSQL.Transaction = Transaccion

                With ComandoSQL
                    .CommandType = CommandType.StoredProcedure
                    ' A CommandTimeout of 0 makes ADO.NET wait for the procedure with no time
                    ' limit.
                    .CommandTimeout = 0
                    .CommandText = "SPInsertCotizacion"

                    .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                    ' arrDatosCliente is filled by fnDatosCliente when a customer is chosen in
                    ' dgClientes. After dgClientes_Leave blanks the array, this value is an empty
                    ' string.
                    .Parameters.AddWithValue("@idCliente", arrDatosCliente(0))
                    .Parameters.AddWithValue("@NombreCliente", txtNombreCliente.Text)
                    .Parameters.AddWithValue("@NumeroCotizacion", txtNumeroCotizacion.Text)
                    .Parameters.AddWithValue("@Fecha", FechaISO(txtFecha.Text))
                    .Parameters.AddWithValue("@PorcentajeDescuento", txtDescuento.Text)
                    .Parameters.AddWithValue("@SubTotalAntesDescuento", txtSubTotalSinDesc.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@ImporteDescuento", txtTotalDescuento.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@ImporteIVA", txtTotalIVA.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@Total", txtTotal.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@Observaciones", txtObservaciones.Text)
                    .Parameters.AddWithValue("@RutaPDF", txtRutaPDF.Text)
                    .Parameters.AddWithValue("@idUsuario", idUsuario)
                    .Parameters.AddWithValue("@CantidadLetra", lblCantidadLetras.Text)
                    .Parameters.AddWithValue("@Costo", txtCosto.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@ImprimirModelo", chlImprimirModelo.Checked)
                    .Parameters.AddWithValue("@ImprimirClave", chkImprimirClave.Checked)
                    .Parameters.AddWithValue("@idMoneda", cbMoneda.SelectedValue)
                    ' The IEPS amount, seller, internal budget folio and work folder are fixed at
                    ' "0", "0" and empty text. GuardarDetalle likewise sends zero IEPS on each
                    ' line.
                    .Parameters.AddWithValue("@ImporteIEPS", "0")
                    .Parameters.AddWithValue("@idVendedor", "0")
                    .Parameters.AddWithValue("@FolioInternoPresupuesto", "")
                    .Parameters.AddWithValue("@DirectorioObra", "")

                    ' The procedure sets the new key through this output parameter. It must be
                    ' added before ExecuteNonQuery and read after it.
                    paramIdCotizacion = New SqlParameter("@idCotizacion", SqlDbType.Int)
                    paramIdCotizacion.Direction = ParameterDirection.Output
                    ComandoSQL.Parameters.Add(paramIdCotizacion)

                    'Ejecuta la insercion
                    ComandoSQL.ExecuteNonQuery()

                    'obtiene Identificador de Cotizacion
                    IdCotizacion = CInt(ComandoSQL.Parameters("@idCotizacion").Value.ToString)
                    ' Storing the new key here makes later calls to ModificarCotizacion and
                    ' fnTotalPagado work on this quote.
                    txtidCotizacion.Text = CStr(IdCotizacion)

                End With

                'Guarda Detalle de Cotizacion
                ArrDetalle = GuardarDetalle(IdCotizacion)
                ComandoSQL.CommandType = CommandType.Text
                Try
                    ' The details share the header's transaction, so one failed line also rolls
                    ' back the header insert. The quote number was already taken before the
                    ' transaction began.
                    For Each item As SqlCommand In ArrDetalle
                        item.Connection = ConexionSQL
                        item.Transaction = Transaccion
                        item.ExecuteNonQuery()
                    Next

                    Transaccion.Commit()
                    Resultado = True
                Catch exp As Exception
                    MessageBox.Show(exp.Message)
                    Transaccion.Rollback()
                    Resultado = False
                Finally
                    ' Resultado is False here only when the Catch ran, so the generic message
                    ' follows the exception text.
                    If Not Resultado Then
                        MsgBox("Error en el proceso")
                    End If
                    If ConexionSQL.State = ConnectionState.Open Then
                        ConexionSQL.Close()
                    End If
                End Try
            End Using
        End Using
        Return Resultado
    End Function

    ''' <summary>
    ''' Turns every row of dgDetalle into one parameterized INSERT into CotizacionesDetalle for
    ''' quote idCot and returns the commands unexecuted in an ArrayList. The commands carry no
    ''' connection or transaction; the callers attach both. An empty grid gives an empty list, so
    ''' the header is saved with no lines.
    ''' </summary>
    Private Function GuardarDetalle(ByVal idCot As Integer) As ArrayList
        Dim Query As String = ""
        Dim ArrDetalle As New ArrayList

        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            ' CInt throws on an empty or non-numeric product cell. That stops the whole build
            ' before any insert has run.
            Dim idProducto As Integer = CInt(dgDetalle.Rows(i).Cells("clidProducto").Value)
            Dim Cantidad, Precio, Precio2, PorcientoDescuento, Descuento, Iva, Observaciones, Costo, Importe2, PorcientoIva, IVA2, Exento, SubTotalSinDesc, SubTotalConDesc, Total As String
            Cantidad = CStr(dgDetalle.Rows(i).Cells("clCantidad").Value)
            Precio = CStr(dgDetalle.Rows(i).Cells("clPrecioInicial").Value)
            PorcientoDescuento = CStr(dgDetalle.Rows(i).Cells("clPorcentajeDescuento").Value)
            Iva = CStr(dgDetalle.Rows(i).Cells("clIVA").Value)
            Observaciones = CStr(dgDetalle.Rows(i).Cells("clObservaciones").Value)
            Costo = CStr(dgDetalle.Rows(i).Cells("clPrecioCompra").Value)
            ' Importe2 and IVA2 are fixed at "0" and are sent as @IEPSDetalle and @PorcientoIEPS,
            ' so every line gets zero IEPS amount and zero IEPS percentage.
            Importe2 = "0"
            PorcientoIva = CStr(dgDetalle.Rows(i).Cells("clPorcientoIVA").Value)
            IVA2 = "0"
            Exento = CStr(dgDetalle.Rows(i).Cells("clExento").Value)
            Dim largo, ancho, esServicioCristal, lado1, lado2, lado3, lado4 As String
            largo = CStr(dgDetalle.Rows(i).Cells("clLargoCristal").Value)
            ancho = CStr(dgDetalle.Rows(i).Cells("clAnchoCristal").Value)
            esServicioCristal = CStr(dgDetalle.Rows(i).Cells("clesServicioCristal").Value)
            Precio2 = CStr(dgDetalle.Rows(i).Cells("clPrecioFinal").Value)
            Descuento = CStr(dgDetalle.Rows(i).Cells("clDescuento").Value)
            SubTotalSinDesc = CStr(dgDetalle.Rows(i).Cells("clSubTotalSinDesc").Value)
            SubTotalConDesc = CStr(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value)
            Total = CStr(dgDetalle.Rows(i).Cells("clTotal").Value)
            lado1 = CStr(dgDetalle.Rows(i).Cells("clLado1").Value)
            lado2 = CStr(dgDetalle.Rows(i).Cells("clLado2").Value)
            lado3 = CStr(dgDetalle.Rows(i).Cells("clLado3").Value)
            lado4 = CStr(dgDetalle.Rows(i).Cells("clLado4").Value)

            Query = "INSERT INTO CotizacionesDetalle (idCotizacion,idProducto,Cantidad,Precio,PrecioFinal,PorcentajeDescuento,IvaDetalle,ObservacionesDetalle, Costo, IEPSDetalle, PorcientoIVA, PorcientoIEPS,Exento,SubTotalSinDescuentoDetalle, DescuentoDetalle, SubTotalConDescuentoDetalle,TotalDetalle,LargoCristal, AnchoCristal, esServicioCristal, Lado1, Lado2, Lado3, Lado4) " &
                "VALUES (@idCotizacion,@idProducto,@Cantidad,@Precio,@PrecioFinal,@PorcentajeDescuento,@IvaDetalle,@ObservacionesDetalle,@Costo,@IEPSDetalle,@PorcientoIVA,@PorcientoIEPS,@Exento,@SubTotalSinDescuentoDetalle,@DescuentoDetalle,@SubTotalConDescuentoDetalle,@TotalDetalle,@LargoCristal,@AnchoCristal,@esServicioCristal,@Lado1,@Lado2,@Lado3,@Lado4);"
            Dim ComandoDetalle As New SqlCommand(Query)
            ComandoDetalle.CommandType = CommandType.Text
            With ComandoDetalle.Parameters
                .AddWithValue("@idCotizacion", idCot)
                .AddWithValue("@idProducto", idProducto)
                ' Quantity, prices, discount percentage, VAT, VAT percentage and cost lose "," and
                ' "$" as in the header. Exento, the subtotals, discount, total, dimensions and
                ' sides go exactly as the cell text.
                .AddWithValue("@Cantidad", Cantidad.Replace(",", ""))
                .AddWithValue("@Precio", Precio.Replace(",", "").Replace("$", ""))
                .AddWithValue("@PrecioFinal", Precio2.Replace(",", "").Replace("$", ""))
                .AddWithValue("@PorcentajeDescuento", PorcientoDescuento.Replace(",", "").Replace("$", ""))
                .AddWithValue("@IvaDetalle", Iva.Replace(",", "").Replace("$", ""))
                ' If(...) sends an empty string when the observation cell yields Nothing.
                .AddWithValue("@ObservacionesDetalle", If(Observaciones, ""))
                .AddWithValue("@Costo", Costo.Replace(",", "").Replace("$", ""))
                .AddWithValue("@IEPSDetalle", Importe2.Replace(",", "").Replace("$", ""))
                .AddWithValue("@PorcientoIVA", PorcientoIva.Replace(",", "").Replace("$", ""))
                .AddWithValue("@PorcientoIEPS", IVA2.Replace(",", "").Replace("$", ""))
                .AddWithValue("@Exento", Exento)
                .AddWithValue("@SubTotalSinDescuentoDetalle", SubTotalSinDesc)
                .AddWithValue("@DescuentoDetalle", Descuento)
                .AddWithValue("@SubTotalConDescuentoDetalle", SubTotalConDesc)
                .AddWithValue("@TotalDetalle", Total)
                .AddWithValue("@LargoCristal", largo)
                .AddWithValue("@AnchoCristal", ancho)
                .AddWithValue("@esServicioCristal", esServicioCristal)
                .AddWithValue("@Lado1", lado1)
                .AddWithValue("@Lado2", lado2)
                .AddWithValue("@Lado3", lado3)
                .AddWithValue("@Lado4", lado4)
            End With
            ArrDetalle.Add(ComandoDetalle)
        Next
        Return ArrDetalle
    End Function

    Private Sub txtFecha_Leave(sender As Object, e As EventArgs) Handles txtFecha.Leave
        ' "/  /" is what the masked date box holds when nothing has been typed, so an empty date
        ' is not checked.
        If Not txtFecha.Text.Trim = "/  /" Then
            Try
                ' Only 10-character text is handed to CDate. Anything shorter or longer shows the
                ' error and returns focus to the box, and a CDate failure reaches the Catch with
                ' the same message.
                If txtFecha.Text.Trim.Length = 10 Then
                    'Trabajar con fecha
                    Dim fec As Date = CDate(txtFecha.Text)
                Else
                    ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                    txtFecha.Focus()
                    Exit Sub
                End If
            Catch ex As Exception
                ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                txtFecha.Focus()
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Returns 0 when the query fails or returns NULL. The function value is never assigned on
    ''' those paths, and the Catch shows the error.
    ''' </summary>
    Private Function fnTotalPagado() As Double
        ' Asks the database function fnCotizacionTotalCobrado for the amount collected on the
        ' quote whose key is in txtidCotizacion.
        Using ConexionSQL As New SqlConnection(StringConection)
            ConexionSQL.Open()
            Using ComandoSQL As SqlCommand = ConexionSQL.CreateCommand
                Dim Query As String = ""

                ComandoSQL.Connection = ConexionSQL
                Try
                    ComandoSQL.CommandText = "select dbo.fnCotizacionTotalCobrado(@idCotizacion) "
                    ComandoSQL.Parameters.AddWithValue("@idCotizacion", txtidCotizacion.Text)
                    ' Assigning to the function name sets the return value, and Exit Function
                    ' returns it at once; the Finally still closes the connection. A NULL result
                    ' makes CDbl throw.
                    fnTotalPagado = CDbl(ComandoSQL.ExecuteScalar)
                    Exit Function
                Catch ex As Exception
                    ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Finally
                    If ConexionSQL.State = ConnectionState.Open Then
                        ConexionSQL.Close()
                    End If
                End Try
            End Using

        End Using
    End Function

    ''' <summary>
    ''' Entering the box first hides the customer grid, then searches again when it holds text.
    ''' While Buscando is True, no search runs.
    ''' </summary>
    Private Sub txtCodigoCliente_Enter(sender As Object, e As EventArgs) Handles txtCodigoCliente.Enter
        dgClientes.Visible = False
        If Not Buscando Then
            If txtCodigoCliente.Text.Length > 0 Then
                dgClientes.Visible = True
                Call BuscarClientes()
            Else
                dgClientes.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills dgClientes with the current company's customers whose RFC or name contains the typed
    ''' text, ordered by name. Each row adds the last observation and the commission agent's name,
    ''' and both fall back to empty text through isNull and the LEFT OUTER JOIN.
    ''' </summary>
    Private Sub BuscarClientes()
        Using ConexionSQL As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                Dim strSQL As New StringBuilder
                strSQL.Append("SELECT idCliente,RFC,C.Nombre,Calle,Colonia,Municipio, ")
                strSQL.Append("isNull(dbo.fnUltimaObservacionCliente(idCliente),'') as Observaciones,   ")
                strSQL.Append("isNull(CM.Nombre,'') as Vendedor ")
                strSQL.Append("FROM Cliente  C ")
                strSQL.Append("LEFT OUTER JOIN  Comisionista CM On C.idComisionista= CM.idComisionista ")
                strSQL.Append(" Where  C.idEmpresa =")
                strSQL.Append(DatosEmpresa.idEmpresa)
                If txtCodigoCliente.Text.Trim.Length > 0 Then
                    strSQL.Append(" and (RFC like '%")
                    ' The search text is placed straight into the SQL literal with single quotes
                    ' doubled, so O'Neil becomes O''Neil. The "%" on both sides matches the text
                    ' anywhere in RFC or name.
                    strSQL.Append(txtCodigoCliente.Text.Trim.Replace("'", "''")).Append("%' ")
                    strSQL.Append(" Or  C.Nombre like '%")
                    strSQL.Append(txtCodigoCliente.Text.Trim.Replace("'", "''")).Append("%') ")
                End If
                strSQL.Append(" ORDER BY C.Nombre")
                dgClientes.DataSource = LoadDataSet(strSQL.ToString, ConexionSQL)
                ' Columns are found by the query's output names; C.Nombre arrives as "Nombre".
                ' idCliente is hidden but is still read by the selection handlers.
                dgClientes.Columns("idCliente").Visible = False
                dgClientes.Columns("RFC").Width = 100
                dgClientes.Columns("Nombre").Width = 400
                dgClientes.Columns("Calle").Width = 100
                dgClientes.Columns("Colonia").Width = 100
                dgClientes.Columns("Municipio").Width = 100
                dgClientes.ClearSelection()
                strSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The Finally restores the hand cursor whether or not the query worked.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Each change of text runs a new database query while Buscando is False, and emptying the box
    ''' hides the grid.
    ''' </summary>
    Private Sub txtCodigoCliente_TextChanged(sender As Object, e As EventArgs) Handles txtCodigoCliente.TextChanged
        If Not Buscando Then
            If txtCodigoCliente.Text.Length > 0 Then
                dgClientes.Visible = True
                Call BuscarClientes()
            Else
                dgClientes.Visible = False
            End If
        End If
    End Sub

    Private Sub dgClientes_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgClientes.CellContentClick
        Dim rowI As Integer
        Dim idCliente As Integer
        'Si cambia el registro seleccionado actualiza variables
        Try
            rowI = e.RowIndex
            ' A header click gives RowIndex -1 and loads nothing.
            If rowI >= 0 Then
                ' sender is the grid, used late-bound. Writing the RFC into txtCodigoCliente
                ' raises TextChanged, which runs BuscarClientes again unless Buscando is True.
                idCliente = sender.Rows(rowI).Cells("idCliente").Value
                txtCodigoCliente.Text = sender.Rows(rowI).Cells("RFC").Value
                arrDatosCliente = fnDatosCliente(CStr(idCliente))
            End If
        Catch ex As Exception
            ShowErrorMessage("Seleccione el cliente.", DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgClientes_Enter(sender As Object, e As EventArgs) Handles dgClientes.Enter
        If dgClientes.RowCount > 0 Then
            dgClientes.Rows(0).Selected = True
            ' Column 0 is the hidden idCliente, and DataGridView will not make a hidden cell
            ' current, so the first visible cell, index 1, is used.
            dgClientes.CurrentCell = dgClientes.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgClientes_KeyDown(sender As Object, e As KeyEventArgs) Handles dgClientes.KeyDown
        If e.KeyCode = Keys.Return Then
            ' Marking Enter as handled stops the grid from moving down a row, so the chosen
            ' customer stays selected. KeyUp then moves focus to txtNombreCliente, which raises
            ' Leave and loads that customer.
            e.Handled = True
        End If
    End Sub

    Private Sub dgClientes_KeyUp(sender As Object, e As KeyEventArgs) Handles dgClientes.KeyUp
        If e.KeyCode = Keys.Return Then
            txtNombreCliente.Focus()
        End If
    End Sub

    Private Sub dgClientes_Leave(sender As Object, e As EventArgs) Handles dgClientes.Leave
        Dim rowI As Integer
        Dim idCliente As Integer
        Try
            If dgClientes.RowCount > 0 Then
                If dgClientes.SelectedCells.Count > 0 Then
                    ' The row comes from the second entry of SelectedCells. With only one cell
                    ' selected, this index throws and the Catch shows the prompt.
                    rowI = dgClientes.SelectedCells(1).RowIndex
                    idCliente = CInt(dgClientes.Rows(rowI).Cells("idCliente").Value)
                    If rowI >= 0 Then
                        txtCodigoCliente.Text = CStr(dgClientes.Rows(rowI).Cells("RFC").Value)
                        arrDatosCliente = fnDatosCliente(CStr(idCliente))
                    End If
                End If
            Else
                ' An empty grid means no customer matched. Indexes 0 through 31 of arrDatosCliente
                ' are blanked so GuardarCotizacion does not send the previous customer's data.
                For i As Integer = 0 To 31
                    arrDatosCliente(i) = ""
                Next
                txtNombreCliente.Text = ""
                MessageBox.Show("Cliente no existe", DatosEmpresa.Nombre)
            End If
        Catch ex As Exception
            ShowErrorMessage("Seleccione Cliente", DatosEmpresa.Nombre)
        End Try
        ' The grid is hidden on every path out, including after an error.
        dgClientes.Visible = False
    End Sub

    Private Sub txtIdentificador_Enter(sender As Object, e As EventArgs) Handles txtIdentificador.Enter
        dgClientes.Visible = False
        ' The product search starts only when the text is longer than the configured count. With a
        ' setting of 2, "abc" searches and "ab" hides dgProductos.
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgProductos.Visible = True
            Call BuscarProductos()
        Else
            dgProductos.Visible = False
        End If
    End Sub

End Class
