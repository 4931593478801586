' Cancels the current customs invoice and runs its stock, series and lot reversals, builds and
' stores the invoice QR image, opens the mail and payment dialogs, handles keyboard shortcuts, and
' runs live searches of clients and products. Cancellation uses one connection, one transaction
' and one command object for every statement, so parameters added early stay attached to later
' statements. After the commit, the status label changes and the PDF next to the stamped XML is
' deleted. The QR routine keeps its bitmap in the shared imagen field. The storage routine
' serializes whatever bitmap it receives. Search handlers share the Buscando flag and set
' HuboCambios when typed text triggers a search.
Imports System.IO
Imports System.Data
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports ClassDatos

Partial Public Class frmFacturaAduana33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Compared with "ingreso" and "traslado" during cancellation to choose the sign of the stock
    ''' and lot adjustments; any other value, including Nothing, gives -1.
    ''' </summary>
    Public TipoComprobante As String
    ''' <summary>
    ''' Filled during cancellation with a parenthesized, comma-separated list of invoice ids, such
    ''' as "(12,15)", which is concatenated directly into IN clauses.
    ''' </summary>
    Public vidNotasDeVentaFacturar As String
    ''' <summary>
    ''' Holds the last QR bitmap produced by generaImagenEncoder.
    ''' </summary>
    Dim imagen As Bitmap

    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Public WithEvents lblSaldo As System.Windows.Forms.Label
    Public WithEvents dgClientes As System.Windows.Forms.DataGridView
    Public WithEvents dgProductos As System.Windows.Forms.DataGridView
    Public WithEvents cbComisionista As System.Windows.Forms.ComboBox

#Region "Cancelar"
    ''' <summary>
    ''' Everything before tr.Commit is one unit: if any statement fails, the whole cancellation is
    ''' rolled back. The UI label and the PDF deletion come only after the commit, so they reflect
    ''' persisted state. vmotivo is stored as the cancellation reason.
    ''' </summary>
    Private Sub CancelacionInternaBD(ByVal vmotivo As String)
        Using cn As New SqlClient.SqlConnection(StringConection)
            cn.Open()

            Dim vsql As String
            Dim vsql_lotes As String
            Dim vsql_series As String
            Dim ElObjeto As Object
            Dim tr As SqlClient.SqlTransaction
            Using cmd As SqlClient.SqlCommand = cn.CreateCommand
                ' The transaction must be assigned to the command before any ExecuteNonQuery,
                ' because a command on a connection with a pending transaction has to be enlisted
                ' in it.
                tr = cn.BeginTransaction
                vsql = ""
                vsql_series = ""
                vsql_lotes = ""
                cmd.Connection = cn
                cmd.Transaction = tr
                Try
                    'FACTURA
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "UPDATE Facturas Set Estatus = 'C', FechaCancelacion=getdate(), MotivoCancelacion= @Motivo Where idFactura = @idFact"
                        .Parameters.AddWithValue("@idFact", txtidFactura.Text)
                        .Parameters.AddWithValue("@Motivo", vmotivo)
                        .ExecuteNonQuery()
                    End With

                    'Quitamos el idFactura a la Cotización
                    With cmd
                        .CommandType = CommandType.Text
                        ' @idFact is not added again here; it is still in the command's Parameters
                        ' collection from the invoice update, so quotations linked to this invoice
                        ' within the current company are unlinked by resetting idFactura to 0.
                        .CommandText = "Update Cotizaciones set idFactura = 0 Where idFactura = @idFact and idEmpresa = @idEmpresa"
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .ExecuteNonQuery()
                    End With

                    'invertimos la posicion del producto(son productos nuevos)
                    '------------------------------------------------------------------------------
                    If vidNotaVenta = "0" Then ' trabajo sin Notas de Venta
                        'ACTUALIZA EXISTENCIAS
                        Dim Ajuste As Integer
                        ' Ingreso and traslado receipts get +1 and every other type gets -1, so
                        ' cancelling reverses the original stock movement. ActualizaExistencias
                        ' returns SQL statements as objects, and each one's ToString is executed
                        ' inside the same transaction.
                        If TipoComprobante = "ingreso" Or TipoComprobante = "traslado" Then
                            Ajuste = 1
                        Else
                            Ajuste = -1
                        End If
                        Dim losAjustes As ArrayList
                        losAjustes = ActualizaExistencias(Ajuste)
                        cmd.CommandType = CommandType.Text
                        For Each ElObjeto In losAjustes
                            vsql = ElObjeto.ToString
                            cmd.CommandText = vsql.ToString
                            cmd.ExecuteNonQuery()
                        Next
                    Else
                        ' Collects the other invoices whose idNotaVenta equals this sale note id,
                        ' excluding the row whose own idFactura is that id. The list starts with
                        ' "(" so it can be closed into an IN clause.
                        vidNotasDeVentaFacturar = "("
                        cmd.CommandText = "SELECT idFactura FROM Facturas " &
                             "WHERE idNotaVenta =  @idFactura and idFactura <> @idFactura"
                        ' This adds a fourth parameter; @idFact, @Motivo and @idEmpresa remain
                        ' attached and travel with this and every later statement.
                        cmd.Parameters.AddWithValue("@idFactura", vidNotaVenta)
                        Dim dr As SqlDataReader = cmd.ExecuteReader()

                        While dr.Read()
                            vidNotasDeVentaFacturar = vidNotasDeVentaFacturar & dr("idFactura") & ","
                        End While
                        ' The reader must be closed before the same command runs another statement
                        ' on this connection.
                        dr.Close()
                        ' With rows 12 and 15 the string is "(12,15,", so the last comma at index
                        ' 6 is removed, giving "(12,15)" after the closing parenthesis. With no
                        ' rows the string is "(", LastIndexOf returns -1, nothing is removed, and
                        ' the result "()" skips both updates.
                        If vidNotasDeVentaFacturar.Trim.LastIndexOf(",") > 0 Then
                            vidNotasDeVentaFacturar = vidNotasDeVentaFacturar.Remove(vidNotasDeVentaFacturar.Trim.LastIndexOf(","), 1)
                        End If
                        vidNotasDeVentaFacturar &= ")"
                        If vidNotasDeVentaFacturar <> "()" Then
                        ' Returns the collected invoices to active, unbilled and uncancelled state
                        ' within the current company.
                        cmd.CommandText = "Update Facturas Set facturado = 0, Estatus='A', FechaCancelacion=NULL  Where idEmpresa = " & DatosEmpresa.idEmpresa & "  and idFactura in " & vidNotasDeVentaFacturar
                        cmd.ExecuteNonQuery()
                        ' For payments whose idNotaVenta is in the list, the sale-note id is
                        ' copied into idFactura and idNotaVenta is cleared to 0.
                        cmd.CommandText = "Update Cobros Set idFactura = idNotaventa, idNotaVenta=0  Where idNotaVenta in " & vidNotasDeVentaFacturar
                        cmd.ExecuteNonQuery()
                        End If
                    End If
                    'Activa Series
                    Dim lasSeries As ArrayList
                    ' Series reactivation runs on both branches, after either the stock reversal
                    ' or the sale-note restoration. Each returned item is executed as SQL text in
                    ' the transaction.
                    lasSeries = ActivarSeries()
                    cmd.CommandType = CommandType.Text
                    For Each ElObjeto In lasSeries
                        vsql_series = ElObjeto.ToString
                        cmd.CommandText = vsql_series.ToString
                        cmd.ExecuteNonQuery()
                    Next
                    'Cancel Lotes
                    Dim AjusteLote As Integer
                    ' Lots use the same sign rule as stock: ingreso and traslado give +1 and every
                    ' other type gives -1.
                    If TipoComprobante = "ingreso" Or TipoComprobante = "traslado" Then
                        AjusteLote = 1
                    Else
                        AjusteLote = -1
                    End If
                    Dim losAjustesLote As ArrayList
                    losAjustesLote = ActualizaExistenciaLotes(AjusteLote)
                    cmd.CommandType = CommandType.Text
                    For Each ElObjeto In losAjustesLote
                        vsql_lotes = ElObjeto.ToString
                        cmd.CommandText = vsql_lotes.ToString
                        cmd.ExecuteNonQuery()
                    Next
                    tr.Commit()

                    ' The label is set only after a successful commit; the BackColor on the right
                    ' side is the form's own background color.
                    lblEstatus.Text = "Cancelada"
                    lblEstatus.BackColor = BackColor
                    lblEstatus.ForeColor = Color.Red

                    Dim rutapdf As String = ""
                    ' The status test always holds at this point, so the PDF is targeted whenever
                    ' a UUID is present. "C:\f\A1.xml" becomes "C:\f\A1.pdf". Every ".xml"
                    ' occurrence in the path is replaced, not only the extension.
                    If Not txtUUID.Text = "" And lblEstatus.Text = "Cancelada" Then
                        rutapdf = txtRutaXML.Text.Replace(".xml", ".pdf")
                    End If

                    ' When rutapdf is still empty, File.Exists returns False and nothing is
                    ' deleted.
                    If File.Exists(rutapdf) Then
                        File.Delete(rutapdf)
                    End If
                Catch ex As Exception
                    ' On a failure before commit nothing is committed and the label keeps its previous status.
                    If tr.Connection IsNot Nothing Then
                        ' After Commit the transaction's Connection becomes Nothing, so a failure
                        ' in the post-commit PDF step skips the rollback and the cancellation
                        ' stays saved.
                        tr.Rollback()
                    End If
                    ' The raw exception text is shown for any failure, whether it happened before
                    ' or after the commit.
                    MessageBox.Show(ex.Message)
                Finally
                    If cn.State = ConnectionState.Open Then
                        cn.Close()
                    End If
                End Try
            End Using
        End Using

    End Sub
