' Saves a point-of-sale sale as a pending ticket and handles two related UI actions. A header row
' goes in first through a stored procedure, which returns the new ticket id. That id then keys the
' detail statements built from each row of dgDetalle. The column names those statements read from
' dgDetalle must match the grid's columns. The section also prints an account for the current
' pending ticket and applies a tare to the quantity before a line is added.
Imports System.Data.SqlClient
Imports Telerik.WinControls.UI

Partial Public Class frmPuntodeVenta
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtTara As System.Windows.Forms.TextBox
    Friend WithEvents txtDatosEnvio As System.Windows.Forms.TextBox
    ''' <summary>
    ''' GuardarDetalleTicketPendiente reads cells by these column names, so renaming a column also
    ''' means changing the matching string there.
    ''' </summary>
    Friend WithEvents clIdentificador As DataGridViewTextBoxColumn
    Friend WithEvents clModelo As DataGridViewTextBoxColumn
    Friend WithEvents clProducto As DataGridViewTextBoxColumn
    Friend WithEvents clPrecioInicial As DataGridViewTextBoxColumn
    Friend WithEvents clPorcentajeDescuento As DataGridViewTextBoxColumn
    Friend WithEvents clDescuento As DataGridViewTextBoxColumn
    Friend WithEvents clIEPS As DataGridViewTextBoxColumn
    Friend WithEvents clSubTotalSinDesc As DataGridViewTextBoxColumn
    Friend WithEvents clSubTotalConDesc As DataGridViewTextBoxColumn
    Friend WithEvents clIVA As DataGridViewTextBoxColumn
    Friend WithEvents clTotal As DataGridViewTextBoxColumn
    Friend WithEvents clUnidadMedida As DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoIEPS As DataGridViewTextBoxColumn
    Friend WithEvents clTara As DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoIVA As DataGridViewTextBoxColumn
    Friend WithEvents clExento As DataGridViewTextBoxColumn
    Friend WithEvents clPlacas As DataGridViewTextBoxColumn
    Friend WithEvents clHolograma As DataGridViewTextBoxColumn

