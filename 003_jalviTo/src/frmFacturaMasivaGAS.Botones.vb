' Code behind the bulk-invoice form's buttons: it saves a batch, reloads a saved batch, mails
' stamped invoices, and builds print/PDF output, QR images and the TFD original string. The
' dgDetalle grid is the shared state, read and written by column name (clidCliente, clFolio,
' clUUID, clRutaXML and others) by save, reload and mail alike. On save, btnGuardar_Click creates
' one invoice per grid row and writes its id, folio and XML path back into the grid.
' GuardarFactura then stores the batch header and, in the same transaction, the detail inserts
' that GuardarDetalleFacturaMasiva builds from those grid values. LimpiaTodo leaves only Guardar
' enabled; stamp, print and mail are enabled only after a successful save.
Imports System.Xml
Imports ClassDatos.datos
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml.Xsl
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports ThoughtWorks.QRCode.Codec
Imports System.Net.Mail
Imports ClassCFDi_RALNEZO_V32

Partial Public Class frmFacturaMasivaGAS
    Inherits Telerik.WinControls.UI.ShapedForm

#Region "Variables"

#End Region


#Region "Generar PDF - CFDi"

    ''' <summary>
    ''' Picks a stored procedure by document type, loads its result into table "tbl", binds it to
    ''' the FormatoNotaVenta report, prints it, and exports it as a PDF to ld_ArchivoPDF when that
    ''' path is not empty.
    ''' </summary>
    Private Sub ImprimirNoCFDI(ld_idFactura As Int32, ld_ArchivoPDF As String)

        Dim strProcedure As String
        ' The type name is upper-cased so the checks below ignore case; e.g. "Complemento de Pago"
        ' becomes "COMPLEMENTO DE PAGO", which matches the PAGO branch.
        Dim vstrTipoDocumento As String = UCase(fnTipoDoc(ld_idFactura))

        Using conn As New SqlConnection(StringConection)

            If vstrTipoDocumento = "COMPROBANTE" Then
                strProcedure = "SPImprimeComprobante"
            Else
                ' Contains rather than equality, so any type name holding PAGO uses the
                ' payment-complement procedure; every other type except COMPROBANTE falls to
                ' SPFactura.
                If vstrTipoDocumento.Contains("PAGO") Then
                    strProcedure = "SPImprimeComplementoPagos"
                Else
                    strProcedure = "SPFactura"
                End If
            End If
            Dim arrTablas(0) As String

            Dim arrParam(0) As SqlParameter
            Dim ds As New DataSet
            arrParam(0) = New SqlParameter("@idFactura", SqlDbType.Int)
            arrParam(0).Value = ld_idFactura
            ' This table name must match the one passed to SetDataSource below, or the report gets
            ' no table.
            arrTablas(0) = "tbl"
            SqlHelper.FillDataset(conn, CommandType.StoredProcedure, strProcedure, ds, arrTablas, arrParam)

            With FormatoNotaVenta
                .SetDataSource(ds.Tables("tbl"))
                ' One copy, not collated, start and end page 0, which in Crystal Reports means all
                ' pages; printing happens even when no PDF is wanted.
                .PrintToPrinter(1, False, 0, 0)

                Dim archivoPDF As Boolean

                archivoPDF = True

                If archivoPDF = True Then
                    Dim expOpts As ExportOptions
                    Dim destOpts As New DiskFileDestinationOptions()
                    expOpts = .ExportOptions

                    destOpts.DiskFileName = ld_ArchivoPDF

                    With expOpts
                        .DestinationOptions = destOpts
                        .ExportDestinationType = ExportDestinationType.DiskFile
                        .ExportFormatType = ExportFormatType.PortableDocFormat
                    End With
                    ' With an empty path the export options are set but Export is skipped, so only
                    ' the printed copy is produced.
                    If ld_ArchivoPDF <> "" Then
                        .Export()
                    End If
                End If
                ' Close runs after both print and export, so on a normal run the report is closed
                ' whether or not a PDF was written.
                .Close()
            End With
        End Using

    End Sub

#End Region


    ''' <summary>
    ''' Builds the SAT verification string from the UUID, the issuer RFC (DatosEmpresa.RFC), the
    ''' receiver RFC, the total and the seal, then encodes it as a QR bitmap. The bitmap is kept in
    ''' the imagen field and saved as imagenQR.bmp in the application folder. Returns True unless a
    ''' step throws; then it shows an error and returns False.
    ''' </summary>
    Private Function generaImagenEncoder(RFCCliente As String, Total As String, Uuid As String, Sello As String) As Boolean
        generaImagenEncoder = True

        Try
            Dim vRutaImagen As String
            Dim cadena As String

            vRutaImagen = RutaAplicacion & "imagenQR.bmp"

            Dim codificador As New QRCodeEncoder
            ' The old image is deleted before encoding so Save writes a new file; File.Delete does
            ' not throw when the file is absent.
            System.IO.File.Delete(vRutaImagen)
            codificador.QRCodeEncodeMode = QRCodeEncoder.ENCODE_MODE.BYTE
            codificador.QRCodeScale = 3
            ' Version 15 fixes the symbol at 77x77 modules (4*15+17); at scale 3 the saved bitmap
            ' is 231x231 pixels. Error correction H keeps the code readable when part of it is
            ' damaged.
            codificador.QRCodeVersion = 15
            codificador.QRCodeErrorCorrect = QRCodeEncoder.ERROR_CORRECTION.H
            ' Query keys in order: id=UUID, re=issuer RFC, rr=receiver RFC, tt=total, fe=seal; the
            ' values are concatenated as given, with no escaping.
            cadena = "https://verificacfdi.facturaelectronica.sat.gob.mx/default.aspx?&id=" & Uuid & "&re=" & DatosEmpresa.RFC & "&rr=" & RFCCliente & "&tt=" & Total & "&fe=" & Sello
            imagen = codificador.Encode(cadena)
            imagen.Save(vRutaImagen)
        Catch ex As Exception
            ShowErrorMessage("No se generó el código de barras", DatosEmpresa.Nombre)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Serializes the bitmap to BMP bytes in memory and writes them to Facturas.Codigobarras for
    ''' idFactura. Returns True on success; any exception shows a message and returns False.
    ''' </summary>
    Private Function guardaarchivoEnBD(f_imagen As Bitmap, idFactura As Integer) As Boolean
        Try
            guardaarchivoEnBD = True
            Dim ImagenArreglo() As Byte
            Dim memImg As New System.IO.MemoryStream()
            f_imagen.Save(memImg, System.Drawing.Imaging.ImageFormat.Bmp)
            ' Save leaves the stream position at its end; rewinding to 0 is needed, otherwise Read
            ' copies nothing into the array.
            memImg.Position = 0
            ' The upper bound is Length-1, so the array holds exactly Length bytes; e.g. a
            ' 1000-byte stream gives indices 0 to 999.
            ReDim ImagenArreglo(CInt(memImg.Length - 1))
            memImg.Read(ImagenArreglo, 0, CInt(memImg.Length))
            Dim str As String = RutaAplicacion & "imagenQR.bmp"

            Using _conn As New SqlConnection(StringConection)
                _conn.Open()
                Dim _strComando As String = "update Facturas set  Codigobarras= @imag where idFactura = @idFact"
                Using _cmd As New SqlCommand(_strComando, _conn)
                    _cmd.Parameters.Add(New SqlParameter("idFact", SqlDbType.Int))
                    _cmd.Parameters("idFact").Value = idFactura
                    ' The byte array is sent as an Image (binary) parameter into the Codigobarras
                    ' column.
                    _cmd.Parameters.Add(New SqlParameter("imag", SqlDbType.Image))
                    _cmd.Parameters("imag").Value = ImagenArreglo
                    _cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            ShowErrorMessage("No se guardó el código de barras en la BD.", DatosEmpresa.Nombre)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Applies an XSLT to an XML file and returns the transformed text; by default it uses
    ''' cadenaoriginal_TFD_1_1.xslt from the application folder. The output passes through a
    ''' temporary file that is always deleted afterwards, and errors are rethrown to the caller
    ''' unchanged.
    ''' </summary>
    Private Function GeneraCadenaOriginalTFD(ByVal ArchivoXML As String, Optional ArchivoXSLT As String = "") As String
        If String.IsNullOrEmpty(ArchivoXSLT) Then ArchivoXSLT = RutaAplicacion & "cadenaoriginal_TFD_1_1.xslt"
        Dim cadena As String = ""
        Dim SourceXml As String = ArchivoXSLT
        ' GetTempFileName creates an empty file with a unique name; Transform then overwrites it
        ' with the result.
        Dim DestinationHtml As String = System.IO.Path.GetTempFileName
        Try
            Dim x As New XslCompiledTransform()
            x.Load(SourceXml)
            x.Transform(ArchivoXML, DestinationHtml)
            x = Nothing
            Using reader As New StreamReader(DestinationHtml)
                cadena = reader.ReadToEnd()
                reader.Close()
            End Using
        Catch ex As Exception
            Throw
        Finally
            ' Runs on success and on failure alike, so temporary files do not pile up.
            File.Delete(DestinationHtml)
        End Try
        Return cadena
    End Function

#Region "Botones"

    ''' <summary>
    ''' For each qualifying row, looks up the client's address and skips the row if none is found.
    ''' It attaches the XML and the PDF of the same name and sends through SMTP. Settings come from
    ''' arrEmpresaMail: 1 sender, 2 host, 3 port, 4 SSL flag, 5 user, 6 password, 7 body text.
    ''' </summary>
    Private Sub btnMail_Click(sender As System.Object, e As System.EventArgs) Handles btnMail.Click

        Cursor.Current = Cursors.WaitCursor

        Dim idCliente As String = ""
        Dim vArchXML As String = ""
        Dim varchPDF As String = ""

        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            ' A row is mailed only when its Facturar box is checked and it already has a UUID.
            If CBool(dgDetalle.Rows(i).Cells("clFacturar").Value) And Convert.ToString(dgDetalle.Rows(i).Cells("clUUID").Value) <> "" Then
                idCliente = dgDetalle.Rows(i).Cells("clidCliente").Value
                Dim sMail As String = DameMailCliente(idCliente)

                If sMail <> "" Then
                    vArchXML = dgDetalle.Rows(i).Cells("clRutaXML").Value
                    ' The PDF is expected beside the XML with the same name; Replace is
                    ' case-sensitive, so only a lowercase ".xml" is swapped.
                    varchPDF = vArchXML.Replace(".xml", ".pdf")

                    ' The MailMessage recipient string must use commas to separate addresses, so
                    ' stored lists like "a;b" become "a,b".
                    sMail = sMail.Replace(";", ",")

                    Using nuevoMail As New Net.Mail.MailMessage(arrEmpresaMail(1), sMail)


                    With nuevoMail
                        'cuerpo
                        .Subject = DatosEmpresa.RFC & " - " & DatosEmpresa.Nombre
                        .IsBodyHtml = True
                        ' The body is HTML, so line breaks become <br>; CRLF is replaced first so
                        ' each pair gives one <br> rather than two.
                        .Body = arrEmpresaMail(7).Replace(vbCrLf, "<br>").Replace(vbCr, "<br>").Replace(vbLf, "<br>")
                        .From = New Net.Mail.MailAddress(arrEmpresaMail(1))

                        If System.IO.File.Exists(vArchXML) Then
                            Dim _dataAttachmentXML As Net.Mail.Attachment
                            _dataAttachmentXML = New Net.Mail.Attachment(vArchXML, "application/octet-stream")
                            .Attachments.Add(_dataAttachmentXML)
                        Else
                            ShowErrorMessage("No se encuentra el archivo xml asociado a este CFDI. Mensaje no enviado", DatosEmpresa.Nombre)
                            ' Exit Sub ends the whole loop, so rows after this one are not mailed;
                            ' the same holds when the PDF is missing.
                            Exit Sub
                        End If
                        If System.IO.File.Exists(varchPDF) Then
                            Dim _dataAttachmentPDF As Net.Mail.Attachment
                            _dataAttachmentPDF = New Net.Mail.Attachment(varchPDF, "application/octet-stream")
                            .Attachments.Add(_dataAttachmentPDF)
                        Else
                            ShowErrorMessage("No se encuentra el archivo .pdf asociado a este CFDI. Mensaje no enviado", DatosEmpresa.Nombre)
                            Exit Sub
                        End If

                    End With
                    Using smtp As New SmtpClient
                    With smtp
                        .Host = arrEmpresaMail(2)
                        .Port = arrEmpresaMail(3)
                        .EnableSsl = arrEmpresaMail(4)
                        .UseDefaultCredentials = False
                        .Credentials = New System.Net.NetworkCredential(arrEmpresaMail(5), arrEmpresaMail(6))
                        ' Only SmtpException is caught here; the error is shown and the loop goes
                        ' on to the next row.
                        Try
                            .Send(nuevoMail)
                        Catch ex As SmtpException
                            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                        End Try
                    End With
                    End Using
                    End Using
                End If
            End If
        Next
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Fills the template and document-type combos and loads MXN currency data into arrMoneda
    ''' before resetting the form. The cargando flag stays raised for the whole setup.
    ''' </summary>
    Private Sub frmFacturaMasiva_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        cargando = True
        FillPlantillaFactura(cbPlantillaFactura)
        FillTipoDocumento(cbTipoDocumento)
        arrMoneda = fnDatosMoneda("MXN")
        LimpiaTodo()

        ' The extra print button appears only when the company RFC equals this exact value.
        If DatosEmpresa.RFC = "UCC930623HG2" Then btnImprimirAgua.Visible = True

        cargando = False
    End Sub

    ''' <summary>
    ''' Uses one connection and one transaction to run SPInsertfacturaMasiva, which returns the new
    ''' batch id through an output parameter. It then runs every detail insert with that id. A
    ''' commit returns True; any exception shows the message, rolls back everything and returns
    ''' False.
    ''' </summary>
    Public Function GuardarFactura() As Boolean
        GuardarFactura = False
        Dim elemento As Object
        Dim cadena As String
        Dim idFact As Integer = 0

        Using cn As New SqlClient.SqlConnection(StringConection)
            cn.Open()
            Using cmd As SqlCommand = cn.CreateCommand()
                cadena = ""
                Dim transaction As SqlClient.SqlTransaction = Nothing
                transaction = cn.BeginTransaction
                cmd.Connection = cn
                cmd.Transaction = transaction
                Try
                    With cmd
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of 0 means the command waits with no time limit.
                        .CommandTimeout = 0
                        .CommandText = "SPInsertfacturaMasiva"

                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Parameters.AddWithValue("@idTipoDocumento", cbTipoDocumento.SelectedValue)
                        .Parameters.AddWithValue("@idPlantillaFactura", cbPlantillaFactura.SelectedValue)
                        .Parameters.AddWithValue("@Nombre", txtNombre.Text)
                        .Parameters.AddWithValue("@Fecha", FechaISO(txtFecha.Text))

                        Dim parameter As New SqlParameter("@idFacturaMasiva", SqlDbType.Int)
                        parameter.Direction = ParameterDirection.Output
                        cmd.Parameters.Add(parameter)
                        cmd.ExecuteNonQuery()

                        ' The output id is read only after execution. The detail commands need it,
                        ' so the header insert must run first; the id is also shown in
                        ' txtidFacturaMasiva.
                        idFact = CInt(cmd.Parameters("@idFacturaMasiva").Value.ToString())
                        txtidFacturaMasiva.Text = idFact

                    End With

                    ' The detail commands are built without a connection and are enlisted here.
                    ' SqlClient rejects a command that has no transaction set while a local
                    ' transaction is open on its connection.
                    Dim array As ArrayList = GuardarDetalleFacturaMasiva(idFact)
                    For Each elemento In array
                        Using cmdDetalle As SqlCommand = DirectCast(elemento, SqlCommand)
                            cadena = cmdDetalle.CommandText
                            cmdDetalle.Connection = cn
                            cmdDetalle.Transaction = transaction
                            cmdDetalle.CommandTimeout = 0
                            cmdDetalle.ExecuteNonQuery()
                        End Using
                    Next
                    transaction.Commit()
                    GuardarFactura = True
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    transaction.Rollback()
                Finally
                    If (cn.State = System.Data.ConnectionState.Open) Then
                        cn.Close()
                    End If
                End Try

            End Using
        End Using
    End Function

    ''' <summary>
    ''' Builds one parameterized INSERT into FacturaMasivaDetalle per grid row but does not run it;
    ''' the caller runs the commands inside its transaction. Null text cells become empty strings,
    ''' while null idFactura, Folio and Importe cells become database NULL.
    ''' </summary>
    Private Function GuardarDetalleFacturaMasiva(idFact As Integer) As ArrayList
        Dim sqlstr As String = ""
        Dim detfacturas As ArrayList = New ArrayList()
        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            Dim idCliente As Integer = dgDetalle.Rows(i).Cells("clidCliente").Value
            Dim Codigo As String = dgDetalle.Rows(i).Cells("clCodigo").Value
            Dim RFC As String = dgDetalle.Rows(i).Cells("clRFC").Value
            Dim Nombre As String = dgDetalle.Rows(i).Cells("clNombre").Value
            Dim idFactura As String = dgDetalle.Rows(i).Cells("clidFactura").Value
            Dim Folio As String = dgDetalle.Rows(i).Cells("clFolio").Value
            Dim Serie As String = dgDetalle.Rows(i).Cells("clSerie").Value
            Dim UUID As String = dgDetalle.Rows(i).Cells("clUUID").Value
            Dim RutaXML As String = dgDetalle.Rows(i).Cells("clRutaXML").Value
            Dim Importe As String = dgDetalle.Rows(i).Cells("clImporte").Value

            sqlstr = "INSERT INTO FacturaMasivaDetalle  WITH (ROWLOCK)  " & _
            "(idFacturaMasiva,idCliente,Codigo,RFC,Nombre,idFactura,Serie,Folio,UUID,RutaXML, Importe)  " & _
            "VALUES  (@idFacturaMasiva,@idCliente,@Codigo,@RFC,@Nombre,@idFactura,@Serie,@Folio,@UUID,@RutaXML,@Importe);"
            Dim cmdDetalle As New SqlCommand(sqlstr)
            cmdDetalle.CommandType = CommandType.Text
            cmdDetalle.Parameters.AddWithValue("@idFacturaMasiva", idFact)
            cmdDetalle.Parameters.AddWithValue("@idCliente", idCliente)
            cmdDetalle.Parameters.AddWithValue("@Codigo", If(Codigo, String.Empty))
            cmdDetalle.Parameters.AddWithValue("@RFC", If(RFC, String.Empty))
            cmdDetalle.Parameters.AddWithValue("@Nombre", If(Nombre, String.Empty))
            ' CObj makes the If expression type Object, so DBNull.Value can be the fallback; a row
            ' never saved, with an empty folio cell, therefore stores NULL rather than "".
            cmdDetalle.Parameters.AddWithValue("@idFactura", If(CObj(idFactura), DBNull.Value))
            cmdDetalle.Parameters.AddWithValue("@Serie", If(Serie, String.Empty))
            cmdDetalle.Parameters.AddWithValue("@Folio", If(CObj(Folio), DBNull.Value))
            cmdDetalle.Parameters.AddWithValue("@UUID", If(UUID, String.Empty))
            cmdDetalle.Parameters.AddWithValue("@RutaXML", If(RutaXML, String.Empty))
            cmdDetalle.Parameters.AddWithValue("@Importe", If(CObj(Importe), DBNull.Value))
            detfacturas.Add(cmdDetalle)
        Next

        Return detfacturas
    End Function

    Private Sub btnLimpiar_Click(sender As System.Object, e As System.EventArgs) Handles btnLimpiar.Click
        LimpiaTodo()
        cbTipoDocumento.Focus()
    End Sub

    ''' <summary>
    ''' Resets the form to a new-batch state: only Guardar enabled, batch id 0, both grids empty,
    ''' client count 0 and the date taken from the server.
    ''' </summary>
    Public Sub LimpiaTodo()
        btnGuardar.Enabled = True
        btnTimbrar.Enabled = False
        btnMail.Enabled = False
        btnImprimir.Enabled = False
        txtidFacturaMasiva.Text = "0"
        txtFecha.Text = ""
        cbTipoDocumento.SelectedIndex = 0
        txtRutaExcelGAS.Text = ""
        txtNombre.Text = ""
        dgDetalle.RowCount = 0
        dgPlantilla.RowCount = 0
        txtCantClientes.Text = "0"
        txtFecha.Text = fnFechaServidor()
    End Sub

    ''' <summary>
    ''' Returns a 21-slot array whose slots 0 to 5 hold the template's id, payment form, payment
    ''' method, terms id, terms text and CFDI use. If the template does not exist or anything fails,
    ''' slots 0 to 19 stay empty strings, because the Catch is empty.
    ''' </summary>
    Function fnDameDatosPlantilla(idPlantilla As String) As String()
        Dim arrPlantilla(20) As String

        Using _conn As New SqlConnection(StringConection)
            Try
                For i As Integer = 0 To 19
                    arrPlantilla(i) = ""
                Next

                Using cmd As SqlCommand = New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT idPlantillaFactura,idFormaPago ,idMetodoPago,PF.idCondicionesPago,CP.CondicionesPago ,idUsoCFDi " &
                        "FROM PantillaFacturas PF left outer Join CondicionesPago CP on CP.idCondicionesPago = PF.idCondicionesPago " &
                        "WHERE idPlantillaFactura = @idPlantillaFactura"
                        .Parameters.AddWithValue("@idPlantillaFactura", idPlantilla)
                        .Connection = _conn
                        If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                        Using reader As SqlClient.SqlDataReader = .ExecuteReader

                            ' Read is called once, then HasRows decides whether the first row is
                            ' copied; with no match, all slots keep "".
                            reader.Read()

                            If reader.HasRows Then
                                arrPlantilla(0) = reader.Item("idPlantillaFactura")
                                arrPlantilla(1) = reader.Item("idFormaPago")
                                arrPlantilla(2) = reader.Item("idMetodoPago")
                                ' The terms columns come from a left join and can be DBNull;
                                ' ToString turns that into "" instead of failing the assignment.
                                arrPlantilla(3) = reader.Item("idCondicionesPago").ToString
                                arrPlantilla(4) = reader.Item("CondicionesPago").ToString
                                arrPlantilla(5) = reader.Item("idUsoCFDi")
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception

            Finally
                If (_conn.State = System.Data.ConnectionState.Open) Then
                    _conn.Close()
                End If
            End Try
        End Using
        Return arrPlantilla
    End Function

    ''' <summary>
    ''' Validates in order: document type, batch name, at least one row. For each row it creates an
    ''' invoice from the template, the client, the CFD flag, the series and the amount, then writes
    ''' the id, folio and XML path back to the grid before GuardarFactura saves the batch from the
    ''' grid. The invoices are created before that transaction opens, so its rollback covers only
    ''' the batch header and detail rows.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        If cbTipoDocumento.SelectedValue = 0 Then
            MessageBox.Show("Debe seleccionar el tipo de documento.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            cbTipoDocumento.Focus()
        Else
            If txtNombre.Text = "" Then
                MessageBox.Show("Escriba el nombre del proceso de factura masiva.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                txtNombre.Focus()
            Else
                If dgDetalle.RowCount = 0 Then
                    MessageBox.Show("Capture al menos un cliente.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                Else
                    Dim MesActual As String = fnMesActual(Now())
                    Dim idFactura As Integer
                    Dim Folio As Integer
                    Dim RutaXML As String
                    Dim idCliente As Integer
                    Dim Serie As String

                    EsCFD = fnVerificarSiEsCFD(cbTipoDocumento.SelectedValue)

                    arrDatosPlantilla = fnDameDatosPlantilla(cbPlantillaFactura.SelectedValue)

                    For i As Integer = 0 To dgDetalle.Rows.Count - 1
                        idCliente = dgDetalle.Rows(i).Cells("clidCliente").Value
                        Serie = dgDetalle.Rows(i).Cells("clSerie").Value

                        idFactura = CrearFactura(arrDatosPlantilla, idCliente, EsCFD, Serie, dgDetalle.Rows(i).Cells("clImporte").Value)

                        dgDetalle.Rows(i).Cells("clidFactura").Value = idFactura

                        Folio = DameFolio(idFactura)
                        dgDetalle.Rows(i).Cells("clFolio").Value = Folio

                        ' Path = RutaArchivos & MesActual & type text & "_" & RFC & "_" & folio &
                        ' ".xml"; e.g. type "Factura" and folio 125 give ...Factura_<RFC>_125.xml.
                        RutaXML = RutaArchivos & MesActual & cbTipoDocumento.Text & "_" & DatosEmpresa.RFC & "_" & Folio & ".xml"
                        dgDetalle.Rows(i).Cells("clRutaXML").Value = RutaXML

                        ' Single quotes in the path are doubled so the string literal in the SQL
                        ' stays intact.
                        EjecutarQuerySinResultados("Update Facturas set RutaXML ='" & Replace(RutaXML, "'", "''") & "' Where idFactura = " & idFactura)
                    Next
                    ' Stamp, print and mail are enabled only when the batch save commits; on
                    ' failure the buttons stay as they were.
                    If GuardarFactura() Then
                        ShowMessage("Guardado correctamente", DatosEmpresa.Nombre)
                        btnGuardar.Enabled = False
                        btnTimbrar.Enabled = True
                        btnImprimir.Enabled = True
                        btnMail.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The form is disabled while the modal search dialog is open, then the client count is
    ''' refreshed from fnCantClientes.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Me.Enabled = False
        Dim nuevo As New frmBuscarFacturaMasivaGAS
        nuevo.StartPosition = FormStartPosition.CenterScreen
        nuevo.ShowDialog()
        nuevo.Dispose()
        nuevo = Nothing
        GC.Collect()
        txtCantClientes.Text = fnCantClientes()
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Clears the grid and adds one row per stored detail, in the column order Facturar, idCliente,
    ''' Codigo, RFC, Nombre, idFactura, Serie, Folio, UUID, RutaXML, Importe. Only Serie and Importe
    ''' have null defaults in the SQL. An error stops loading silently because the Catch is empty,
    ''' and rows added so far stay in the grid.
    ''' </summary>
    Public Sub BuscarDetallesFacturaMasiva(idFactMasiva As Integer)
        dgDetalle.RowCount = 0

        Using _conn As New SqlConnection(StringConection)
            Try
                Using cmd As SqlCommand = New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT idFacturaMasivaDetalle ,idFacturaMasiva ,idCliente ,Codigo ,RFC ,Nombre ,idFactura " &
                        ",isnull(Serie,'') as Serie ,Folio ,UUID ,RutaXML ,isnull(Importe,0) as Importe " &
                        "FROM FacturaMasivaDetalle " &
                        "Where idFacturaMasiva = @idFacturaMasiva"
                        .Parameters.AddWithValue("@idFacturaMasiva", idFactMasiva)
                        .Connection = _conn
                        .Connection.Open()
                        Using reader As SqlClient.SqlDataReader = .ExecuteReader
                            Do While reader.Read()
                                Dim idFacturaMasivaDetalle As Integer
                                Dim idFacturaMasiva As Integer
                                Dim idCliente As Integer
                                Dim idFactura As Integer
                                Dim Folio As Integer
                                Dim Serie, Codigo, RFC, Nombre, UUID, RutaXML, Importe As String
                                Dim Facturar As Boolean

                                idFacturaMasivaDetalle = reader.Item("idFacturaMasivaDetalle")
                                idFacturaMasiva = reader.Item("idFacturaMasiva")
                                idCliente = reader.Item("idCliente")
                                idFactura = reader.Item("idFactura")
                                Folio = reader.Item("Folio")
                                Serie = reader.Item("Serie")
                                Codigo = reader.Item("Codigo")
                                RFC = reader.Item("RFC")
                                Nombre = reader.Item("Nombre")
                                UUID = reader.Item("UUID")
                                RutaXML = reader.Item("RutaXML")
                                Importe = reader.Item("Importe")

                                ' The Facturar box is checked only for rows that already have a
                                ' UUID; btnMail_Click later mails only rows that are checked and
                                ' have a UUID.
                                Facturar = False
                                If UUID = "" Then
                                    Facturar = False
                                Else
                                    Facturar = True
                                End If

                                Me.dgDetalle.Rows.Add(Facturar, idCliente, Codigo, RFC, Nombre, idFactura, Serie, Folio, UUID, RutaXML, Importe)

                                Me.dgDetalle.PerformLayout()
                            Loop

                            reader.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception

            Finally
                If (_conn.State = System.Data.ConnectionState.Open) Then
                    _conn.Close()
                End If
            End Try
        End Using
    End Sub

#End Region

    ''' <summary>
    ''' The handler has an empty body, so clicking a row header does nothing.
    ''' </summary>
    Private Sub dgDetalle_RowHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgDetalle.RowHeaderMouseClick

    End Sub
End Class
