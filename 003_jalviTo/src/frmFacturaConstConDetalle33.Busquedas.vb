' Implements the invoice form's customer and concept pickers, the recalculation of totals from the
' detail grid, and the steps that finish a stamped invoice: adding the local-taxes complement to
' its XML, drawing the QR image and storing it, and opening the mail and payments dialogs. Typing
' in txtCodigoCliente or txtConcepto refills a hidden grid, and leaving that grid loads the
' selected record into arrDatosCliente or arrDatosConcept. The detail grid's flag columns
' clDescuento, clImpuestoTrasladado and clImpuestoRetenido drive both ActualizaTotal and the
' implocal elements, so the two stay consistent. The Buscando flag, when set, keeps the text and
' enter handlers from starting a search.
Imports System.Xml

Imports System.Data.SqlClient

Imports ClassDatos
Imports ClassDatos.datos

Imports System.IO

Imports System.Text


Imports System.Runtime.InteropServices

Partial Public Class frmFacturaConstConDetalle33
    Inherits Telerik.WinControls.UI.ShapedForm

    Private Function AgregarComplementoImpuestosLocales(vArchivoXML As String) As Boolean
        ' http://www.sat.gob.mx/implocal

        '<?xml version="1.0" encoding="utf-8"?>
        ''<implocal:ImpuestosLocales xmlns:implocal="http://www.sat.gob.mx/implocal" version="1.0" totaldeRetenciones="244.56" totaldeTraslados="8.39" xsi:schemaLocation="http://www.sat.gob.mx/implocal http://www.sat.gob.mx/sitio_internet/cfd/implocal/implocal.xsd" xmlns:xsi="http://www.w3.org/2001/XMLSchema-instance">
        ''  <implocal:RetencionesLocales ImpLocRetenido="" TasadeRetencion="" Importe="" />
        ''  <implocal:TrasladosLocales ImpLocTrasladado="TAZA ESTATAL DE COMUNICACIONES" TasadeTraslado="0.03" Importe="4.92" />
        ''  <implocal:TrasladosLocales ImpLocTrasladado="TAZA FONDO METROPOLITANO" TasadeTraslado="0.014" Importe="3.47" />
        ''</implocal:ImpuestosLocales>

        Dim doc As New XmlDocument
        ' Load sits outside the Try, so a missing or malformed file raises to the caller instead
        ' of returning False.
        doc.Load(vArchivoXML)

        Try
            ' The implocal root is built in memory from the local-tax totals and the flagged
            ' detail rows, then grafted under cfdi:Complemento.
            Dim xmlComprobante As XmlElement = doc.CreateElement("implocal", "ImpuestosLocales", "http://www.sat.gob.mx/implocal")
            Dim xmlAttrib As XmlAttribute
            xmlAttrib = doc.CreateAttribute("xsi", "schemaLocation", "http://www.w3.org/2001/XMLSchema-instance")
            xmlAttrib.Value = "http://www.sat.gob.mx/implocal http://www.sat.gob.mx/sitio_internet/cfd/implocal/implocal.xsd"
            xmlComprobante.Attributes.Append(xmlAttrib)
            xmlComprobante.SetAttribute("version", "1.0")
            xmlComprobante.SetAttribute("TotaldeRetenciones", Format(CDbl(txtTotalRetencionesLocales.Text), "0.00"))
            xmlComprobante.SetAttribute("TotaldeTraslados", Format(CDbl(txtTotalTrasladosLocales.Text), "0.00"))


            Dim i As Integer

            ' A retention element is written only when the retention total is positive, and then
            ' one per detail row whose clImpuestoRetenido is "1". The row's concept text becomes
            ' the tax name and its importe the amount.
            If CDbl(txtTotalRetencionesLocales.Text) > 0 Then
                For i = 0 To dgDetalle.RowCount - 1

                    If dgDetalle.Rows(i).Cells("clImpuestoRetenido").Value = "1" Then
                        ' por cada retención 
                        Dim xmlRET As XmlElement = doc.CreateElement("implocal", "RetencionesLocales", "http://www.sat.gob.mx/implocal")
                        xmlRET.SetAttribute("ImpLocRetenido", dgDetalle.Rows(i).Cells("clConcepto").Value)
                        xmlRET.SetAttribute("TasadeRetencion", Format(CDbl(dgDetalle.Rows(i).Cells("clTasaRetenido").Value), "0.00"))
                        xmlRET.SetAttribute("Importe", Format(CDbl(dgDetalle.Rows(i).Cells("clImporte").Value), "0.00"))

                        xmlComprobante.AppendChild(xmlRET)
                    End If
                Next
            End If

            ' Same pattern for transfers. The rate format "0.00####" keeps up to six decimals, so
            ' 0.014 is written as 0.014 rather than 0.01, while the retention rate above is cut to
            ' two.
            If CDbl(txtTotalTrasladosLocales.Text) > 0 Then
                Dim j As Integer

                For j = 0 To dgDetalle.RowCount - 1
                    If dgDetalle.Rows(j).Cells("clImpuestoTrasladado").Value = "1" Then
                        ' por cada traslado
                        Dim xmlTRAS As XmlElement = doc.CreateElement("implocal", "TrasladosLocales", "http://www.sat.gob.mx/implocal")
                        xmlTRAS.SetAttribute("ImpLocTrasladado", dgDetalle.Rows(j).Cells("clConcepto").Value)
                        xmlTRAS.SetAttribute("TasadeTraslado", Format(CDbl(dgDetalle.Rows(j).Cells("clTasaTrasladado").Value), "0.00####"))
                        xmlTRAS.SetAttribute("Importe", Format(CDbl(dgDetalle.Rows(j).Cells("clImporte").Value), "0.00"))

                        xmlComprobante.AppendChild(xmlTRAS)
                    End If
                Next
            End If


            ' Only the first cfdi:Complemento receives the element because of the Exit For. If the
            ' document has none, nothing is attached, yet the file is still saved and True is
            ' returned.
            Dim nodosCfd As XmlNodeList = doc.GetElementsByTagName("cfdi:Complemento")
            Dim nodo As XmlNode

            For Each nodo In nodosCfd
                nodo.AppendChild(xmlComprobante)
                Exit For
            Next

            ' The result is written to the path in txtRutaXML, not necessarily to the path that
            ' was loaded.
            doc.Save(txtRutaXML.Text)
            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Draws the invoice's QR code into imagenQR.bmp under RutaAplicacion and keeps the bitmap in
    ''' the imagen field. Returns False after showing a message if any step fails.
    ''' </summary>
    Private Function generaImagenEncoder(RFCCliente As String, Total As String, Uuid As String) As Boolean

        generaImagenEncoder = True
        Try
            Dim rutaImagen As String = RutaAplicacion & "imagenQR.bmp"
            Dim qrcodeEncoder As New ThoughtWorks.QRCode.Codec.QRCodeEncoder
            ' Removes the previous image first. File.Delete does not fail when the file is absent.
            System.IO.File.Delete(rutaImagen)


            ' Byte mode, scale 3, fixed symbol version 7 and error correction level M. The encoded
            ' text must fit in a version 7 symbol at that level or Encode fails and the Catch
            ' reports it.
            qrcodeEncoder.QRCodeEncodeMode = ThoughtWorks.QRCode.Codec.QRCodeEncoder.ENCODE_MODE.BYTE
            qrcodeEncoder.QRCodeScale = 3
            qrcodeEncoder.QRCodeVersion = 7
            qrcodeEncoder.QRCodeErrorCorrect = ThoughtWorks.QRCode.Codec.QRCodeEncoder.ERROR_CORRECTION.M


            ' The payload is a query string of issuer RFC, receiver RFC, total and UUID, in that
            ' order, joined as given with no escaping.
            imagen = qrcodeEncoder.Encode("?re=" & DatosEmpresa.RFC & "&rr=" & RFCCliente & "&tt=" & Total & "&id=" & Uuid)
            imagen.Save(rutaImagen)

        Catch ex As Exception
            datos.ShowErrorMessage("No se generó el código de barras", DatosEmpresa.Nombre)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Serializes the bitmap to BMP bytes in memory and writes them to Facturas.Codigobarras for
    ''' the given invoice id, returning False after a message on any failure.
    ''' </summary>
    Private Function guardaarchivoEnBD(f_imagen As Bitmap, idFactura As Integer) As Boolean

        Try
            Dim bArray() As Byte
            guardaarchivoEnBD = True
            Dim ms As MemoryStream = New MemoryStream()

            f_imagen.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
            ' The stream must be rewound after Save, or Read would start at the end and copy
            ' nothing.
            ms.Position = 0

            ' ReDim takes the upper bound, so Length - 1 gives an array of exactly Length bytes.
            ReDim bArray(ms.Length - 1)
            ms.Read(bArray, 0, ms.Length)

            Dim ruta As String
            ruta = (RutaAplicacion & "imagenQR.bmp")

            Using Cn As New SqlClient.SqlConnection(StringConection)
                Cn.Open()

                Dim str_sql As String = "update Facturas set  Codigobarras= @imag where idFactura = @idFact"

                Using cmd As New SqlCommand(str_sql, Cn)

                    cmd.Parameters.Add(New SqlParameter("idFact", SqlDbType.Int))
                    cmd.Parameters("idFact").Value = idFactura

                    ' The bytes go as an Image-typed parameter, and the id as an int parameter, so
                    ' no value is spliced into the SQL text.
                    cmd.Parameters.Add(New SqlParameter("imag", SqlDbType.Image))
                    cmd.Parameters("imag").Value = bArray
                    cmd.ExecuteNonQuery()

                End Using

            End Using
        Catch ex As Exception
            datos.ShowErrorMessage("No se guardó el código de barras en la BD.", DatosEmpresa.Nombre)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Opens the mail dialog modally for the current XML file and invoice id. CInt raises if
    ''' txtidFactura is not numeric.
    ''' </summary>
    Private Sub btnMail_Click(sender As Object, e As EventArgs) Handles btnMail.Click

        Dim f As New frmMail33(txtRutaXML.Text, CInt(txtidFactura.Text))
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
        f.Dispose()
        f = Nothing
        ' The dialog is disposed and a collection forced once it closes, so its resources are
        ' released before the form continues.
        System.GC.Collect()

    End Sub
    ''' <summary>
    ''' Returns the amount collected for the current invoice as computed by the database function
    ''' fnFacturaTotalCobrado.
    ''' </summary>
    Private Function fnTotalCobrado() As Double

        Using cn As New SqlClient.SqlConnection(ModuleGenerales.StringConection)
            cn.Open()

            Using cmd As SqlCommand = cn.CreateCommand
                Dim strSQl As String = ""
                cmd.Connection = cn
                Try
                    cmd.CommandText = "select dbo.fnFacturaTotalCobrado(@idFactura) "
                    ' The id is sent as the text box's string and left to the server to convert.
                    cmd.Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                    ' A NULL result counts as 0. A failure shows its message and the function
                    ' ends without a Return, which yields 0.
                    Dim res As Object = cmd.ExecuteScalar
                    Return If(res Is Nothing OrElse IsDBNull(res), 0, CDbl(res))
                Catch ex As Exception
                    ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Finally
                    ' Closes explicitly before the Using block disposes the connection, and also
                    ' on the error path.
                    If cn.State = ConnectionState.Open Then cn.Close()
                End Try

            End Using

        End Using

    End Function
    ''' <summary>
    ''' Opens the payments dialog modally with the customer's fourth data field, the invoice id and
    ''' total. After it closes, the label is refreshed from the database so payments entered there
    ''' show at once.
    ''' </summary>
    Private Sub btnCobros_Click(sender As Object, e As EventArgs) Handles btnCobros.Click

        Dim f As New frmCobros(arrDatosCliente(3), txtidFactura.Text, txtTotalGeneral.Text, False)
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()

        lblSaldo.Text = Format(fnTotalCobrado, "c")

    End Sub
    ''' <summary>
    ''' Entering the customer box shows the customer grid and runs a search with whatever text is
    ''' already there, so an empty box lists every active customer.
    ''' </summary>
    Private Sub txtCodigoCliente_Enter(sender As Object, e As EventArgs) Handles txtCodigoCliente.Enter
        If Not Buscando Then
            dgClientes.Visible = True
            BuscarClientes()
        End If
    End Sub
    ''' <summary>
    ''' Fills dgClientes with the company's active customers, optionally narrowed by the text in
    ''' txtCodigoCliente.
    ''' </summary>
    Private Sub BuscarClientes()

        Using cn As New SqlClient.SqlConnection(StringConection)

            Try

                btnBuscar.Cursor = Cursors.WaitCursor

                Dim cadSQL As New System.Text.StringBuilder()

                cadSQL.Append("SELECT idCliente,RFC,isnull(CodigoCliente,'') as Codigo,C.Nombre,Calle,Colonia,Municipio, ")
                cadSQL.Append("isNull(dbo.fnUltimaObservacionCliente(idCliente),'') as Observaciones,   ")
                cadSQL.Append("isNull(CM.Nombre,'') as Vendedor, isNull(C.Referencia,'') as Referencia  ")
                cadSQL.Append("FROM Cliente C ")
                cadSQL.Append("LEFT OUTER JOIN  Comisionista CM On C.idComisionista= CM.idComisionista ")
                ' A customer with a NULL Estatus counts as active. The company id is appended as a
                ' value, not as a parameter.
                cadSQL.Append(" Where isNull(C.Estatus,'A') = 'A' and  C.idEmpresa =")
                cadSQL.Append(DatosEmpresa.idEmpresa)

                ' One search term is matched as a substring against RFC, customer code and name,
                ' with single quotes doubled so the inlined text stays a single literal. For
                ' example, "ana" finds any customer with "ana" in any of those three.
                If txtCodigoCliente.Text.Trim.Length > 0 Then
                    cadSQL.Append(" and (RFC like '%")
                    cadSQL.Append(txtCodigoCliente.Text.Trim.Replace("'", "''")).Append("%' ")
                    cadSQL.Append(" Or  CodigoCliente like '%")
                    cadSQL.Append(txtCodigoCliente.Text.Trim.Replace("'", "''")).Append("%' ")
                    cadSQL.Append(" Or  C.Nombre like '%")
                    cadSQL.Append(txtCodigoCliente.Text.Trim.Replace("'", "''")).Append("%') ")
                End If


                cadSQL.Append(" ORDER BY C.Nombre")
                ' Column setup below relies on the aliases in the query. A rename there makes
                ' these lookups fail and land in the Catch.
                dgClientes.DataSource = datos.LoadDataSet(cadSQL.ToString, cn)

                dgClientes.Columns("idCliente").Visible = False
                dgClientes.Columns("RFC").Width = 100
                dgClientes.Columns("Nombre").Width = 200
                dgClientes.Columns("Observaciones").Width = 200
                dgClientes.Columns("Calle").Width = 100
                dgClientes.Columns("Colonia").Width = 100
                dgClientes.Columns("Municipio").Width = 100
                ' No row is preselected. dgClientes_Enter selects the first row when the grid gets
                ' focus.
                dgClientes.ClearSelection()

                cadSQL = Nothing

            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try

        End Using

    End Sub
    ''' <summary>
    ''' Each keystroke reruns the full query unless Buscando is set.
    ''' </summary>
    Private Sub txtCodigoCliente_TextChanged(sender As Object, e As EventArgs) Handles txtCodigoCliente.TextChanged
        If Not Buscando Then
            BuscarClientes()
        End If
    End Sub

    ''' <summary>
    ''' A click on a customer row copies its RFC into the search box and loads the customer's data
    ''' array.
    ''' </summary>
    Private Sub dgClientes_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgClientes.CellContentClick
        Dim r As Integer
        Dim idCliente As Integer

        Try
            r = e.RowIndex
            ' The id is read before the row index is checked, so a click on the header row (index
            ' -1) goes straight to the Catch and its prompt.
            idCliente = sender.Rows(r).Cells("idCliente").Value

            If r >= 0 Then
                txtCodigoCliente.Text = sender.Rows(r).Cells("RFC").Value
                arrDatosCliente = fnDatosCliente(idCliente)
            End If
        Catch ex As Exception
            ShowErrorMessage("Seleccione el cliente.", DatosEmpresa.Nombre)
        End Try

    End Sub

    Private Sub txtDatosEnvio_Enter(sender As Object, e As EventArgs) Handles txtDatosEnvio.Enter
        dgClientes.Visible = False
    End Sub
    ''' <summary>
    ''' Recomputes every total from the subtotal before discount, the IVA and withheld IVA
    ''' percentages, and the flagged detail rows, then writes them back as currency text along with
    ''' the amount in words.
    ''' </summary>
    Friend Sub ActualizaTotal()

        ' Empty rate boxes become "0" so the CDbl calls below do not fail.
        If txtIVA.Text = "" Then
            txtIVA.Text = "0"
        End If
        If txtRetIVA.Text = "" Then
            txtRetIVA.Text = "0"
        End If

        Dim Importe As Double
        Dim SubTotalSinDesc As Double = CDbl(txtSubTotalSinDescuento.Text)
        Dim SubTotal As Double = CDbl(txtSubTotalConDesc.Text)
        Dim IvaRet As Double = 0
        Dim Ivam As Double = 0
        Dim Total As Double = 0
        Dim Desc As Double = 0
        Dim RetencionesLoc As Double = 0
        Dim TrasladosLoc As Double = 0
        Dim i As Integer
        ' Each row's importe is added to every bucket whose flag is "1", so a row marked both as
        ' discount and as a transfer counts in both.
        For i = 0 To dgDetalle.Rows.Count - 1

            Importe = CDbl(dgDetalle.Rows(i).Cells("clImporte").Value)

            If dgDetalle.Rows(i).Cells("clDescuento").Value = "1" Then
                Desc += Importe
            End If

            If dgDetalle.Rows(i).Cells("clImpuestoTrasladado").Value = "1" Then
                TrasladosLoc += Importe
            End If

            If dgDetalle.Rows(i).Cells("clImpuestoRetenido").Value = "1" Then
                RetencionesLoc += Importe
            End If

        Next
        ' The value read from txtSubTotalConDesc is replaced here. Example: subtotal before
        ' discount 1000 with a discount row of 100 gives 900.
        SubTotal = SubTotalSinDesc - Desc

        Ivam = SubTotal * (CDbl(txtIVA.Text) / 100)

        IvaRet = SubTotal * (CDbl(txtRetIVA.Text) / 100)

        ' Each part is rounded to cents before adding. Continuing the example with IVA 16% and
        ' withheld IVA 4%: 900 + 144 - 36, plus a transfer row of 27, gives a total of 1035.
        Total = Math.Round(SubTotal, 2) + Math.Round(Ivam, 2) - Math.Round(IvaRet, 2) + Math.Round(TrasladosLoc, 2) - Math.Round(RetencionesLoc, 2)

        ' These currency strings are what AgregarComplementoImpuestosLocales later converts back
        ' with CDbl.
        txtTotalTrasladosLocales.Text = Format(TrasladosLoc, "c")
        txtTotalRetencionesLocales.Text = Format(RetencionesLoc, "c")

        txtSubTotalConDesc.Text = Format(SubTotal, "c")
        txtIVAGeneral.Text = Format(Ivam, "c")
        txtRetIVAGeneral.Text = Format(IvaRet, "c")
        txtTotalGeneral.Text = Format(Total, "c")
        txtTotalDescuento.Text = Format(Desc, "c")

        ' The currency sign and thousands separators are stripped before conversion, so
        ' "$1,035.00" becomes 1035 and then words.
        lblCantidadLetras.Text = Numalet.ToCardinal(CDbl(txtTotalGeneral.Text.Replace("$", "").Replace(",", ""))).ToUpper

        lblCantidadLetrasAlcanceLiquido.Text = Numalet.ToCardinal(CDbl(txtAlcanceLiquido.Text.Replace("$", "").Replace(",", ""))).ToUpper

    End Sub

    ''' <summary>
    ''' Restricts keystrokes in the amount boxes through NumConFracTextBox.
    ''' </summary>
    Private Sub txtImporte_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTotalGeneral.KeyPress, txtIVAGeneral.KeyPress, txtSubTotalConDesc.KeyPress, txtAlcanceLiquido.KeyPress
        NumConFracTextBox(sender, e)
    End Sub
    ''' <summary>
    ''' Preselects the first row and its second cell so that leaving the grid without clicking still
    ''' has a selection to read.
    ''' </summary>
    Private Sub dgClientes_Enter(sender As Object, e As EventArgs) Handles dgClientes.Enter
        If dgClientes.RowCount > 0 Then
            dgClientes.Rows(0).Selected = True
            dgClientes.CurrentCell = dgClientes.Rows(0).Cells(1)
        End If
    End Sub
    ''' <summary>
    ''' Leaving the customer grid commits the selection. Both the click and the Enter key end up
    ''' here, because dgClientes_KeyUp moves focus away.
    ''' </summary>
    Private Sub dgClientes_Leave(sender As Object, e As EventArgs) Handles dgClientes.Leave
        Try
            If dgClientes.RowCount > 0 Then
                If dgClientes.SelectedCells.Count > 0 Then

                    ' The row is taken from the second selected cell. With fewer than two selected
                    ' cells this raises and the Catch asks the user to choose a customer.
                    Dim Row As Integer = dgClientes.SelectedCells(1).RowIndex
                    Dim idCliente As Integer = dgClientes.Rows(Row).Cells("idCliente").Value

                    If Row >= 0 Then
                        txtCodigoCliente.Text = dgClientes.Rows(Row).Cells("RFC").Value
                        arrDatosCliente = fnDatosCliente(idCliente)
                    End If
                End If
            Else
                ' An empty result clears the first 32 entries of the customer array and the name
                ' label, so no earlier customer stays attached.
                For i As Integer = 0 To 31
                    arrDatosCliente(i) = ""
                Next
                lblNombreCliente.Text = ""
                MessageBox.Show("Cliente no existe", DatosEmpresa.Nombre)
            End If

        Catch ex As Exception
            ShowErrorMessage("Seleccione Cliente", DatosEmpresa.Nombre)
        End Try
        dgClientes.Visible = False


        ' Runs after the Try whatever the outcome: the grid is hidden and the CFDI use list
        ' reloaded. For types "T" and "P" the use is fixed to P01, the payment fields are reset
        ' and focus goes to the folio. Otherwise focus goes to the description.
        FillusoCFDi(cbUsoCfdi, 13)
        If TipoComprobante33 = "T" Or TipoComprobante33 = "P" Then
            cbUsoCfdi.SelectedValue = "P01"
            cbFormaPago.SelectedValue = 0
            cbMetodoPago.SelectedValue = "0"
            cbCondicionesPago.SelectedValue = 0
            txtFolio.Focus()
        Else

            txtDescripcion.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Marks Enter as handled so the grid does not move to the next row before KeyUp moves focus.
    ''' </summary>
    Private Sub dgClientes_KeyDown(sender As Object, e As KeyEventArgs) Handles dgClientes.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Moving focus here fires dgClientes_Leave, which loads the highlighted customer.
    ''' </summary>
    Private Sub dgClientes_KeyUp(sender As Object, e As KeyEventArgs) Handles dgClientes.KeyUp
        If e.KeyCode = Keys.Enter Then
            If TipoComprobante33 = "T" Or TipoComprobante33 = "P" Then
                txtFolio.Focus()
            Else
                txtDescripcion.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Focusing any of these fields hides the customer picker.
    ''' </summary>
    Private Sub cbTipoDocumento_Enter(sender As Object, e As EventArgs) Handles cbTipoDocumento.Enter, cbSerie.Enter, txtDescripcion.Enter
        dgClientes.Visible = False
    End Sub

    ''' <summary>
    ''' A non-empty concept text shows and refreshes the product grid. Clearing the text hides it.
    ''' </summary>
    Private Sub txtConcepto_TextChanged(sender As Object, e As EventArgs) Handles txtConcepto.TextChanged
        If Not Buscando Then
            If txtConcepto.Text.Length > 0 Then
                dgProductos.Visible = True
                BuscarConceptos()
            Else
                dgProductos.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as the text handler, and it also hides the customer picker so only one picker is
    ''' visible at a time.
    ''' </summary>
    Private Sub txtConcepto_Enter(sender As Object, e As EventArgs) Handles txtConcepto.Enter
        dgClientes.Visible = False
        If Not Buscando Then
            If txtConcepto.Text.Length > 0 Then
                dgProductos.Visible = True
                BuscarConceptos()
            Else
                dgProductos.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills dgProductos with the company's invoice concepts, matched by identifier or description.
    ''' </summary>
    Private Sub BuscarConceptos()

        Using cn As New SqlClient.SqlConnection(StringConection)

            Try

                btnBuscar.Cursor = Cursors.WaitCursor

                Dim cadSQL As New System.Text.StringBuilder()

                cadSQL.Append("SELECT C.idFacturaConstConcepto, C.IdentificadorConcepto, ")
                cadSQL.Append("C.Descripcion ")
                cadSQL.Append("FROM FacturasConstConceptos C ")
                ' Only the current company's concepts are listed; the optional filter begins with
                ' "and".
                cadSQL.Append("Where  C.idEmpresa = @idEmp ")

                ' Text made only of spaces passes the caller's length check but adds no filter
                ' here, so all the company's concepts are listed.
                If txtConcepto.Text.Trim.Length > 0 Then
                    ' The term is inlined with quotes doubled, while the company id goes as
                    ' @idEmp.
                    cadSQL.Append(" and (identificadorConcepto like '%")
                    cadSQL.Append(txtConcepto.Text.Trim.Replace("'", "''")).Append("%' ")
                    cadSQL.Append(" Or  Descripcion like '%")
                    cadSQL.Append(txtConcepto.Text.Trim.Replace("'", "''")).Append("%') ")


                End If


                cadSQL.Append(" ORDER BY C.Descripcion")
                dgProductos.DataSource = datos.LoadDataSet(cadSQL.ToString, {New SqlParameter("@idEmp", DatosEmpresa.idEmpresa)}, cn)

                dgProductos.Columns("idFacturaConstConcepto").Visible = False
                dgProductos.Columns("IdentificadorConcepto").Width = 150
                dgProductos.Columns("Descripcion").Width = 450
                ' dgProductos_Enter preselects the first row when the grid gets focus.
                dgProductos.ClearSelection()

                cadSQL = Nothing

            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try

        End Using

    End Sub

    ''' <summary>
    ''' Moving to the amount hides the product picker.
    ''' </summary>
    Private Sub txtImporte_Enter(sender As Object, e As EventArgs) Handles txtImporte.Enter
        dgProductos.Visible = False
    End Sub
    ''' <summary>
    ''' Same preselection as dgClientes_Enter, so Leave always finds a selected row.
    ''' </summary>
    Private Sub dgProductos_Enter(sender As Object, e As EventArgs) Handles dgProductos.Enter

        If dgProductos.RowCount > 0 Then
            dgProductos.Rows(0).Selected = True
            dgProductos.CurrentCell = dgProductos.Rows(0).Cells(1)
        End If
    End Sub
    Private Sub dgProductos_KeyDown(sender As Object, e As KeyEventArgs) Handles dgProductos.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Focus moves to the amount box, which fires dgProductos_Leave and loads the selected concept.
    ''' </summary>
    Private Sub dgProductos_KeyUp(sender As Object, e As KeyEventArgs) Handles dgProductos.KeyUp
        If e.KeyCode = Keys.Enter Then
            txtImporte.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Copies the selected concept's identifier into txtConcepto and loads its data into
    ''' arrDatosConcepto. Unlike the customer picker, an empty grid leaves the previous concept data
    ''' in place.
    ''' </summary>
    Private Sub dgProductos_Leave(sender As Object, e As EventArgs) Handles dgProductos.Leave
        Try
            If dgProductos.RowCount > 0 Then
                If dgProductos.SelectedCells.Count > 0 Then

                    ' Uses the second selected cell. With fewer than two, the Catch asks the user
                    ' to choose a product.
                    Dim Row As Integer = dgProductos.SelectedCells(1).RowIndex
                    Dim idProducto As Integer = dgProductos.Rows(Row).Cells("idFacturaConstConcepto").Value

                    If Row >= 0 Then
                        txtConcepto.Text = dgProductos.Rows(Row).Cells("IdentificadorConcepto").Value
                        arrDatosConcepto = fnDatosConcepto(idProducto)
                    End If
                End If


            End If

        Catch ex As Exception
            ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        dgProductos.Visible = False
    End Sub


    ''' <summary>
    ''' A click in the Eliminar column deletes that detail row and recomputes totals at once, so the
    ''' totals and the local taxes never include a removed row. Header clicks, with index -1, are
    ''' ignored.
    ''' </summary>
    Private Sub dgDetalle_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick

        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso dgDetalle.Columns(e.ColumnIndex).Name = "Eliminar" Then
            dgDetalle.Rows.RemoveAt(e.RowIndex)
            ActualizaTotal()
        End If

    End Sub

End Class