#Region "Ticket Pendiente"

    ''' <summary>
    ''' Inserts the header row and returns its id. If any step throws, the error is shown in a
    ''' message box and 0 is returned, so callers can treat 0 as "not saved".
    ''' </summary>
    Private Function AgregarEncabezadoTicketPendiente() As String
        Dim idTickePendiente As Integer = 0
        Using Conn As New SqlConnection(StringConection)
            Conn.Open()
            Using Cmd As SqlCommand = Conn.CreateCommand
                Cmd.Connection = Conn
                Try
                    With Cmd
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of 0 lets the stored procedure run for as long as it needs.
                        .CommandTimeout = 0
                        .CommandText = "SPInsertTicketPendiente"
                        ' Text here is the form's caption, stored as the ticket's name.
                        .Parameters.AddWithValue("@NombreTicket", Text)
                        ' Most totals and ids are passed as the raw text of their boxes, so SQL
                        ' Server converts them to the types the procedure declares.
                        .Parameters.AddWithValue("@idEmpresa", txtidEmpresa.Text)
                        .Parameters.AddWithValue("@idUsuario", idUsuario)
                        .Parameters.AddWithValue("@Serie", txtSerie.Text)
                        .Parameters.AddWithValue("@Folio", txtFolio.Text)
                        .Parameters.AddWithValue("@Facturado", txtFacturado.Text)
                        .Parameters.AddWithValue("@FechaSAT", txtFechaSat.Text)
                        .Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                        .Parameters.AddWithValue("@TipoCambio", txtTipoCambio.Text)
                        .Parameters.AddWithValue("@idTipoDocumento", cbTipoDocumento.SelectedValue)
                        .Parameters.AddWithValue("@idFormaPago", cbFormaPago.SelectedValue)
                        .Parameters.AddWithValue("@idMetodoPago", cbMetodoPago.SelectedValue)
                        .Parameters.AddWithValue("@idCondicionesPago", cbCondicionesPago.SelectedValue)
                        ' The client id is the first element of arrDatosCliente, so that array
                        ' must be filled before saving.
                        .Parameters.AddWithValue("@idCliente", arrDatosCliente(0))
                        .Parameters.AddWithValue("@idComisionista", cbComisionista.SelectedValue)

                        .Parameters.AddWithValue("@idMoneda", cbMoneda.SelectedValue)
                        .Parameters.AddWithValue("@CantidadLetras", lblCantidadLetras.Text)
                        .Parameters.AddWithValue("@Fecha", txtFecha.Text)
                        .Parameters.AddWithValue("@SubTotalSinDescuento", txtSubTotalSinDesc.Text)
                        .Parameters.AddWithValue("@Descuento", txtDescuento.Text)
                        .Parameters.AddWithValue("@SubTotal", txtSubTotalConDesc.Text)
                        .Parameters.AddWithValue("@IVA", txtTotalIVA.Text)
                        .Parameters.AddWithValue("@IEPS", txtTotalIEPS.Text)
                        .Parameters.AddWithValue("@Total", txtTotal.Text)
                        .Parameters.AddWithValue("@Estatus", "A")
                        .Parameters.AddWithValue("@Observaciones", txtDatosEnvio.Text)
                        .Parameters.AddWithValue("@DesdeBuscar", 0)
                        ' The procedure writes the generated id into this output parameter, which
                        ' is read back after execution.
                        Dim pOutput As New SqlParameter("@IdTicketPendiente", SqlDbType.Int)
                        pOutput.Direction = ParameterDirection.Output
                        Cmd.Parameters.Add(pOutput)
                        .ExecuteNonQuery()
                        ' If the procedure leaves the output null, the conversion throws and the
                        ' Catch below makes the method return 0.
                        idTickePendiente = CInt(Cmd.Parameters("@IdTicketPendiente").Value.ToString())
                    End With
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                Finally
                    ' Runs on success and on failure, so the connection is closed before the Using
                    ' blocks dispose it.
                    If Conn.State = ConnectionState.Open Then Conn.Close()
                End Try
            End Using
        End Using
        Return idTickePendiente
    End Function

    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a quoted SQL literal, for example 5'
    ''' cable becomes 5'' cable.
    ''' </summary>
    Private Shared Function EscaparSql(valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    ''' <summary>
    ''' Builds SQL text but runs none of it. The list holds one delete followed by one insert per
    ''' grid row, so three rows give four strings and an empty grid gives only the delete.
    ''' </summary>
    Private Function GuardarDetalleTicketPendiente(idTicketPendiente As Integer) As ArrayList
        Dim sqlInsert As String
        ' Clearing the ticket's existing detail first means saving the same ticket again replaces
        ' its lines instead of adding duplicates.
        Dim sqlDeleteDetalles = "Delete from TicketPendienteDetalle WITH (ROWLOCK) Where idTicketPendiente=" & idTicketPendiente
        Dim coleccion As New ArrayList
        coleccion.Add(sqlDeleteDetalles)
        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            ' The product id is read as an Integer and added to the SQL without escaping. Every
            ' other cell is read as a String.
            Dim idProducto As Integer = dgDetalle.Rows(i).Cells("clidProducto").Value
            Dim Identificador As String = dgDetalle.Rows(i).Cells("clIdentificador").Value
            Dim Modelo As String = dgDetalle.Rows(i).Cells("clModelo").Value
            Dim Producto As String = dgDetalle.Rows(i).Cells("clProducto").Value
            Dim Cantidad As String = dgDetalle.Rows(i).Cells("clCantidad").Value
            Dim Precio As String = dgDetalle.Rows(i).Cells("clPrecioInicial").Value
            Dim PrecioFinal As String = dgDetalle.Rows(i).Cells("clPrecioFinal").Value
            Dim PorcDescuento As String = dgDetalle.Rows(i).Cells("clPorcentajeDescuento").Value
            Dim Descuento As String = dgDetalle.Rows(i).Cells("clDescuento").Value
            Dim IEPS As String = dgDetalle.Rows(i).Cells("clIEPS").Value
            Dim SubTotal As String = dgDetalle.Rows(i).Cells("clSubTotalSinDesc").Value
            Dim SubTotalConDesc As String = dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value
            Dim IVA As String = dgDetalle.Rows(i).Cells("clIVA").Value
            Dim Total As String = dgDetalle.Rows(i).Cells("clTotal").Value
            Dim UMedida As String = dgDetalle.Rows(i).Cells("clUnidadMedida").Value
            ' Tara, series, lot and size ids, tax rates, the exempt flag and the package flag are
            ' all stored per line, so the pending ticket can rebuild the grid row in full.
            Dim Tara As String = dgDetalle.Rows(i).Cells("clTara").Value
            Dim idProductoSeries As String = dgDetalle.Rows(i).Cells("clidProductoSeries").Value
            Dim idProductoLotes As String = dgDetalle.Rows(i).Cells("clidProductoLotes").Value
            Dim idProductoTallas As String = dgDetalle.Rows(i).Cells("clidProductoTallas").Value
            Dim PorcentajeIEPS As String = dgDetalle.Rows(i).Cells("clPorcientoIEPS").Value
            Dim PorcentajeIVA As String = dgDetalle.Rows(i).Cells("clPorcientoIVA").Value
            Dim Exento As String = dgDetalle.Rows(i).Cells("clExento").Value
            Dim esPaquete As String = dgDetalle.Rows(i).Cells("clesPaquete").Value
            Dim Placas As String = dgDetalle.Rows(i).Cells("clPlacas").Value
            Dim Holograma As String = dgDetalle.Rows(i).Cells("clHolograma").Value
            ' The column order in this list must match the order of the VALUES below. Each value
            ' except the ticket id is wrapped in single quotes and passed through EscaparSql.
            sqlInsert = "INSERT INTO TicketPendienteDetalle WITH (ROWLOCK) " _
                        & " (idTicketPendiente " _
                        & " ,idProducto " _
                        & " ,Identificador" _
                        & " ,Modelo " _
                        & " ,Producto " _
                        & " ,Cantidad" _
                        & " ,Precio" _
                        & " ,PrecioFinal " _
                        & " ,PorcDescuento " _
                        & " ,Descuento" _
                        & " ,IEPS" _
                        & " ,SubTotalSinDescuento " _
                        & " ,SubTotal  " _
                        & " ,IVA " _
                        & " ,Total " _
                        & " ,UMedida" _
                        & ", Tara" _
                        & ",idProductoSeries" _
                        & ",idProductoLotes" _
                        & ",idProductoTallas" _
                        & ", PorcientoIEPS" _
                        & ", PorcientoIVA" _
                        & ", Exento" _
                        & ", esPaquete, Placas, FolioHolograma) " _
                        & " VALUES " _
                        & " (" & idTicketPendiente _
                        & ",'" & idProducto _
                        & "','" & EscaparSql(Identificador) _
                        & "','" & EscaparSql(Modelo) _
                        & "','" & EscaparSql(Producto) _
                        & "','" & EscaparSql(Cantidad) _
                        & "','" & EscaparSql(Precio) _
                        & "','" & EscaparSql(PrecioFinal) _
                        & "','" & EscaparSql(PorcDescuento) _
                        & "','" & EscaparSql(Descuento) _
                        & "','" & EscaparSql(IEPS) _
                        & "','" & EscaparSql(SubTotal) _
                        & "','" & EscaparSql(SubTotalConDesc) _
                        & "','" & EscaparSql(IVA) _
                        & "','" & EscaparSql(Total) _
                        & "','" & EscaparSql(UMedida) _
                        & "','" & EscaparSql(Tara) _
                        & "','" & EscaparSql(idProductoSeries) _
                        & "','" & EscaparSql(idProductoLotes) _
                        & "','" & EscaparSql(idProductoTallas) _
                        & "','" & EscaparSql(PorcentajeIEPS) _
                        & "','" & EscaparSql(PorcentajeIVA) _
                        & "','" & EscaparSql(Exento) _
                        & "','" & EscaparSql(esPaquete) _
                        & "','" & EscaparSql(Placas) _
                        & "','" & EscaparSql(Holograma) _
                        & "');"
            ' Statements are added in grid order after the delete, so whoever runs them must keep
            ' that order.
            coleccion.Add(sqlInsert)
        Next
        Return coleccion
    End Function

    ''' <summary>
    ''' Opens the account print dialog for the ticket whose id is in txtidTicketPendiente, which
    ''' must hold a whole number. Nothing happens when the company RFC equals the literal tested
    ''' here.
    ''' </summary>
    Private Sub btnImprimirCuenta_Click(sender As Object, e As EventArgs) Handles btnImprimirCuenta.Click
        If DatosEmpresa.RFC <> "AAA010101AAA" Then
            ' ShowDialog blocks this form until the print window is closed.
            Dim fImprimirCuentaTicket As frmImprimirCuentaTicket = New frmImprimirCuentaTicket(CInt(txtidTicketPendiente.Text))
            fImprimirCuentaTicket.StartPosition = FormStartPosition.CenterScreen
            fImprimirCuentaTicket.ShowDialog()
        End If
    End Sub


    ''' <summary>
    ''' NumConFracTextBox handles the keystroke first. Enter then nets the tare out of the quantity
    ''' and adds the line as if the add button were clicked.
    ''' </summary>
    Private Sub txtTara_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTara.KeyPress
        NumConFracTextBox(sender, e)
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            ' The net quantity is quantity minus tare, for example 10.5 and 0.5 give 10. Both
            ' boxes must hold numbers, or CDbl throws.
            txtCantidad.Text = CDbl(txtCantidad.Text) - CDbl(txtTara.Text)
            ' The add button runs with the net quantity already in txtCantidad.
            btnAgregar.PerformClick()
        End If
    End Sub
#End Region

End Class
