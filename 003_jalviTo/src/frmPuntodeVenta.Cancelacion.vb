' Cancels a saved point-of-sale ticket, loads a quotation's lines into the ticket grid, maps
' keyboard shortcuts to helper dialogs, reprints tickets, edits line notes and creates the
' pending-ticket header. The detail grid dgDetalle is the shared state. Cancellation reads its
' rows to return stock, and loading a quotation fills it row by row. The cancellation runs the SQL
' built by ActivarSeries, ActualizaExistenciaLotes and ActualizaExistenciaTallas on the same
' command and transaction, so everything commits or rolls back together. txtidTicketPendiente ties
' the RowsAdded handler, which fills it, to the print handler, which deletes that pending row.
Imports System.Data.SqlClient
Imports ClassCFDi
Imports ClassDatos
Imports jalviTo.ModuleGenerales
Imports Telerik.WinControls

Partial Public Class frmPuntodeVenta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Process settings started by the calculator button. Process.Start raises an exception if this
    ''' is still Nothing when the button is clicked.
    ''' </summary>
    Private MyApp As ProcessStartInfo
    ''' <summary>
    ''' Public flag that the double-click handler sets to False just before it calls editaArticulo.
    ''' </summary>
    Public EditarArticulo As Boolean

    ''' <summary>
    ''' Clicked from code when F10 is released.
    ''' </summary>
    Friend WithEvents btnImprimirCuenta As Telerik.WinControls.UI.RadButton
    ''' <summary>
    ''' Grid columns read by name: clCantidad times clFactorExistencia is the stock returned on
    ''' cancellation; double-clicking clCantidad or clPrecioFinal opens editaArticulo;
    ''' clObservaciones holds the line notes.
    ''' </summary>
    Friend WithEvents clCantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecioFinal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clObservaciones As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clFactorExistencia As System.Windows.Forms.DataGridViewTextBoxColumn


    ''' <summary>
    ''' Cancellation runs in a fixed order inside one transaction: delete cash operations, mark the
    ''' invoice cancelled, unlink quotations and customer orders, return each grid line's stock,
    ''' then run the series, lot and size statements. It assumes the grid still holds the lines of
    ''' the ticket named in txtidFactura.
    ''' </summary>
    Private Sub CancelacionTicket()
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        'esto lo agregué el 20/Enero/2018 para cancelar un ticket y volverlo a cobrar
        If txtidFactura.Text = "" Then
            ' An empty id means no saved ticket is loaded, so there is nothing to cancel.
            datos.ShowErrorMessage("Debe seleccionar un ticket.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ' InputBox returns an empty string both when the user presses Cancel and when the reason
        ' is left blank, so either one stops the cancellation below.
        Dim SacaMotivo As String = InputBox("Seguro desea cancelar este " & cbTipoDocumento.Text & "?", "Motivo de cancelación")
        If SacaMotivo = "" Then
            datos.ShowErrorMessage("Factura NO cancelada. Debe escribir un motivo. Reintente.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ' The voucher type chosen here later decides the sign sent with every stock adjustment.
        TipoComprobante = fnGetTipoComprobante(cbTipoDocumento.SelectedValue)
        If SacaMotivo <> "" Then
            ' Disposed in the outer Finally, after the inner Finally has closed it.
            Dim SqlConnectionCancelaTicket As New SqlConnection(StringConection)

            Dim SqlTran As SqlTransaction
            Try
                SqlConnectionCancelaTicket.Open()
                Using Com_Cancela As SqlCommand = SqlConnectionCancelaTicket.CreateCommand
                    ' With a local transaction pending, SqlClient refuses to run a command on that
                    ' connection unless the command carries the transaction, so it is attached
                    ' before any statement runs.
                    SqlTran = SqlConnectionCancelaTicket.BeginTransaction
                    Dim Qstr As String = ""
                    Dim QstrSeries As String = ""
                    Dim QstrSeriesEliminarMovList As String = ""
                    Dim QstrSeriesEliminarMovAux As String = ""
                    Com_Cancela.Connection = SqlConnectionCancelaTicket
                    Com_Cancela.Transaction = SqlTran
                    Dim ArrValores As ArrayList
                    Dim ArrValoresLotes As ArrayList
                    Dim ArrValoresTallas As ArrayList
                    Dim valor As Object
                    Dim valor2 As Object
                    Dim valor3 As Object
                    Try
                        'Aqui eliminamos primero
                        'Si hay un ticket seleccionado previamente, entonces procedo a tomar el idFactura que fué cargado en el textbox al seleccionar uno
                        With Com_Cancela
                            .CommandType = CommandType.Text
                            .CommandText = "DELETE FROM OperacionCaja  WITH (ROWLOCK) Where idFactura= @idFactura "
                            ' Parameters are never cleared between these text statements. Each
                            ' block adds only the parameters that are new, and later statements
                            ' reuse the earlier ones.
                            .Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                            Com_Cancela.ExecuteNonQuery()
                        End With
                        'Aqui cambiamos el estatus a Cancelada
                        With Com_Cancela
                            .CommandType = CommandType.Text
                            ' Marks the invoice with status C and records when it was cancelled,
                            ' the reason typed and the user who cancelled it.
                            .CommandText = "UPDATE Facturas  WITH (ROWLOCK) Set Estatus = 'C', FechaCancelacion=getdate(), MotivoCancelacion= @Motivo, idUsuarioCancela=@idUsuarioCancela  Where idFactura = @idFact"
                            .Parameters.AddWithValue("@idFact", txtidFactura.Text)
                            .Parameters.AddWithValue("@Motivo", SacaMotivo)
                            .Parameters.AddWithValue("@idUsuarioCancela", idUsuario)
                            Com_Cancela.ExecuteNonQuery()
                        End With
                        'Elimina Ligas CotizacionesDetalle
                        With Com_Cancela
                            .CommandType = CommandType.Text
                            ' @idFact comes from the previous block; @idEmpresa is added here and
                            ' is reused by the customer-order statement below.
                            .CommandText = "Update Cotizaciones  WITH (ROWLOCK) set idFactura = NULL Where idFactura = @idFact and idEmpresa = @idEmpresa"
                            .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                            Com_Cancela.ExecuteNonQuery()
                        End With
                        'Elimina Ligas PedidosClienteDetalle
                        With Com_Cancela
                            .CommandType = CommandType.Text
                            ' Adds no parameters: @idFact and @idEmpresa are already on the
                            ' command.
                            .CommandText = "Update PedidosCliente  WITH (ROWLOCK) set idFactura = NULL Where idFactura = @idFact and idEmpresa = @idEmpresa"
                            Com_Cancela.ExecuteNonQuery()
                        End With

                        Dim Op As Integer = 0
                        ' Sets the direction for every stock change of this cancellation. A ticket
                        ' of type ingreso or traslado sends 1. Any other type, including an
                        ' unrecognised one, sends -1.
                        If TipoComprobante = "ingreso" Or TipoComprobante = "traslado" Then
                            Op = 1
                        Else
                            Op = -1
                        End If
                        'Volvemos a recorrer los productos del Detalle y se regresan a su estado anterior)
                        For Rows As Integer = 0 To dgDetalle.Rows.Count - 1
                            Dim CantidadInventario As Double
                            Dim idProducto As Integer = dgDetalle.Rows(Rows).Cells("clidProducto").Value
                            Dim Cantidad As String = dgDetalle.Rows(Rows).Cells("clCantidad").Value
                            Dim Factor As String = dgDetalle.Rows(Rows).Cells("clFactorExistencia").Value
                            ' In VB a Nothing string equals "", so both an empty cell and a
                            ' missing value fall back to factor 1. Example: quantity 3 with factor
                            ' 12 sends 36; quantity 3 with no factor sends 3.
                            If Factor = "" Then Factor = "1"
                            ' The text is converted using the current culture. Text that is not
                            ' numeric raises an exception, which rolls back the whole
                            ' cancellation.
                            CantidadInventario = CType(Cantidad, Double)
                            CantidadInventario *= CType(Factor, Double)
                            Com_Cancela.CommandType = CommandType.StoredProcedure
                            ' Clears the parameters left by the text statements, so the procedure
                            ' receives only its three parameters.
                            Com_Cancela.Parameters.Clear()
                            Com_Cancela.CommandText = "SPActualizaExistenciasPuntoVenta"
                            Com_Cancela.Parameters.AddWithValue("@idProducto", idProducto)
                            Com_Cancela.Parameters.AddWithValue("@Cantidad", CantidadInventario)
                            Com_Cancela.Parameters.AddWithValue("@Operacion", Op)
                            Com_Cancela.ExecuteNonQuery()
                        Next
                        Com_Cancela.CommandType = CommandType.Text
                        ' ActivarSeries returns ready-made SQL statements. They run here in list
                        ' order, inside the transaction.
                        ArrValores = ActivarSeries()

                        Com_Cancela.CommandType = CommandType.Text
                        For Each valor In ArrValores
                            QstrSeries = valor.ToString
                            Com_Cancela.CommandText = QstrSeries.ToString
                            Com_Cancela.ExecuteNonQuery()
                        Next

                        ' Lot statements are built with the same Op sign used for product stock,
                        ' so both move stock in the same direction.
                        ArrValoresLotes = ActualizaExistenciaLotes(Op)

                        Com_Cancela.CommandType = CommandType.Text
                        For Each valor2 In ArrValoresLotes
                            QstrSeriesEliminarMovList = valor2.ToString
                            Com_Cancela.CommandText = QstrSeriesEliminarMovList.ToString
                            Com_Cancela.ExecuteNonQuery()
                        Next


                        ' Size statements also use the same Op sign.
                        ArrValoresTallas = ActualizaExistenciaTallas(Op)


                        Com_Cancela.CommandType = CommandType.Text
                        For Each valor3 In ArrValoresTallas
                            QstrSeriesEliminarMovAux = valor3.ToString
                            Com_Cancela.CommandText = QstrSeriesEliminarMovAux.ToString
                            Com_Cancela.ExecuteNonQuery()
                        Next

                        ' Reached only when every statement above succeeded. An exception anywhere
                        ' before it goes to the Catch, which undoes all of them, including the
                        ' change to status C.
                        SqlTran.Commit()
                        ' Only a committed cancellation writes its stock adjustment rows.
                        CalcularExistenciaCancelaciones(txtidFactura.Text)

                        ' The status label changes only after a successful commit.
                        lblEstatus.Text = "Cancelada"
                        lblEstatus.BackColor = Me.BackColor
                        lblEstatus.ForeColor = Color.Red

                        datos.ShowMessage("Ticket cancelado correctamente.", DatosEmpresa.Nombre)

                    Catch ex As Exception
                        ' Undoes every statement run since BeginTransaction, so the invoice keeps
                        ' its previous status.
                        SqlTran.Rollback()
                        datos.ShowErrorMessage("No se pudo cancelar el ticket: " & ex.Message, DatosEmpresa.Nombre)
                    Finally
                        If SqlConnectionCancelaTicket.State = ConnectionState.Open Then SqlConnectionCancelaTicket.Close()
                    End Try
                End Using

            Finally
                If SqlConnectionCancelaTicket IsNot Nothing Then SqlConnectionCancelaTicket.Dispose()
            End Try
        End If
        ' Runs after success or failure, but not after the two early exits above.
        txtIdentificador.Focus()
        System.Windows.Forms.Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Loads the lines of quotation idCotiz into dgDetalle, one grid row per line. Each line is
    ''' checked for stock, and products that need serials open the serial dialog. Totals are
    ''' recalculated after each row is added.
    ''' </summary>
    Public Sub BuscarDetallesCotizacion(idCotiz As Integer)
        Dim Cta_Productos As New SqlConnection(StringConection)
        Try
            Using cHDetalle As New SqlCommand
                With cHDetalle
                    .CommandType = CommandType.Text
                    ' The unit column is built as key|name, and a null key becomes C62. The isnull
                    ' defaults supply zeros, so most numeric columns convert to Double without
                    ' null errors.
                    .CommandText = "SELECT CD.idCotizacionDetalle,CD.idCotizacion,CD.idProducto,CD.Cantidad,CD.Precio, CD.PorcentajeDescuento," &
                        " CD.IvaDetalle, isnull(CD.IEPSDetalle,0) as IEPSDetalle, P.Producto, P.Identificador, isnull(P.Modelo,'') as Modelo," &
                        " isnull(UM.CLaveUnidadMedida,'C62') + '|' + UM.UnidadMedida as UnidadMedida, isnull(CD.ObservacionesDetalle,'') as Observaciones," &
                        " isnull(P.ClaveProdServ,'') as ClaveProdServ,isnull(CD.PorcientoIVA,0) as PorcientoIVA, isnull(CD.PorcientoIEPS,0) as PorcientoIEPS," & _
                        " isnull(CD.Exento,0) as Exento, " &
                        " isnull(CD.PrecioFinal,0) as PrecioFinal, isnull(CD.SubTotalSinDescuentoDetalle,0) as SubTotalSinDescuentoDetalle," &
                        " isnull(CD.SubTotalConDescuentoDetalle,0) as SubTotalConDescuentoDetalle,isnull(CD.DescuentoDetalle,0) as DescuentoDetalle," &
                        " isnull(CD.TotalDetalle,0) as TotalDetalle, " &
                        " isnull(P.Existencia,0) as Existencia " &
                        " FROM CotizacionesDetalle CD, Productos P, UnidadMedida UM with (NOLOCK) Where CD.idCotizacion = @idCot" &
                        " and CD.idProducto = P.idProducto and P.idUnidadMedida=UM.idUnidadMedida "
                    ' A single value is bound to @idCot, so the quotation id reaches SQL as a
                    ' parameter.
                    .Parameters.AddWithValue("@idCot", idCotiz)
                    .Connection = Cta_Productos
                    .Connection.Open()

                    Using dr As SqlDataReader = .ExecuteReader
                        Dim cantidadesPorProducto As New Dictionary(Of Integer, Double)
                        While dr.Read
                            Dim Cantidad As Double = dr("Cantidad")
                            Dim Existencia As Double = dr("Existencia")
                            Dim Precio As Double = dr("Precio")
                            Dim SubTotal As Double = dr("SubTotalSinDescuentoDetalle")
                            Dim PorcentajeDescuento As Double = 0
                            ' A value above 1 is read as a percentage, so 15 becomes 0.15, while
                            ' 0.15 is kept as it is. An exact 1 stays 1.
                            If CDbl(dr("PorcentajeDescuento")) > 1 Then
                                PorcentajeDescuento = CDbl(dr("PorcentajeDescuento")) / 100
                            Else
                                PorcentajeDescuento = dr("PorcentajeDescuento")
                            End If
                            Dim Descuento As Double = dr("DescuentoDetalle")
                            Dim SubTotalConDesc As Double = dr("SubTotalConDescuentoDetalle")
                            Dim IVA As Double = dr("IvaDetalle")
                            Dim IEPS As Double = dr("IEPSDetalle")
                            Dim TotalDetalle As Double = dr("TotalDetalle")
                            Dim PrecioFinal As Double = dr("PrecioFinal")
                            Dim claveUnidad As String = dr("UnidadMedida")
                            Dim Observaciones As String = dr("Observaciones")
                            Dim Identificador As String = dr("Identificador")
                            Dim ClaveProdServ As String = dr("ClaveProdServ")
                            Dim PorcentajeIVA As Double = dr("PorcientoIVA")
                            Dim PorcentajeIEPS As Double = dr("PorcientoIEPS")
                            Dim Exento As Double = dr("Exento")

                            ' The product data array is indexed by position. Item 16 drives the
                            ' stock check below; items 0 and 21 are read for serials.
                            arrDatosProducto = fnDatosProducto(CInt(dr("idProducto")))
                            Dim acumulado As Double = 0
                            ' TryGetValue leaves acumulado at 0 the first time a product appears.
                            ' Two lines of 2 and 3 for the same product give running totals of 2
                            ' and then 5.
                            cantidadesPorProducto.TryGetValue(CInt(dr("idProducto")), acumulado)
                            acumulado += Cantidad
                            cantidadesPorProducto(CInt(dr("idProducto"))) = acumulado
                            ' Stock is checked only when item 16 of the product data is "1" and
                            ' negative sales are off. Existencia is 0 when null. A product repeated
                            ' across lines is checked with its quantities summed. Example:
                            ' Existencia 2, Cantidad 3 gives -1, and the sale is rejected.
                            If arrDatosProducto(16) = "1" And Existencia - acumulado < 0 And ContaConfiguracion.PermiteVentaNegativos = 0 Then
                                datos.ShowErrorMessage("No hay suficiente existencia para esta venta. Producto: " & dr("Producto"), DatosEmpresa.Nombre)
                                ' Rejecting one line stops the whole load. The reader and command
                                ' are disposed as the Using blocks exit, and the Finally closes
                                ' the connection.
                                btnLimpiar.PerformClick()
                                Exit Sub
                            End If

                            ' Values are matched to columns by position. Adding, removing or
                            ' reordering a grid column means changing this list to match.
                            dgDetalle.Rows.Add(dr("idProducto"), Identificador, dr("Modelo"), dr("Producto"), Cantidad,
                                                Precio, PrecioFinal, PorcentajeDescuento, Descuento, IEPS, SubTotal, SubTotalConDesc, IVA, TotalDetalle, claveUnidad,
                                                "0", "0", "0", "0", Observaciones, "", "", "", "", "", "", "", "", "0", "0", "", "", PorcentajeIEPS, "0", PorcentajeIVA, Exento, "", "0", "1", "", "0", "0", "", "")
                            ' The row just added is taken as the last row. Its index is passed to
                            ' the serial dialog.
                            Dim idx As Integer = dgDetalle.RowCount - 1
                            Dim idProductoSerie As String = dgDetalle.Rows(idx).Cells("clidProductoSeries").Value
                            'aqui debo hacer lo de las series
                            Dim frm As New frmPuntodeVenta
                            ' The dialog receives this form itself, together with the product id
                            ' from item 0, the quantity and row idx.
                            frm = Me
                            arrDatosProducto = fnDatosProducto(dr("idProducto"))
                            ' When item 21 is above zero, the serial button column is shown and
                            ' the serial dialog opens.
                            If CInt(arrDatosProducto(21)) > 0 Then 'cuando es uno, tiene requerido registrar las series
                                dgDetalle.Columns("clBtnSeries").Visible = True
                                Dim frmDS As New frmPuntoVentaDetalleSerie(frm, arrDatosProducto(0), Cantidad, idx, idProductoSerie)
                                frmDS.StartPosition = FormStartPosition.CenterScreen
                                ' The dialog is modal, so reading stops until it closes, and the
                                ' reader and connection stay open in the meantime.
                                frmDS.ShowDialog()
                                frmDS.Dispose()
                                frmDS = Nothing
                                frm = Nothing
                            End If
                            dgDetalle.PerformLayout()
                            ' Totals are recalculated after each row, so they match the lines
                            ' loaded so far.
                            ActualizaTotal()
                        End While
                        dr.Close()
                    End Using
                End With
            End Using
        Catch ex As Exception
            datos.ShowErrorMessage("Error al cargar el detalle de la cotización: " & ex.Message, DatosEmpresa.Nombre)
        Finally
            If Cta_Productos.State = ConnectionState.Open Then Cta_Productos.Close()
        End Try
    End Sub

    Private Sub frmPuntodeVenta_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' KeyData includes modifier keys, so F1 matches only with no modifier held, and Control Or
        ' T matches Ctrl+T but not Ctrl+Shift+T.
        Select Case e.KeyData
            Case Keys.F1
                Dim frm As New frmAyudaPuntoVenta
                frm.StartPosition = FormStartPosition.CenterScreen
                frm.ShowDialog()
                frm.Dispose()
                frm = Nothing
                GC.Collect()

            Case Keys.F3
                Dim frm As New frmVerificadorPrecios
                frm.StartPosition = FormStartPosition.CenterScreen
                frm.ShowDialog()
                frm.Dispose()
                frm = Nothing
                GC.Collect()

            Case Keys.F5
                ' F5 switches the grid between enabled and disabled only when ActivarEdicionPOS is
                ' "0"; otherwise the key does nothing.
                If ContaConfiguracion.ActivarEdicionPOS = "0" Then
                    dgDetalle.Enabled = Not (dgDetalle.Enabled)
                End If
            Case Keys.F8
                Dim frm As New frmBuscaTallasColores
                frm.StartPosition = FormStartPosition.CenterScreen
                frm.ShowDialog()
                frm.Dispose()
                frm = Nothing
                GC.Collect()
            Case Keys.F9 'activo el combo del tipo de documento
                cbTipoDocumento.Enabled = True
            Case Keys.F10
                btnImprimirCuenta.PerformClick()
            Case Keys.F11
                ' The second button, No, is the default, so pressing Enter by accident does not
                ' clear the ticket.
                Dim Si As Boolean = MessageBox.Show("¿Deseas generar un nuevo ticket?", "Alerta.",
                                            MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes
                If Si = True Then
                    Me.btnLimpiar.PerformClick()
                End If
            Case Keys.F12
                btnGuardar.PerformClick()
            Case Keys.Control Or Keys.T
                ' Each conversion shortcut clears the form first and then opens a dialog that
                ' receives this form.
                LimpiaTodo()
                Dim frm As New frmPuntodeVenta
                frm = Me
                Dim frm2 As New frmConvertirVariasCotizacionesTicket(frm)
                frm2.StartPosition = FormStartPosition.CenterScreen
                frm2.ShowDialog()
                frm2.Dispose()
                frm2 = Nothing
                frm = Nothing
                GC.Collect()

            Case Keys.Control Or Keys.D 'ctrl D
                LimpiaTodo()
                Dim frm As New frmPuntodeVenta
                frm = Me
                Dim frm2 As New frmConvertirPedidoClienteEnTicket(frm)
                frm2.StartPosition = FormStartPosition.CenterScreen
                frm2.ShowDialog()
                frm2.Dispose()
                frm2 = Nothing
                frm = Nothing
                GC.Collect()

            Case Keys.Control Or Keys.F
                LimpiaTodo()
                Dim frm As New frmPuntodeVenta
                frm = Me
                Dim frm2 As New frmPreCargarTicket(frm)

                frm2.StartPosition = FormStartPosition.CenterScreen
                frm2.ShowDialog()
                ' Only this shortcut recalculates totals after its dialog closes.
                ActualizaTotal()
                frm2 = Nothing
                frm = Nothing
                GC.Collect()

        End Select
    End Sub
    ''' <summary>
    ''' Opens the reprint dialog with this form, then prints the current ticket. For companies whose
    ''' RFC is not the fixed value checked below, it also deletes the pending-ticket row.
    ''' </summary>
    Private Sub RadButton1_Click(sender As System.Object, e As System.EventArgs) Handles btnImprimir.Click
        Dim frm2 As New frmPuntodeVenta
        frm2 = Me
        Dim frm3 As New frmPuntoVentareimprimir(frm2)
        frm3.StartPosition = FormStartPosition.CenterScreen
        frm3.ShowDialog()
        frm3.Dispose()
        frm3 = Nothing
        frm2 = Nothing
        GC.Collect()

        ImprimirTicket()
        GC.Collect()
        If DatosEmpresa.RFC <> "EMP010101AA1" Then
            'si este ticket estaba pendiente por cobrar, entonces lo borro de la tabla
            Dim idTicketPendiente As Long
            ' Only text that parses as a Long is put into the SQL, so a value such as 57 becomes
            ' "=57", while empty or non-numeric text skips the delete.
            If Long.TryParse(txtidTicketPendiente.Text, idTicketPendiente) Then
                EjecutarQuerySinResultados("Delete from TicketPendiente where idTicketPendiente =" & idTicketPendiente.ToString())
            End If
        End If

    End Sub

    Private Sub dgDetalle_CellContentDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentDoubleClick
        ' A disabled save button marks the ticket as already saved, so its lines are locked.
        If btnGuardar.Enabled = False Then
            datos.ShowErrorMessage("Este ticket ya está guardado, no se puede modificar.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ' Users with PtoVentaPrecio "1" edit quantity and final price through editaArticulo. Every
        ' other cell, and every cell for other users, opens the notes prompt.
        If DatosUsuario.PtoVentaPrecio = "1" Then
            If dgDetalle.Columns(e.ColumnIndex).Name = "clCantidad" Or dgDetalle.Columns(e.ColumnIndex).Name = "clPrecioFinal" Then
                EditarArticulo = False
                editaArticulo(e.RowIndex)
                ActualizaTotal()
                txtIdentificador.Focus()
                Exit Sub
            End If
        End If

        Dim indiceRow As Integer
        Dim str As String
        ' Header cells report an index of -1, and this check keeps them away from the notes
        ' prompt.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            'obtener el row index
            indiceRow = e.RowIndex
            ' The prompt starts with the current notes. Pressing Cancel returns an empty string,
            ' which is written back and clears them.
            str = InputBox("Observaciones al producto seleccionado", "Observaciones", sender.Rows(indiceRow).Cells("clObservaciones").Value)
            ' Notes are cut to 959 characters, so 1000 typed characters keep the first 959.
            If (str.Length > 959) Then
                str = str.Substring(0, 959)
            End If
            sender.Rows(indiceRow).Cells("clObservaciones").Value = str
        End If
        txtIdentificador.Focus()
    End Sub

    Private Sub txtDescuento_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtDescuento.KeyPress
        NumConFracPositivos(sender, e)
    End Sub

    Private Sub btnCalculadora_Click(sender As System.Object, e As System.EventArgs) Handles btnCalculadora.Click
        Process.Start(MyApp)
    End Sub

    ''' <summary>
    ''' The first row added creates a pending-ticket header, and its id is stored in
    ''' txtidTicketPendiente. Later rows skip this while the text box is not empty. This also runs
    ''' for rows added while loading a quotation.
    ''' </summary>
    Private Sub dgDetalle_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles dgDetalle.RowsAdded
        If DatosEmpresa.RFC <> "EMP010101AA1" Then
            If txtidTicketPendiente.Text = "" Then
                txtidTicketPendiente.Text = AgregarEncabezadoTicketPendiente()
            End If
        End If
    End Sub

End Class