#End Region

#Region "Generar PDF"
    'version generada por la encoder, unica compatible con visual studio
    Private Function generaImagenEncoder(ByVal RFCCliente As String, ByVal Total As String, ByVal Uuid As String, ByVal Sello As String) As Boolean
        ' The result starts as True and becomes False only when an exception is caught. The file
        ' imagenQR.bmp in the application folder is overwritten on each call.
        generaImagenEncoder = True
        Try
            Dim rutaImagen As String = RutaAplicacion & "imagenQR.bmp"
            Dim qrCodeEncodeForm As New ThoughtWorks.QRCode.Codec.QRCodeEncoder()
            ' File.Delete does not throw when the file is missing, so the first run works. A
            ' missing folder does throw, which lands in the Catch.
            File.Delete(rutaImagen)
            ' Byte mode, scale 3, version 15 and error correction H fix the symbol size and
            ' redundancy. The payload below must fit in version 15 at level H, or Encode throws.
            qrCodeEncodeForm.QRCodeEncodeMode = ThoughtWorks.QRCode.Codec.QRCodeEncoder.ENCODE_MODE.BYTE
            qrCodeEncodeForm.QRCodeScale = 3
            qrCodeEncodeForm.QRCodeVersion = 15
            qrCodeEncodeForm.QRCodeErrorCorrect = ThoughtWorks.QRCode.Codec.QRCodeEncoder.ERROR_CORRECTION.H
            ' The verification query carries the UUID, the issuer RFC from DatosEmpresa, the
            ' client RFC, the total and the Sello argument, all concatenated as given.
            Dim info As String = "https://verificacfdi.facturaelectronica.sat.gob.mx/default.aspx?&id=" & Uuid & "&re=" & DatosEmpresa.RFC & "&rr=" & RFCCliente & "&tt=" & Total & "&fe=" & Sello
            ' Kept in the imagen field as well as saved to disk, so the bitmap can be passed to
            ' guardaarchivoEnBD without reloading the file.
            imagen = qrCodeEncodeForm.Encode(info)
            imagen.Save(rutaImagen)


        Catch ex As Exception
            datos.ShowErrorMessage("No se generó el código de barras", DatosEmpresa.Nombre)
            generaImagenEncoder = False
        End Try
    End Function

    ''' <summary>
    ''' Returns True unless serialization or the update throws; on failure it shows a message and
    ''' returns False. The stored column gets BMP bytes, whatever format the incoming bitmap had.
    ''' </summary>
    Private Function guardaarchivoEnBD(ByVal f_imagen As Bitmap, ByVal idFactura As Integer) As Boolean
        Try
            guardaarchivoEnBD = True

            Dim ms As New MemoryStream
            f_imagen.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
            ' The stream must be rewound after Save, or Read starts at the end and copies nothing.
            ms.Position = 0
            ' An upper bound of Length - 1 gives exactly Length elements: a 1000-byte stream gives
            ' indexes 0 to 999.
            Dim ByteArray(ms.Length - 1) As Byte
            ms.Read(ByteArray, 0, ms.Length)

            Dim rutaImagen As String = RutaAplicacion & "imagenQR.bmp"

            Using cn As New SqlClient.SqlConnection(StringConection)
                cn.Open()

                Dim Sql As String = "update Facturas set  Codigobarras= @imag where idFactura = @idFact"
                Using cmd As New SqlClient.SqlCommand(Sql, cn)
                    ' Parameter names without "@" work with SqlClient, which adds the prefix when
                    ' matching @idFact and @imag in the statement.
                    cmd.Parameters.Add(New SqlParameter("idFact", SqlDbType.Int))
                    cmd.Parameters("idFact").Value = idFactura

                    cmd.Parameters.Add(New SqlParameter("imag", SqlDbType.Image))
                    cmd.Parameters("imag").Value = ByteArray

                    cmd.ExecuteNonQuery()
                End Using
            End Using


        Catch ex As Exception
            datos.ShowErrorMessage("No se guardó el código de barras en la BD.", DatosEmpresa.Nombre)
            guardaarchivoEnBD = False
        End Try
    End Function
