' Saves invoices for the bulk-invoicing form and keeps the client grid's numbering and selection
' in step. CrearFactura reads the next folio through fnFolioDocumento, inserts the invoice header
' through a stored procedure, runs the detail inserts built by GuardarDetalle and advances the
' folio counter, all inside one transaction, and returns the new invoice id or 0. The header takes
' its currency id from slot 0 of the form field arrMoneda, and payment data from the template
' array the caller passes in. fnDatosMoneda looks up a currency by abbreviation. DameFolio,
' DameMailCliente and DameSello each read one column for an invoice or a client on their own
' connection.
Imports System.Data.SqlClient
Imports ClassDatos
Imports Telerik.WinControls.UI
Imports System.IO
Imports Newtonsoft.Json
Imports ClassCFDi_RALNEZO_V32
Partial Public Class frmFacturaMasivaGAS
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Numbers each grid row header from 1 upward and returns the row count. After a removal the
    ''' rows below shift up, so renumbering every row closes the gap; with no rows the loop does
    ''' nothing and 0 comes back.
    ''' </summary>
    Private Function fnCantClientes() As Integer
        Dim CantClientes As Integer = 0
        For x = 0 To dgDetalle.RowCount - 1
            dgDetalle.Rows(x).HeaderCell.Value = (x + 1).ToString
        Next
        CantClientes = 0
        CantClientes = dgDetalle.RowCount
        Return CantClientes
    End Function

    ''' <summary>
    ''' Removes a client row when its Eliminar cell is clicked. A row whose clUUID cell has a value
    ''' is refused with a message, because the code treats that value as a sign that an invoice
    ''' already exists for the client.
    ''' </summary>
    Private Sub dgDetalle_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        ' Clicks on headers report an index of -1, so both the column and the row index are
        ' checked before the grid is indexed.
        If (e.ColumnIndex > -1 AndAlso dgDetalle.Columns(e.ColumnIndex).Name = "Eliminar") Then
            If e.RowIndex >= 0 Then
                Dim rowSelect As Integer = e.RowIndex
                ' sender is the grid that raised the event, so the UUID is read late-bound from
                ' its clUUID cell. A null or empty value lets the removal go ahead.
                Dim prdUUID As String = sender.Rows(rowSelect).Cells("clUUID").Value
                If Not String.IsNullOrEmpty(prdUUID) Then
                    datos.ShowMessage("No se puede eliminar este cliente ya que tiene factura asociada. ", DatosEmpresa.Nombre)
                    Return
                End If

                dgDetalle.Rows.RemoveAt(e.RowIndex)
                ' fnCantClientes also renumbers the row headers, so the count box and the
                ' numbering both match the grid after the removal.
                txtCantClientes.Text = fnCantClientes()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies chkTodos' checked state into the clFacturar cell of every row. Both branches loop
    ''' over all rows, and an empty grid skips both loops.
    ''' </summary>
    Private Sub chkTodos_Click(sender As Object, e As EventArgs) Handles chkTodos.Click
        If chkTodos.Checked = True Then
            For x = 0 To dgDetalle.Rows.Count - 1
                dgDetalle.Rows(x).Cells("clFacturar").Value = True
            Next
        Else
            For x = 0 To dgDetalle.Rows.Count - 1
                dgDetalle.Rows(x).Cells("clFacturar").Value = False
            Next
        End If
    End Sub

    ''' <summary>
    ''' Looks up a currency by its abbreviation and returns idMoneda, Descripcion and Abreviatura in
    ''' slots 0 to 2. With no match, those slots stay empty strings. On an error the message is
    ''' shown and the same empty slots come back, so callers cannot tell an error from a missing
    ''' currency.
    ''' </summary>
    Public Function fnDatosMoneda(ByVal moneda As String) As String()
        Dim vMoneda(3) As String
        Using cnn2 As New SqlConnection(StringConection)
            Dim I As Integer
            Try
                For I = 0 To 2
                    vMoneda(I) = ""
                Next
                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select idMoneda,Descripcion,Abreviatura From Monedas Where Abreviatura=@Mon "
                        .Parameters.AddWithValue("@Mon", moneda)
                        .Connection = cnn2
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader()
                            ' Read is called before HasRows is checked. HasRows reports whether
                            ' the result set has any rows at all, so only the first matching row
                            ' is used.
                            dr.Read()
                            If dr.HasRows = True Then
                                vMoneda(0) = dr("idMoneda")
                                vMoneda(1) = dr("Descripcion")
                                vMoneda(2) = dr("Abreviatura")
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If cnn2.State = ConnectionState.Open Then cnn2.Close()
            End Try
        End Using
        Return vMoneda
    End Function
    ''' <summary>
    ''' Returns an 11-slot array whose slots 0 to 9 start as "0". When the procedure returns no row
    ''' or throws, they stay "0", and callers treat slot 0 = "0" as "no folio row"; a throw puts its
    ''' message in slot 10. Only the first row is read. Slot 5 holds UltimoFolioUsado.
    ''' </summary>
    Private Function fnFolioDocumento(ByVal idTipoDoc As Integer, ByVal vSerie As String) As String()

        Dim vFD(10) As String
        Using cnnFD As New SqlConnection(StringConection)
            Dim I As Integer
            For I = 0 To 9
                vFD(I) = "0"
            Next
            Try

                Using cmdFD As New SqlCommand
                    With cmdFD
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of 0 lets the folio procedure run without a time limit.
                        .CommandTimeout = 0
                        .CommandText = "SPFolioDocumento"
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Parameters.AddWithValue("@idTipoDoc", idTipoDoc)
                        .Parameters.AddWithValue("@Serie", vSerie)
                        .Connection = cnnFD
                        .Connection.Open()

                        Using drFD As SqlDataReader = .ExecuteReader()
                            drFD.Read()
                            ' Only these six columns are copied. Slots 6 to 9 keep their initial
                            ' "0".
                            If drFD.HasRows = True Then
                                vFD(0) = drFD("idEmpresaFolio")
                                vFD(1) = drFD("idEmpresa")
                                vFD(2) = drFD("idTipoDocumento")
                                vFD(3) = drFD("Serie")
                                vFD(4) = drFD("FolioInicial")
                                vFD(5) = drFD("UltimoFolioUsado")

                            End If


                        End Using
                    End With

                End Using
            Catch ex As Exception
                ' On success slot 10 stays Nothing. CrearFactura uses exactly that test to tell a
                ' failed lookup from a successful one.
                vFD(10) = ex.Message
            Finally
                If cnnFD.State = ConnectionState.Open Then cnnFD.Close()

            End Try
        End Using

        Return vFD
    End Function
#Region "Guardar Factura"
    ''' <summary>
    ''' Saves one invoice for idCliente and returns its new id. It returns 0 when the folio lookup
    ''' throws or when any step of the transaction fails. DatosPlantilla supplies the payment form,
    ''' method and conditions in slots 1 to 3 and the CFDI use in slot 5. Importe is the invoice
    ''' total and may contain $ and thousands commas.
    ''' </summary>
    Private Function CrearFactura(ByVal DatosPlantilla() As String, ByVal idCliente As String, ByVal vEsCFD As Boolean, ByVal vSerie As String, ByVal Importe As String) As Integer

        Dim idFact As Integer = 0
        ' The folder for the current month under RutaArchivos is created if it is missing.
        ' CreateDirectory also creates any missing parent folders.
        Dim mes As String = fnMesActual(Now)
        If Not IO.Directory.Exists(RutaArchivos & mes) Then
            IO.Directory.CreateDirectory(RutaArchivos & mes)
        End If

        Dim Folio As Integer = 0

        For I = 0 To 9
            arrFolioDocumento(I) = "0"
        Next
        ' cbTipoDocumento.SelectedValue supplies the document type here, in the header insert and
        ' in the folio update. That makes the folio row read here the same row that gets updated
        ' later.
        arrFolioDocumento = fnFolioDocumento(cbTipoDocumento.SelectedValue, vSerie)
        ' A message in slot 10 means the folio query threw. Nothing has been written yet, so
        ' returning 0 leaves the database unchanged.
        If arrFolioDocumento(10) IsNot Nothing Then
            MessageBox.Show(arrFolioDocumento(10))
            Return 0
        End If

        ' fnFolioDocumento leaves index 0 as "0" when no folio row comes back;
        ' Folio then stays 0. Otherwise it is one past the last used, e.g. UltimoFolioUsado 41
        ' gives folio 42.
        If Not arrFolioDocumento(0) = "0" Then
            Folio = CInt(arrFolioDocumento(5)) + 1
        End If

        ' IVA is fixed at 0, so the subtotal equals the whole Importe. With an Importe of 500, for
        ' example, the subtotal is 500 and the IVA is 0.
        Dim vSubTotalConIVA As Double = 0
        Dim vSubTotal As Double = Importe - vSubTotalConIVA

        Dim n As New Numalet
        Dim Total_Letras As String
        n.MascaraSalidaDecimal = "00/100 MXN"
        n.SeparadorDecimalSalida = " PESOS "
        ' The $ and commas are stripped before CDbl so a formatted amount such as 1,250.00 parses.
        ' Numalet then writes the amount in words, with the mask and separator set above shaping
        ' how the cents and the currency read, and the result is upper-cased.
        Total_Letras = n.ToCustomCardinal(CDbl(Importe.Replace("$", "").Replace(",", ""))).ToUpper()


        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using cmd As SqlCommand = cn.CreateCommand
                Dim SqlString As String = ""
                ' One transaction covers the header insert, every detail insert and the folio
                ' update, so either all of them are saved or none is.
                Dim Transaction As SqlClient.SqlTransaction = cn.BeginTransaction()
                cmd.Connection = cn
                cmd.Transaction = Transaction

                Try

                    With cmd
                        .CommandType = CommandType.StoredProcedure
                        .CommandTimeout = 0
                        .CommandText = "SPInsertFactura"
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Parameters.AddWithValue("@idTipoDocumento", cbTipoDocumento.SelectedValue)
                        .Parameters.AddWithValue("@idCliente", idCliente)
                        .Parameters.AddWithValue("@idFormaPago", DatosPlantilla(1))
                        .Parameters.AddWithValue("@idMetodoPago", DatosPlantilla(2))
                        .Parameters.AddWithValue("@idCondicionesPago", DatosPlantilla(3))
                        .Parameters.AddWithValue("@Serie", vSerie)
                        .Parameters.AddWithValue("@Folio", Folio)
                        ' Fecha comes from fnFechaServidor, while FechaSAT uses the local clock
                        ' formatted as yyyy-MM-ddTHH:mm:ss.
                        .Parameters.AddWithValue("@Fecha", FechaISO(fnFechaServidor))
                        .Parameters.AddWithValue("@FechaSAT", Format(Now, "yyyy-MM-ddTHH:mm:ss"))
                        .Parameters.AddWithValue("@SerieCertificado", DatosEmpresaCertificado.Serie)
                        .Parameters.AddWithValue("@Certificado", DatosEmpresaCertificado.Certificado)
                        ' The original string and the digital seal are stored empty; this method
                        ' does not produce them.
                        .Parameters.AddWithValue("@CadenaOriginal", "")
                        .Parameters.AddWithValue("@SelloDigital", "")
                        .Parameters.AddWithValue("@PorcentajeDescuento", 0)
                        .Parameters.AddWithValue("@SubTotalAntesDescuento", vSubTotal)
                        .Parameters.AddWithValue("@ImporteDescuento", 0)
                        .Parameters.AddWithValue("@SubTotalConDescuento", vSubTotal)
                        .Parameters.AddWithValue("@ImporteIVA", vSubTotalConIVA)
                        ' The total is bound as the stripped string, while the subtotals above are
                        ' bound as Double values.
                        .Parameters.AddWithValue("@Total", Importe.Replace("$", "").Replace(",", ""))
                        .Parameters.AddWithValue("@DatosEnvio", "")
                        .Parameters.AddWithValue("@Estatus", "A")
                        .Parameters.AddWithValue("@TotalLetras", Total_Letras)
                        .Parameters.AddWithValue("@ImporteIEPS", 0)
                        .Parameters.AddWithValue("@ImporteRetIVA", 0)
                        .Parameters.AddWithValue("@ImporteISR", 0)
                        .Parameters.AddWithValue("@ImporteIMCD", 0)
                        .Parameters.AddWithValue("@ImporteISSH", "0")
                        .Parameters.AddWithValue("@RutaXML", "")
                        ' arrMoneda must already hold a currency row before this runs, because
                        ' slot 0 is read as idMoneda.
                        .Parameters.AddWithValue("@idMoneda", arrMoneda(0))
                        .Parameters.AddWithValue("@TipoCambio", 1)
                        .Parameters.AddWithValue("@Facturado", vEsCFD)
                        .Parameters.AddWithValue("@NumCtaPago", "")
                        .Parameters.AddWithValue("@idUsuario", idUsuario)
                        .Parameters.AddWithValue("@Propina", "0")
                        .Parameters.AddWithValue("@LlavePrivada", DatosEmpresaCertificado.LlavePrivada)
                        .Parameters.AddWithValue("@RutaCertificado", DatosEmpresaCertificado.RutaCertificado)
                        .Parameters.AddWithValue("@idPAC", 3)
                        .Parameters.AddWithValue("@idNotaVenta", 0)
                        .Parameters.AddWithValue("@NotariaEscritura", "")
                        .Parameters.AddWithValue("@DescripcionRetencionUno", "")
                        .Parameters.AddWithValue("@ImporteRetencionUno", 0)
                        .Parameters.AddWithValue("@DescripcionRetencionDos", "")
                        .Parameters.AddWithValue("@ImporteRetencionDos", 0)
                        .Parameters.AddWithValue("@TasaRetencionUno", 0)
                        .Parameters.AddWithValue("@TasaRetencionDos", 0)
                        .Parameters.AddWithValue("@idVendedor", 0)
                        .Parameters.AddWithValue("@DescImpLocalTrasladado", "")
                        .Parameters.AddWithValue("@usoCFDi", DatosPlantilla(5))
                        .Parameters.AddWithValue("@TipoRelacion", 0)
                        .Parameters.AddWithValue("@TipoComprobante", "I")
                        .Parameters.AddWithValue("@ObservacionesReceta", "")
                        ' The procedure returns the new invoice id through this output parameter.
                        ' The detail rows need that id before they can be inserted.
                        Dim p As New SqlParameter("@idFactura", SqlDbType.Int)
                        p.Direction = ParameterDirection.Output
                        cmd.Parameters.Add(p)
                        cmd.ExecuteNonQuery()
                        ' The output value comes back as an object. It is turned into a string and
                        ' then converted to Integer when assigned to idFact.
                        idFact = cmd.Parameters("@idFactura").Value.ToString
                    End With
                    cmd.CommandType = CommandType.Text
                    ' GuardarDetalle returns commands with no connection. Each one is bound to
                    ' this connection and transaction before it runs, and the Using block disposes
                    ' it afterwards. An empty template inserts no lines.
                    Dim arr As ArrayList = GuardarDetalle(idFact, Importe)
                    For Each s As SqlCommand In arr
                        Using s
                            s.Connection = cn
                            s.Transaction = Transaction
                            s.ExecuteNonQuery()
                        End Using
                    Next

                    ' Clearing the parameters drops the procedure's parameters, including the
                    ' output one, so the same command can be reused for the plain-text update.
                    cmd.Parameters.Clear()
                    ' isnull(Serie,'') lets a folio row stored with a null series match when
                    ' vSerie is Nothing or empty. The parameter below turns Nothing into an empty
                    ' string for the same reason.
                    cmd.CommandText = "Update EmpresaFolios Set UltimoFolioUsado = @Folio Where idEmpresa = @idEmpresa and idTipoDocumento = @idTipoDocumento and isnull(Serie,'') = @Serie"
                    cmd.Parameters.AddWithValue("@Folio", Folio)
                    cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                    cmd.Parameters.AddWithValue("@idTipoDocumento", cbTipoDocumento.SelectedValue)
                    cmd.Parameters.AddWithValue("@Serie", If(vSerie, ""))
                    cmd.ExecuteNonQuery()
                    ' The commit comes only after the folio update, so a failed detail insert
                    ' never advances UltimoFolioUsado and the next invoice gets the same folio
                    ' again.
                    Transaction.Commit()
                Catch ex As Exception
                    ' On any failure the message is shown, the whole transaction is rolled back
                    ' and the caller gets 0.
                    MessageBox.Show(ex.Message)
                    Transaction.Rollback()
                    idFact = 0
                Finally
                    If cn.State = ConnectionState.Open Then cn.Close()
                End Try
            End Using
        End Using
        Return idFact
    End Function

    ''' <summary>
    ''' Builds one INSERT per template row, each with quantity 1 and IVA 0, and as price and total
    ''' the share of Importe that the row has in the template's subtotal (the last row takes the
    ''' remainder). For example, Importe 500 and template rows of 100 and 300 give lines of 125 and 375.
    ''' An empty template gives an empty list. The commands have no connection; the caller must
    ''' attach one and dispose them.
    ''' </summary>
    Private Function GuardarDetalle(ByVal idFact As Integer, ByVal Importe As String) As ArrayList
        Dim sqlString As String = ""
        Dim arrSqlDetalles As New ArrayList

        ' vSubTotalConIVA starts as the whole Importe. Inside the loop it is reused to hold each
        ' line's amount.
        Dim vSubTotalConIVA As Double = CDbl(Importe)
        Dim vSubTotal As Double = 0
        Dim vSubTotalReal As Double = Importe - vSubTotal


        ' Adds up the template's discounted subtotals, each converted with CDbl. This sum is the
        ' base for each row's share of Importe.
        Dim totalPlantilla As Double = dgPlantilla.Rows.Cast(Of DataGridViewRow)().Sum(Function(f) CDbl(f.Cells("clSubTotalConDesc").Value))
        ' restante tracks how much of Importe is still unassigned, so the last row absorbs any
        ' rounding difference.
        Dim restante As Double = vSubTotalConIVA
        For X As Integer = 0 To dgPlantilla.Rows.Count - 1
            ' Every row before the last gets its proportional share, rounded to 2 decimals, and
            ' the last row gets whatever remains. With an Importe of 100 and three equal rows, the
            ' lines are 33.33, 33.33 and 33.34. When the template total is 0, the first row takes
            ' all of Importe and any later rows get 0.
            vSubTotalReal = If(X < dgPlantilla.Rows.Count - 1 AndAlso totalPlantilla <> 0, Math.Round(CDbl(Importe) * CDbl(dgPlantilla.Rows(X).Cells("clSubTotalConDesc").Value) / totalPlantilla, 2), Math.Round(restante, 2))
            vSubTotalConIVA = vSubTotalReal
            restante -= vSubTotalReal

            Dim idProductoCFDi As Integer = dgPlantilla.Rows(X).Cells("clidProducto").Value
            Dim identificador As String = dgPlantilla.Rows(X).Cells("clIdentificador").Value
            Dim prdNombre As String = dgPlantilla.Rows(X).Cells("clProducto").Value
            Dim CantDetalle As String = "1"
            ' The price, subtotal and total all carry the same line amount, because the quantity
            ' is 1 and no discount applies.
            Dim PrecioInicialDetalle As String = vSubTotalReal
            Dim PrecioFinalDetalle As String = vSubTotalConIVA
            Dim prdSubTotal As String = vSubTotalReal
            Dim prdDescuentoPorciento As String = "0"
            Dim descuentoDetalle As String = "0"
            Dim prdTotal As String = vSubTotalReal
            ' prdIva takes vSubTotal, which is always 0 here. Each line's IVA amount is therefore
            ' 0, while the IVA rate is still copied from the template.
            Dim prdIva As String = vSubTotal
            Dim prdIeps As String = "0"
            Dim prdRetIva As String = "0"
            Dim prdIsr As String = "0"
            Dim prdImcd As String = "0"
            Dim prdIssh As String = "0"
            Dim TotalDetalle As String = vSubTotalConIVA
            ' Every line gets the form's txtNombre text as its observation.
            Dim prdNotas As String = txtNombre.Text
            Dim auxDescripcion As String = ""
            Dim auxCurp As String = ""
            Dim auxEducativo As String = ""
            Dim auxRVOE As String = ""
            Dim auxAduana As String = ""
            Dim auxFechaPedimento As String = ""
            Dim auxPedimento As String = ""
            Dim auxPredial As String = ""
            Dim ExistenciaFinal As String = "0"
            Dim IdSeries As String = ""
            Dim IdLotes As String = ""
            Dim impLocTrasl As String = ""
            Dim prdPorcientoIEPSDetalle As String = "0"
            Dim prdPorcientoIvaDetalle As String = dgPlantilla.Rows(X).Cells("clPorcientoIVA").Value
            Dim prdPorcientoRetIVADetalle As String = "0"
            Dim prdPorcientoISRDetalle As String = "0"
            Dim esExento As String = "0"
            Dim esPaquete As String = "0"
            Dim factorExistencia As String = "1"

            If factorExistencia = "" Then factorExistencia = "1"

            ' ROWLOCK asks SQL Server to take row-level locks for this insert.
            sqlString = "INSERT INTO FacturasDetalle  WITH (ROWLOCK) " _
                    & "(idFactura,idProducto,IdentificadorProducto,DescripcionProducto," _
                    & "Cantidad,PrecioInicial,PrecioFinal,PorcentajeDescuento," _
                    & " DescuentoDetalle,ImporteIVA,IEPS," _
                    & " RetIVA, ISR, IMCD, ISSH, SubTotalSinDescuentoDetalle, SubTotalConDescuentoDetalle," _
                    & " TotalDetalle, Observaciones, nombreAlumno,CURP,nivelEducativo,autRVOE, ComplementoAduana," _
                    & " ComplementoFechaPedimento,ComplementoPedimento, CuentaPredial, ExistenciaFinal," _
                    & " idProductoSeries, idProductoLotes, PorcientoIEPS,DescImpLocalTrasladado," _
                    & " PorcientoIVA, PorcientoRetIVA, PorcientoISR, Exento, esPaquete, FactorExistencia) VALUES " _
                    & "(@idFactura,@idProducto,@IdentificadorProducto,@DescripcionProducto," _
                    & "@Cantidad,@PrecioInicial,@PrecioFinal,@PorcentajeDescuento," _
                    & "@DescuentoDetalle,@ImporteIVA,@IEPS," _
                    & "@RetIVA,@ISR,@IMCD,@ISSH,@SubTotalSinDescuentoDetalle,@SubTotalConDescuentoDetalle," _
                    & "@TotalDetalle,@Observaciones,@nombreAlumno,@CURP,@nivelEducativo,@autRVOE,@ComplementoAduana," _
                    & "@ComplementoFechaPedimento,@ComplementoPedimento,@CuentaPredial,@ExistenciaFinal," _
                    & "@idProductoSeries,@idProductoLotes,@PorcientoIEPS,@DescImpLocalTrasladado," _
                    & "@PorcientoIVA,@PorcientoRetIVA,@PorcientoISR,@Exento,@esPaquete,@FactorExistencia);"

            Dim cmdDetalle As New SqlCommand(sqlString)
            With cmdDetalle.Parameters
                .AddWithValue("@idFactura", idFact)
                .AddWithValue("@idProducto", idProductoCFDi)
                ' If(x, "") replaces Nothing with an empty string, so the parameter always carries
                ' a value even when the template cell is empty.
                .AddWithValue("@IdentificadorProducto", If(identificador, ""))
                .AddWithValue("@DescripcionProducto", If(prdNombre, ""))
                .AddWithValue("@Cantidad", CantDetalle.Replace(",", ""))
                .AddWithValue("@PrecioInicial", PrecioInicialDetalle.Replace(",", "").Replace("$", ""))
                .AddWithValue("@PrecioFinal", PrecioFinalDetalle.Replace(",", "").Replace("$", ""))
                .AddWithValue("@PorcentajeDescuento", prdDescuentoPorciento.Replace(",", ""))
                .AddWithValue("@DescuentoDetalle", descuentoDetalle.Replace(",", ""))
                .AddWithValue("@ImporteIVA", prdIva.Replace(",", "").Replace("$", ""))
                .AddWithValue("@IEPS", prdIeps.Replace(",", "").Replace("$", ""))
                .AddWithValue("@RetIVA", prdRetIva.Replace(",", "").Replace("$", ""))
                .AddWithValue("@ISR", prdIsr.Replace(",", "").Replace("$", ""))
                .AddWithValue("@IMCD", prdImcd.Replace(",", "").Replace("$", ""))
                .AddWithValue("@ISSH", prdIssh.Replace(",", "").Replace("$", ""))
                .AddWithValue("@SubTotalSinDescuentoDetalle", prdSubTotal.Replace(",", "").Replace("$", ""))
                .AddWithValue("@SubTotalConDescuentoDetalle", prdTotal.Replace(",", "").Replace("$", ""))
                .AddWithValue("@TotalDetalle", TotalDetalle.Replace(",", "").Replace("$", ""))
                .AddWithValue("@Observaciones", If(prdNotas, ""))
                .AddWithValue("@nombreAlumno", auxDescripcion)
                .AddWithValue("@CURP", auxCurp)
                .AddWithValue("@nivelEducativo", auxEducativo)
                .AddWithValue("@autRVOE", auxRVOE)
                .AddWithValue("@ComplementoAduana", auxAduana)
                .AddWithValue("@ComplementoFechaPedimento", auxFechaPedimento)
                .AddWithValue("@ComplementoPedimento", auxPedimento)
                .AddWithValue("@CuentaPredial", auxPredial)
                .AddWithValue("@ExistenciaFinal", ExistenciaFinal)
                .AddWithValue("@idProductoSeries", IdSeries)
                .AddWithValue("@idProductoLotes", IdLotes)
                .AddWithValue("@PorcientoIEPS", prdPorcientoIEPSDetalle)
                .AddWithValue("@DescImpLocalTrasladado", impLocTrasl)
                .AddWithValue("@PorcientoIVA", If(prdPorcientoIvaDetalle, ""))
                .AddWithValue("@PorcientoRetIVA", prdPorcientoRetIVADetalle)
                .AddWithValue("@PorcientoISR", prdPorcientoISRDetalle)
                .AddWithValue("@Exento", esExento)
                .AddWithValue("@esPaquete", esPaquete)
                .AddWithValue("@FactorExistencia", factorExistencia)
            End With

            ' The command is only collected here, not run. It runs later inside CrearFactura's
            ' transaction, in template row order.
            arrSqlDetalles.Add(cmdDetalle)

        Next

        Return arrSqlDetalles
    End Function

    ''' <summary>
    ''' Reads the Folio stored for one invoice id with a scalar query on its own connection, outside
    ''' CrearFactura's transaction.
    ''' </summary>
    Private Function DameFolio(ByVal idFact As String) As Integer
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using cmd As SqlCommand = cn.CreateCommand
                Dim strSQL As String = ""
                Dim vFolio As Integer
                cmd.Connection = cn
                Try
                    cmd.CommandText = "select  Folio from facturas Where idFactura =  @idFactura"
                    cmd.Parameters.AddWithValue("@idFactura", idFact)
                    ' ExecuteScalar returns the first column of the first row, and the assignment
                    ' converts it to Integer.
                    vFolio = cmd.ExecuteScalar
                    Return vFolio
                Catch ex As Exception
                Finally
                    If cn.State = ConnectionState.Open Then cn.Close()
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Reads a client's email by id on its own connection.
    ''' </summary>
    Private Function DameMailCliente(ByVal idCli As String) As String
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using cmd As SqlCommand = cn.CreateCommand
                Dim strSQL As String = ""
                Dim vMail As String
                cmd.Connection = cn
                Try
                    ' isnull turns a null email into an empty string, so a client with no email
                    ' gives "" instead of a database null.
                    cmd.CommandText = "select  isnull(email,'') from Cliente Where idCliente =  @idCliente"
                    cmd.Parameters.AddWithValue("@idCliente", idCli)
                    ' If no client matches, ExecuteScalar returns Nothing, and the function
                    ' returns Nothing as well.
                    vMail = cmd.ExecuteScalar
                    Return vMail
                Catch ex As Exception
                Finally
                    If cn.State = ConnectionState.Open Then cn.Close()
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Reads the stored SelloDigital of one invoice by id with a scalar query on its own
    ''' connection.
    ''' </summary>
    Private Function DameSello(ByVal idFact As String) As String
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using cmd As SqlCommand = cn.CreateCommand
                Dim strSQL As String = ""
                Dim vSello As String
                cmd.Connection = cn
                Try
                    cmd.CommandText = "select  SelloDigital from facturas Where idFactura =  @idFactura"
                    cmd.Parameters.AddWithValue("@idFactura", idFact)
                    vSello = cmd.ExecuteScalar
                    Return vSello
                Catch ex As Exception
                Finally
                    If cn.State = ConnectionState.Open Then cn.Close()
                End Try
            End Using
        End Using
    End Function
#End Region
End Class
