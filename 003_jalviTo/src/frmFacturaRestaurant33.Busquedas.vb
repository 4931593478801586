' Stamps, searches and lookups for a restaurant invoice form: sending the saved CFDI XML to a
' stamping web service, building and storing the invoice QR code, and live client and product
' searches that fill pop-up grids as the user types. TimbradoRALNEZO reads the XML path from
' txtRutaXML, overwrites that file with the stamped XML and records UUID, seal, certificate, date
' and PAC RFC in Facturas and MovimientosTimbres inside one transaction. generaImagenEncoder
' leaves its bitmap in the imagen field, which guardaarchivoEnBD can then serialize into Facturas.
' The shared Buscando flag gates every text and Enter handler, so searches run only while it is
' False; choosing a grid row loads arrDatosCliente or arrDatosProducto through fnDatosCliente and
' fnDatosProducto.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml
Imports ClassDatos

Partial Public Class frmFacturaRestaurant33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Holds the last QR bitmap built by generaImagenEncoder so it can later be passed to
    ''' guardaarchivoEnBD; it stays Nothing until an encode succeeds.
    ''' </summary>
    Private imagen As Bitmap

    Friend WithEvents txtidFactura As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtDatosEnvio As System.Windows.Forms.TextBox
    Friend WithEvents lblNombreCliente As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtRutaXML As Telerik.WinControls.UI.RadTextBox
    Public WithEvents dgProductos As System.Windows.Forms.DataGridView
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtidPAC As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtUUID As Telerik.WinControls.UI.RadTextBox

    'TimbradoStamp
    Private Function TimbradoRALNEZO() As Boolean
        ' The early exits below only reset the cursor and leave the function, so they return the
        ' Boolean default False.
        Cursor.Current = Cursors.WaitCursor
        Dim resultado As String = ""
        Dim exito As Boolean
        Dim msgError As String
        Dim FechaTimbrado As String
        Dim CodError As Integer
        Dim msgTimbrado As String = ""
        exito = False
        ' Once set, the TextChanged and Enter handlers in this form stop launching client and
        ' product searches.
        Buscando = True

        If Not IsConnectionAvailable() Then
            datos.ShowErrorMessage("No hay conexion a internet, reintente cuando se solucione el problema.", DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
            Exit Function
        End If

        ' A result of 0 means no stamps are left; any other value is kept and written later as
        ' idEmpresaTimbre in MovimientosTimbres.
        CodError = fnTimbreDisponible()
        If CodError = 0 Then
            datos.ShowErrorMessage("Se agotaron los timbres. " + DatosEmpresa.MensajeProveedor, DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
            Exit Function
        End If

        Dim servicioTimbrado As com.talbezo.timbradodcs.FacturacionRALNEZO
        Dim resTimbre() As String
        cfdiBase = txtRutaXML.Text
        Dim selloTimbrado As String = ""
        Dim NoCertificadoSAT As String = ""
        FechaTimbrado = ""
        Dim uuidTimbrado As String = ""
        Dim xmlTimbrado As String = ""
        Dim rfcPac As String = ""
        Dim EmpresaTimbre As New XmlDocument
        ' The XML is loaded from the path in txtRutaXML, and that same path receives the stamped
        ' XML on success.
        EmpresaTimbre.Load(cfdiBase)

        servicioTimbrado = New com.talbezo.timbradodcs.FacturacionRALNEZO()
        ' The service returns an array. Index 0 holds the stamped XML (or the provider message
        ' when stamping fails), 1 the UUID, 2 the stamping date, 3 the SAT seal, 4 the SAT
        ' certificate number and 5 the PAC RFC.
        Try
            ' A failed call (network, SOAP fault) ends the function here with False, before
            ' anything is saved or counted.
            resTimbre = servicioTimbrado.TimbrarCFDI(EmpresaTimbre.OuterXml, DatosEmpresa.RFC, "PAC_PASSWORD", "PAC_USER", 1, "1")
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
            Return False
        End Try

        Try

            ' If the service returns fewer than six elements, these reads throw and the catch
            ' below shows element 0 as the provider message.
            selloTimbrado = resTimbre(3)
            NoCertificadoSAT = resTimbre(4)
            FechaTimbrado = resTimbre(2)
            uuidTimbrado = resTimbre(1)
            xmlTimbrado = resTimbre(0)
            rfcPac = resTimbre(5)
            ' The UUID is shown even when it is empty; an empty UUID leaves exito False with no
            ' message and the file on disk unchanged.
            txtUUID.Text = uuidTimbrado
            If uuidTimbrado <> "" Then
                EmpresaTimbre.LoadXml(xmlTimbrado)
                ' Overwrites the original unstamped XML, so the file later mailed through btnMail
                ' is the stamped one.
                EmpresaTimbre.Save(cfdiBase)

                exito = True
            End If

        Catch ex As Exception
            exito = False
            msgTimbrado = resTimbre(0)
            datos.ShowErrorMessage(msgTimbrado, DatosEmpresa.Nombre)
        End Try

        If exito Then
            ' The stamp is counted before the database write, so a rollback below does not undo
            ' this step.
            DescuentaTimbre(DatosEmpresa.idSYBERIA)
            Using cn As New SqlConnection(StringConection)

                cn.Open()
                'Grabamos la informacion del Timbrado'

                Using cmd As SqlClient.SqlCommand = cn.CreateCommand()
                    Dim tr As SqlClient.SqlTransaction
                    ' The Facturas update and the MovimientosTimbres insert share this transaction
                    ' so that both are saved or neither is.
                    tr = cn.BeginTransaction
                    Try

                        With cmd
                            .Connection = cn
                            .Transaction = tr
                            .CommandType = CommandType.Text
                            ' idFactura is passed as the text of txtidFactura, so that box must
                            ' hold the current invoice id before stamping.
                            .CommandText = "Update Facturas Set UUID = @UUIDTimbrado,SelloSat = @SelloSat,noCertificadoSAT = @noCertificadoSAT,FechaTimbrado = @FechaTimbrado,RFC_PAC = @RFC_PAC Where idFactura = @idFacturaTimbrada"
                            .Parameters.AddWithValue("@UUIDTimbrado", uuidTimbrado)
                            .Parameters.AddWithValue("@SelloSat", selloTimbrado)
                            .Parameters.AddWithValue("@noCertificadoSAT", NoCertificadoSAT)
                            .Parameters.AddWithValue("@FechaTimbrado", FechaTimbrado)
                            .Parameters.AddWithValue("@RFC_PAC", rfcPac)
                            .Parameters.AddWithValue("@idFacturaTimbrada", txtidFactura.Text)
                            .ExecuteNonQuery()
                            ' Clearing is needed because the same command object is reused, and
                            ' the insert would otherwise still carry the six update parameters.
                            .Parameters.Clear()

                            .CommandText = "INSERT INTO MovimientosTimbres (idEmpresaTimbre,idFactura,UUID ,Estatus) VALUES ( @idEmpresaTimbre,@idFactura,@UUID,@Estatus)"
                            ' CodError is the value returned by fnTimbreDisponible, reused here as
                            ' the stamp-pool id.
                            .Parameters.AddWithValue("@idEmpresaTimbre", CodError)
                            .Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                            .Parameters.AddWithValue("@UUID", uuidTimbrado)
                            .Parameters.AddWithValue("@Estatus", "A")
                            .ExecuteNonQuery()

                        End With
                        tr.Commit()
                    Catch ex As Exception
                        ' On rollback the function returns False, but the XML file is already
                        ' stamped, so the message includes the UUID to show which stamp was
                        ' issued.
                        tr.Rollback()
                        exito = False
                        datos.ShowErrorMessage(ex.Message & " UUID: " & uuidTimbrado, DatosEmpresa.Nombre)
                    Finally
                        If cn.State = ConnectionState.Open Then
                            cn.Close()
                        End If

                    End Try

                End Using
            End Using
        End If
        ' These steps run whether stamping succeeded or not; the caller disables the stamp button
        ' only after a successful stamp.
        txtidPAC.Text = fnDameidPAC(rfcPac)
        btnImprimir.Focus()
        ' Refreshes the main window title, which presumably shows the remaining-stamp message,
        ' after a stamp may have been used.
        frmPrincipal.Text = MensajeTimbresPrincipal(DatosEmpresa.esDEMO)
        Cursor.Current = Cursors.Default
        Return exito
    End Function

    'Funciones CBB
    Private Function generaImagenEncoder(ByVal RFCCliente As String, ByVal Total As String, ByVal Uuid As String, ByVal Sello As String) As Boolean
        ' Starts True and turns False only if encoding or saving throws.
        Dim funciono As Boolean = True
        Dim parametros_qr As String
        Try
            Dim NomArchivo As String = RutaAplicacion + "imagenQR.bmp"
            Dim _qrCodeEncoder As New ThoughtWorks.QRCode.Codec.QRCodeEncoder()

            ' The previous image file is removed first; File.Delete does not throw when the file
            ' is missing.
            File.Delete(NomArchivo)
            _qrCodeEncoder.QRCodeEncodeMode = ThoughtWorks.QRCode.Codec.QRCodeEncoder.ENCODE_MODE.BYTE
            ' Scale 3 gives 3 pixels per module; version 15 fixes the symbol size; level H is the
            ' highest error correction, which keeps the code readable when partly damaged.
            _qrCodeEncoder.QRCodeScale = 3
            _qrCodeEncoder.QRCodeVersion = 15
            _qrCodeEncoder.QRCodeErrorCorrect = ThoughtWorks.QRCode.Codec.QRCodeEncoder.ERROR_CORRECTION.H
            ' The verification string carries the UUID, issuer RFC, receiver RFC, total and seal
            ' as query parameters; Total and Sello are appended exactly as the caller formatted
            ' them.
            parametros_qr = "https://verificacfdi.facturaelectronica.sat.gob.mx/default.aspx?&id=" + Uuid + "&re=" + DatosEmpresa.RFC + "&rr=" + RFCCliente + "&tt=" + Total + "&fe=" + Sello
            ' The bitmap is stored in the form field as well as written to disk, so a caller can
            ' hand it straight to guardaarchivoEnBD.
            imagen = _qrCodeEncoder.Encode(parametros_qr)
            imagen.Save(NomArchivo)
        Catch ex As Exception
            datos.ShowErrorMessage("No se generó el código de barras", DatosEmpresa.Nombre)
            funciono = False
        End Try

        Return funciono
    End Function

    Private Function guardaarchivoEnBD(ByVal f_imagen As Bitmap, ByVal idFactura As Integer) As Boolean
        Dim funciono As Boolean

        Try
            funciono = True
            Dim Ms_Stream As New MemoryStream
            Dim buffer() As Byte

            ' The image is written as BMP into memory, and the stream is rewound so Read starts at
            ' byte 0.
            f_imagen.Save(Ms_Stream, System.Drawing.Imaging.ImageFormat.Bmp)
            Ms_Stream.Position = 0

            ' VB array bounds are inclusive, so for a 1000-byte stream ReDim buffer(999) gives
            ' exactly 1000 bytes and Read fills all of them.
            ReDim buffer(CInt(Ms_Stream.Length - 1))
            Ms_Stream.Read(buffer, 0, CInt(Ms_Stream.Length))

            Dim NomArchivo As String = RutaAplicacion + "imagenQR.bmp"
            Using cn As New SqlClient.SqlConnection(StringConection)
                cn.Open()
                Dim sql As String
                sql = "update Facturas set  Codigobarras= @imag where idFactura = @idFact"
                Using cmd As New SqlClient.SqlCommand(sql, cn)
                    cmd.Parameters.Add(New SqlClient.SqlParameter("idFact", SqlDbType.Int))
                    cmd.Parameters("idFact").Value = idFactura
                    ' The bytes go into the Codigobarras column as SqlDbType.Image; a failure
                    ' shows a message and returns False instead of throwing.
                    cmd.Parameters.Add(New SqlClient.SqlParameter("imag", SqlDbType.Image))
                    cmd.Parameters("imag").Value = buffer
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            datos.ShowErrorMessage("No se guardó el código de barras en la BD.", DatosEmpresa.Nombre)
            funciono = False
        End Try

        Return funciono
    End Function


    Private Sub btnMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMail.Click
        ' The mail form gets the XML path; ShowDialog blocks until it closes, and the form is
        ' disposed right after.
        Dim frmMail As New frmMailRestaurant33(txtRutaXML.Text)
        frmMail.StartPosition = FormStartPosition.CenterScreen
        frmMail.ShowDialog()
        frmMail.Dispose()
        frmMail = Nothing
        GC.Collect()
    End Sub

    Private Sub txtCodigoCliente_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoCliente.Enter
        ' Entering the client box shows the grid and runs a search, even with an empty filter,
        ' unless Buscando is set.
        If Not Buscando Then
            dgClientes.Visible = True
            BuscarClientes()
        End If
    End Sub

    ''' <summary>
    ''' Fills dgClientes with active clients of the current company; a NULL Estatus counts as
    ''' active, and Vendedor is blank when the client has no commission agent.
    ''' </summary>
    Private Sub BuscarClientes()

        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim strSQL As New System.Text.StringBuilder

                strSQL.Append("SELECT idCliente,RFC,isnull(CodigoCliente,'') as Codigo,C.Nombre,Calle,Colonia,Municipio, ")
                strSQL.Append("isNull(dbo.fnUltimaObservacionCliente(idCliente),'') as Observaciones,   ")
                strSQL.Append("isNull(CM.Nombre,'') as Vendedor, isNull(C.Referencia,'') as Referencia  ")
                strSQL.Append("FROM Cliente C ")
                strSQL.Append("LEFT OUTER JOIN  Comisionista CM On C.idComisionista= CM.idComisionista ")
                strSQL.Append(" Where isNull(C.Estatus,'A') = 'A' and  C.idEmpresa =")
                strSQL.Append(DatosEmpresa.idEmpresa)
                ' An empty filter lists every active client; otherwise the trimmed text is matched
                ' as a substring of RFC, code or name, with single quotes doubled so they stay
                ' inside the string literal.
                If txtCodigoCliente.Text.Trim.Length > 0 Then
                    strSQL.Append(" and (RFC like '%")
                    strSQL.Append(txtCodigoCliente.Text.Trim.Replace("'", "''")).Append("%' ")
                    strSQL.Append(" Or  CodigoCliente like '%")
                    strSQL.Append(txtCodigoCliente.Text.Trim.Replace("'", "''")).Append("%' ")
                    strSQL.Append(" Or  C.Nombre like '%")
                    strSQL.Append(txtCodigoCliente.Text.Trim.Replace("'", "''")).Append("%') ")
                End If
                strSQL.Append(" ORDER BY C.Nombre")

                dgClientes.DataSource = datos.LoadDataSet(strSQL.ToString, cn)
                ' idCliente is hidden but stays in the grid, because the click and Leave handlers
                ' read it to load the client.
                dgClientes.Columns("idCliente").Visible = False
                dgClientes.Columns("RFC").Width = 100
                dgClientes.Columns("Nombre").Width = 200
                dgClientes.Columns("Observaciones").Width = 200
                dgClientes.Columns("Calle").Width = 100
                dgClientes.Columns("Colonia").Width = 100
                dgClientes.Columns("Municipio").Width = 100
                ' No row is preselected, so the grid shows results without choosing a client.
                dgClientes.ClearSelection()
                strSQL = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub
    Private Sub txtCodigoCliente_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoCliente.TextChanged
        If Not Buscando Then
            BuscarClientes()
            ' Every keystroke reruns the search and marks the form as changed.
            HuboCambios = True
        End If
    End Sub

    Private Sub dgClientes_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgClientes.CellContentClick
        Dim i As Integer
        Dim idCte As Integer
        Try
            i = e.RowIndex
            ' The id is read only for a data row, so a header click (RowIndex -1) is ignored.
            If i >= 0 Then
                idCte = sender.Rows(i).Cells("idCliente").Value
                ' The RFC shown in the box comes from the grid, while arrDatosCliente is loaded by
                ' id, so clients with the same RFC are still told apart.
                txtCodigoCliente.Text = sender.Rows(i).Cells("RFC").Value
                arrDatosCliente = fnDatosCliente(idCte)
            End If

        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione el cliente.", DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub txtDatosEnvio_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDatosEnvio.Enter
        dgClientes.Visible = False
    End Sub

    Private Sub txtIdentificador_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIdentificador.TextChanged

        If Not Buscando Then
            ' Searching starts only when the length is strictly greater than the configured count:
            ' with a setting of 2, "ab" hides the grid and "abc" searches.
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
    ''' Same threshold as TextChanged, but entering the box does not set HuboCambios, since nothing
    ''' was typed.
    ''' </summary>
    Private Sub txtIdentificador_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIdentificador.Enter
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
    ''' Fills dgProductos with active products of the current company, matching the trimmed text as
    ''' a substring of identificador or Producto and ordered by identificador.
    ''' </summary>
    Private Sub BuscarProductos()

        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim strSQL As New System.Text.StringBuilder

                strSQL.Append("SELECT idProducto,isnull(ClaveProdServ,'') as ClaveProdServ,identificador,Producto,Precio ")
                strSQL.Append("FROM Productos   ")
                strSQL.Append(" Where  isNull(Estatus,'A') = 'A' and  idEmpresa =")
                strSQL.Append(DatosEmpresa.idEmpresa)
                If txtIdentificador.Text.Trim.Length > 0 Then
                    strSQL.Append(" and (identificador like '%")
                    strSQL.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    strSQL.Append(" Or  Producto like '%")
                    strSQL.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%') ")
                End If
                strSQL.Append(" ORDER BY identificador")

                dgProductos.DataSource = datos.LoadDataSet(strSQL.ToString, cn)
                ' idProducto is hidden, and the selection handlers read Identificador to load the
                ' product.
                dgProductos.Columns("idProducto").Visible = False
                dgProductos.Columns("identificador").Width = 100
                dgProductos.Columns("Producto").Width = 400
                dgProductos.Columns("Precio").Width = 100
                dgProductos.ClearSelection()
                strSQL = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using

    End Sub
    Private Sub dgProductos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProductos.CellContentClick
        Dim i As Integer

        Try
            i = e.RowIndex
            If i >= 0 Then
                txtIdentificador.Text = sender.Rows(i).Cells("Identificador").Value
                ' The product is loaded again by identificador, not by id, using the text just
                ' placed in the box.
                arrDatosProducto = fnDatosProducto(txtIdentificador.Text)
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        ' Focus moves to the quantity box even when reading the row failed.
        txtCantidad.Focus()
    End Sub

    Private Sub txtCantidad_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCantidad.Enter
        dgProductos.Visible = False
    End Sub

    Private Sub dgClientes_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgClientes.Enter

        If dgClientes.RowCount > 0 Then
            dgClientes.Rows(0).Selected = True
            ' Column 1 is used because column 0 (idCliente) is hidden, and a hidden cell cannot be
            ' made current.
            dgClientes.CurrentCell = dgClientes.Rows(0).Cells(1)
        End If

    End Sub

    Private Sub dgProductos_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProductos.Enter
        If dgProductos.RowCount > 0 Then
            dgProductos.Rows(0).Selected = True
            ' Column 0 (idProducto) is hidden, so the current cell is set on column 1, the first
            ' visible column.
            dgProductos.CurrentCell = dgProductos.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub txtTipoCambio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTipoCambio.KeyPress
        ' Key filtering for the exchange rate is left to NumConFracTextBox.
        NumConFracTextBox(sender, e)
    End Sub

    ''' <summary>
    ''' Returns idMoneda, Descripcion and Abreviatura in slots 0–2; slot 3 is never assigned and
    ''' stays Nothing.
    ''' </summary>
    Public Function fnDatosMoneda(ByVal idMon As Integer) As String()
        Dim arrDatos(3) As String
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                ' The first three slots are preset to empty strings so that a missing row or an
                ' error still returns usable values.
                For i As Integer = 0 To 2
                    arrDatos(i) = ""
                Next
                Using cmd As New SqlClient.SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select idMoneda,Descripcion,Abreviatura From Monedas Where idMoneda=@idMon "
                        .Parameters.AddWithValue("@idMon", idMon)
                        .Connection = cn
                        .Connection.Open()
                        Using rd As SqlClient.SqlDataReader = .ExecuteReader
                            ' Only the first matching row is read; HasRows tells whether a row for
                            ' idMon exists.
                            rd.Read()
                            If rd.HasRows = True Then
                                arrDatos(0) = rd.Item("idMoneda")
                                arrDatos(1) = rd.Item("Descripcion")
                                arrDatos(2) = rd.Item("Abreviatura")

                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception

            Finally
                If cn.State = ConnectionState.Open Then
                    cn.Close()
                End If
            End Try
        End Using

        Return arrDatos
    End Function

    Private Sub cbMoneda_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbMoneda.Leave

        ' Currency data is reloaded before ActualizaTotal runs, so the total is recalculated with
        ' the newly chosen currency.
        arrMoneda = fnDatosMoneda(cbMoneda.SelectedValue)
        ActualizaTotal()
    End Sub


    Private Sub dgClientes_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgClientes.Leave
        Dim idCliente As Integer
        Dim i As Integer
        Dim columna As Integer
        Try
            ' With rows, the selected row's client is loaded; with an empty grid, the 32 client
            ' slots (0–31) and the name label are cleared and the user is told the client does not
            ' exist.
            If dgClientes.RowCount > 0 Then
                If dgClientes.SelectedCells.Count > 0 Then
                    ' The row index is taken from the second entry of SelectedCells; if reading it
                    ' throws, the catch shows "Seleccione Cliente".
                    i = dgClientes.SelectedCells(1).RowIndex
                    idCliente = dgClientes.Rows(i).Cells("idCliente").Value
                    If i >= 0 Then
                        txtCodigoCliente.Text = dgClientes.Rows(i).Cells("RFC").Value
                        arrDatosCliente = fnDatosCliente(idCliente)
                    End If
                End If
            Else
                For columna = 0 To 31
                    arrDatosCliente(columna) = ""
                Next
                lblNombreCliente.Text = ""
                MessageBox.Show("Cliente no existe", DatosEmpresa.Nombre)
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione Cliente", DatosEmpresa.Nombre)
        End Try
        ' The use-of-CFDI list is always rebuilt from the length of the client text, and the
        ' default is then applied: P01 for comprobante types T and P, the configured default for
        ' any other type.
        FillusoCFDi(cbUsoCfdi, Me.txtCodigoCliente.Text.Length)
        If TipoComprobante33 = "T" Or TipoComprobante33 = "P" Then
            cbUsoCfdi.SelectedValue = "P01"
        Else

            cbUsoCfdi.SelectedValue = ContaConfiguracion.idUsoCFDiDefault
        End If

        ' The grid is hidden whether or not a client was loaded.
        dgClientes.Visible = False

    End Sub

    Private Sub dgClientes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgClientes.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marking Enter as handled stops the grid from moving to the next row, so the row
            ' under the cursor stays selected.
            e.Handled = True
        End If
    End Sub

    Private Sub dgClientes_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgClientes.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Moving focus on key-up fires dgClientes_Leave, which loads the selected client.
            txtDatosEnvio.Focus()
        End If
    End Sub

    Private Sub dgProductos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProductos.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub

    Private Sub dgProductos_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProductos.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Leaving the product grid this way fires dgProductos_Leave, which loads the selected
            ' product.
            txtCantidad.Focus()
        End If
    End Sub

    Private Sub dgProductos_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProductos.Leave
        Dim i As Integer

        Try

            If dgProductos.RowCount > 0 Then
                If dgProductos.SelectedCells.Count > 0 Then
                    ' As with clients, the row comes from the second selected cell, and any read
                    ' error shows "Seleccione producto".
                    i = dgProductos.SelectedCells(1).RowIndex
                    If i >= 0 Then
                        txtIdentificador.Text = dgProductos.Rows(i).Cells("Identificador").Value
                        arrDatosProducto = fnDatosProducto(txtIdentificador.Text)
                    End If
                End If
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        ' The grid is always hidden on leave, including when the product lookup failed.
        dgProductos.Visible = False
    End Sub
End Class