#End Region

#Region "Enviar Email"
    Private Sub btnMail_Click(sender As Object, e As EventArgs) Handles btnMail.Click
        ' The dialog receives the stamped XML path. It is disposed right after ShowDialog returns,
        ' because a modal form is not disposed on close.
        Dim fmMail As New frmMailAduana33(txtRutaXML.Text)

        fmMail.StartPosition = FormStartPosition.CenterScreen
        fmMail.ShowDialog()
        fmMail.Dispose()
        fmMail = Nothing
        GC.Collect()
    End Sub

#End Region

#Region "Cobros Asociados"
    ''' <summary>
    ''' Returns the scalar from dbo.fnFacturaTotalCobrado for the invoice in txtidFactura. Any
    ''' exception, including a failed conversion of a NULL result, is swallowed, and the function
    ''' falls through to the default 0.
    ''' </summary>
    Private Function fnTotalCobrado() As Double
        Using cn As New SqlClient.SqlConnection(StringConection)
            cn.Open()
            Using cmd As SqlClient.SqlCommand = cn.CreateCommand
                Dim Sql As String = ""
                cmd.Connection = cn
                Try

                    cmd.CommandText = "select dbo.fnFacturaTotalCobrado(@idFactura) "
                    cmd.Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                    Return cmd.ExecuteScalar()
                Catch ex As Exception
                Finally
                    If cn.State = ConnectionState.Open Then
                        cn.Close()
                    End If
                End Try
            End Using
        End Using
    End Function
    Private Function fnTieneCobro(ByVal idFact As Integer) As Integer
        Using cn As New SqlClient.SqlConnection(StringConection)
            cn.Open()
            Using cmd As SqlClient.SqlCommand = cn.CreateCommand
                Dim Sql As String = ""
                cmd.Connection = cn
                Try

                    ' Counts only payments booked directly against the invoice (idNotaVenta = 0).
                    ' Errors yield -1, which also blocks cancellation.
                    cmd.CommandText = "Select count(0) From Cobros Where idNotaVenta=0 and idFactura= " & idFact.ToString
                    ' COUNT comes back as an Integer, is widened to Double and then narrowed again
                    ' by CInt; the value is unchanged.
                    Dim intTieneCobros As Double = cmd.ExecuteScalar()
                    Return CInt(intTieneCobros)
                Catch ex As Exception
                    datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                    Return -1
                Finally
                    If cn.State = ConnectionState.Open Then
                        cn.Close()
                    End If
                End Try
            End Using
        End Using
    End Function

    Private Sub btnCobros_Click(sender As Object, e As EventArgs) Handles btnCobros.Click
        ' The dialog gets item 3 of arrDatosCliente, the invoice id, the invoice total and False.
        ' When it closes, lblSaldo is refreshed with the amount collected, shown as currency, not
        ' a remaining balance.
        Dim xForm As frmCobros = New frmCobros(arrDatosCliente(3), txtidFactura.Text, txtTotal.Text, False)
        xForm.StartPosition = FormStartPosition.CenterScreen
        xForm.ShowDialog()
        lblSaldo.Text = Format(fnTotalCobrado(), "c")
    End Sub
#End Region
    ''' <summary>
    ''' KeyData must match exactly, so Ctrl+Shift+N matches no case. Each shortcut clears the form
    ''' with LimpiaTodo before opening its modal dialog, so nothing left on screen carries into the
    ''' new invoice.
    ''' </summary>
    Private Sub frmFactura_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyData
            Case Keys.Control Or Keys.N

                'Convertir varias Notas de Venta

                LimpiaTodo()
                Dim xForm As New frmConvertirVariasNotaVenta33
                xForm.StartPosition = FormStartPosition.CenterScreen
                xForm.ShowDialog()
                xForm.Dispose()
                xForm = Nothing
                GC.Collect()

            Case Keys.Control Or Keys.D 'Facturar Remisiones con precios distintos
                LimpiaTodo()
                Dim xForm As New frmConvertirVariosPedidosCliente33
                xForm.StartPosition = FormStartPosition.CenterScreen
                xForm.ShowDialog()
                xForm.Dispose()
                xForm = Nothing
                GC.Collect()
            Case Keys.Control Or Keys.F
                LimpiaTodo()
                Dim xForm As New frmPreCargarFactura33
                xForm.StartPosition = FormStartPosition.CenterScreen
                xForm.ShowDialog()
                xForm.Dispose()
                xForm = Nothing
                GC.Collect()
        End Select
    End Sub

#Region "Clientes"
    ''' <summary>
    ''' Entering the client box hides the grid first. While Buscando is set, no search runs and the
    ''' grid stays hidden.
    ''' </summary>
    Private Sub txtCodigoCliente_Enter(sender As Object, e As EventArgs) Handles txtCodigoCliente.Enter
        dgClientes.Visible = False
        If Not Buscando Then
            If txtCodigoCliente.Text.Length > 0 Then
                dgClientes.Visible = True
                BuscarClientes()
            Else
                dgClientes.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lists active clients of the current company, with a NULL Estatus counted as active. The
    ''' filter is a substring match on RFC, client code or name. Single quotes in the typed text are
    ''' doubled before being placed into the literal, so "O'Neil" is searched as 'O''Neil'. The
    ''' column settings after loading rely on the exact aliases in the SELECT.
    ''' </summary>
    Private Sub BuscarClientes()

        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim sqlB As New System.Text.StringBuilder
                sqlB.Append("SELECT idCliente,RFC,isnull(CodigoCliente,'') as Codigo,C.Nombre,Calle,Colonia,Municipio, ")
                sqlB.Append("isNull(dbo.fnUltimaObservacionCliente(idCliente),'') as Observaciones,   ")
                sqlB.Append("isnull(C.idComisionista,0) as idComisionista, isNull(CM.Nombre,'') as Vendedor, isNull(C.Referencia,'') as Referencia  ")
                sqlB.Append("FROM Cliente C ")
                sqlB.Append("LEFT OUTER JOIN  Comisionista CM On C.idComisionista= CM.idComisionista ")
                sqlB.Append(" Where isNull(C.Estatus,'A') = 'A' and  C.idEmpresa =")
                sqlB.Append(DatosEmpresa.idEmpresa)
                ' An empty trimmed text adds no filter, so every active client of the company is
                ' listed.
                If txtCodigoCliente.Text.Trim.Length > 0 Then
                    sqlB.Append(" and (RFC like '%")
                    sqlB.Append(txtCodigoCliente.Text.Trim.Replace("'", "''")).Append("%' ")
                    sqlB.Append(" Or  CodigoCliente like '%")
                    sqlB.Append(txtCodigoCliente.Text.Trim.Replace("'", "''")).Append("%' ")
                    sqlB.Append(" Or  C.Nombre like '%")
                    sqlB.Append(txtCodigoCliente.Text.Trim.Replace("'", "''")).Append("%') ")
                End If
                sqlB.Append(" ORDER BY C.Nombre")

                dgClientes.DataSource = datos.LoadDataSet(sqlB.ToString, cn)
                dgClientes.Columns("idCliente").Visible = False
                dgClientes.Columns("idComisionista").Visible = False
                dgClientes.Columns("RFC").Width = 100
                dgClientes.Columns("Nombre").Width = 200
                dgClientes.Columns("Observaciones").Width = 200
                dgClientes.Columns("Calle").Width = 100
                dgClientes.Columns("Colonia").Width = 100
                dgClientes.Columns("Municipio").Width = 100
                dgClientes.ClearSelection()
                sqlB = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The button cursor is restored in Finally, so an exception during loading does
                ' not leave it waiting.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Every keystroke while Buscando is clear re-runs the full query and marks the form as
    ''' changed. Clearing the box only hides the grid.
    ''' </summary>
    Private Sub txtCodigoCliente_TextChanged(sender As Object, e As EventArgs) Handles txtCodigoCliente.TextChanged
        If Not Buscando Then
            If txtCodigoCliente.Text.Length > 0 Then
                dgClientes.Visible = True
                BuscarClientes()
                HuboCambios = True
            Else
                dgClientes.Visible = False
            End If
        End If
    End Sub

    Private Sub dgClientes_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgClientes.CellContentClick
        Try
            Dim x As Integer = e.RowIndex
            ' The row is read before the RowIndex check, so a header click (RowIndex -1) throws
            ' and the Catch shows the select-client message instead.
            Dim IdCliente As Integer = sender.Rows(x).Cells("idCliente").Value

            If Not x < 0 Then
                cbComisionista.SelectedValue = dgClientes.Rows(x).Cells("idComisionista").Value
                ' Setting the text fires txtCodigoCliente_TextChanged, which searches again and
                ' shows the grid unless Buscando is set.
                txtCodigoCliente.Text = sender.Rows(x).Cells("RFC").Value
                ' The looked-up client data is stored in arrDatosCliente, which btnCobros_Click
                ' later reads at index 3.
                arrDatosCliente = fnDatosCliente(IdCliente)
            End If
            cbUsoCfdi.Focus()
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione el cliente.", DatosEmpresa.Nombre)
        End Try
    End Sub
    Private Sub txtDatosEnvio_Enter(sender As Object, e As EventArgs) Handles txtDatosEnvio.Enter
        dgClientes.Visible = False
    End Sub

#End Region

#Region "Productos"
    Private Sub txtIdentificador_TextChanged(sender As Object, e As EventArgs) Handles txtIdentificador.TextChanged
        If Not Buscando Then
            ' The length must be strictly greater than CantidadCaracteresBusqueda: with a setting
            ' of 2, the search starts at the third character.
            If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
                dgProductos.Visible = True
                BuscarProductos()
                HuboCambios = True
            Else
                dgProductos.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Entering the product box hides the client grid, so only one result list is visible at a
    ''' time.
    ''' </summary>
    Private Sub txtIdentificador_Enter(sender As Object, e As EventArgs) Handles txtIdentificador.Enter
        dgClientes.Visible = False
        If Not Buscando Then
            If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
                dgProductos.Visible = True
                BuscarProductos()
            Else
                dgProductos.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Lists active products of the current company with store and currency names, matching the
    ''' typed text against identifier, both product names, barcode or model. Single quotes are
    ''' doubled the same way as in the client search.
    ''' </summary>
    Private Sub BuscarProductos()
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim sqlB As New System.Text.StringBuilder
                sqlB.Append("SELECT P.idProducto,isnull(ClaveProdServ,'') as ClaveProdServ,  isnull(Modelo,'') as Modelo, ")
                sqlB.Append("P.identificador,P.Producto,P.idAlmacen, A.Almacen,")
                ' A stored PrecioConIVA is used when present; otherwise it is derived. For Precio
                ' 100 with AplicaIVA 1 and a current IVA of 16, the result is 100 + 1*100*0.16 =
                ' 116. With AplicaIVA 0 it stays 100.
                sqlB.Append("P.Precio, isnull(P.PrecioConIVA,P.Precio + (P.AplicaIVA * P.Precio * (dbo.fnIvaVigente(P.idEmpresa)/100))) as PrecioConIVA,isnull(P.Existencia,0) as Existencia,")
                sqlB.Append("isnull(P.PrecioMayorista, 0) as Precio2,isnull(P.Precio3,0) as Precio3,isnull(P.Precio4,0) as Precio4,isnull(P.Precio5,0) as Precio5, ")
                ' PrecioCompra always has IVA recomputed from the current rate, with no stored
                ' fallback.
                sqlB.Append("P.PrecioCompra + (P.AplicaIVA * P.PrecioCompra * (dbo.fnIvaVigente(P.idEmpresa)/100)) as PrecioCompra, ")
                ' Products without a matching currency show PESOS.
                sqlB.Append("isnull(M.Descripcion,'PESOS') as Moneda, ")
                sqlB.Append("dbo.fnControlInventario(P.idProducto) as ControlaInventario, ")
                sqlB.Append("dbo.fnPorImporte(P.idProducto) as PorImporte ")
                sqlB.Append("FROM Productos P ")
                sqlB.Append("left outer JOIN Almacenes A on A.idAlmacen=P.idAlmacen  ")
                sqlB.Append("left outer join Monedas M on P.idMoneda=M.idMoneda  ")
                sqlB.Append("Where isNull(P.Estatus,'A') = 'A' and  P.idEmpresa =")
                sqlB.Append(DatosEmpresa.idEmpresa)
                If txtIdentificador.Text.Trim.Length > 0 Then
                    sqlB.Append(" and (identificador like '%")
                    sqlB.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    sqlB.Append(" Or  Producto like '%")
                    sqlB.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    sqlB.Append(" Or  Producto2 like '%")
                    sqlB.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    sqlB.Append(" Or  CodigoDeBarras like '%")
                    sqlB.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    sqlB.Append(" Or  Modelo like '%")
                    sqlB.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%') ")
                End If
                sqlB.Append(" ORDER BY Producto")

                dgProductos.DataSource = datos.LoadDataSet(sqlB.ToString, cn)
                dgProductos.Columns("idProducto").Visible = False
                dgProductos.Columns("idAlmacen").Visible = False
                dgProductos.Columns("ControlaInventario").Visible = False
                ' The purchase-price column appears only when the current user's PrecioCompra
                ' setting is true.
                dgProductos.Columns("PrecioCompra").Visible = DatosUsuario.PrecioCompra
                ' The format adds thousands separators and two decimals: 1234.5 shows as
                ' "1,234.50".
                dgProductos.Columns("PrecioConIVA").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("Precio").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("PrecioCompra").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("Precio2").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("Precio3").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("Precio4").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("Precio5").DefaultCellStyle.Format = "###,###,##0.00"

                dgProductos.Columns("PrecioConIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("Precio").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("PrecioCompra").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("Precio2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("Precio3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("Precio4").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("Precio5").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("Existencia").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgProductos.Columns("identificador").Width = 100
                dgProductos.Columns("Producto").Width = 250
                dgProductos.Columns("Precio").Width = 70
                dgProductos.Columns("PrecioConIVA").Width = 70
                dgProductos.Columns("PrecioCompra").Width = 70
                dgProductos.Columns("Precio2").Width = 70
                dgProductos.Columns("Precio3").Width = 70
                dgProductos.Columns("Precio4").Width = 70
                dgProductos.Columns("Precio5").Width = 70
                dgProductos.ClearSelection()
                sqlB = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

#End Region

End Class
