' Prints, exports and mails invoices for a bulk invoicing form, and saves the bulk batch. The
' print routines pick a stored procedure by document type, fill DataSets through SqlHelper, bind
' them to a Crystal report, send it to the printer and export it to PDF. The mail handler then
' attaches each row's XML and PDF and sends them through SMTP settings held in arrEmpresaMail.
' Selecting a template loads its lines into dgPlantilla, and ActualizaTotal recomputes the totals.
' GuardarFactura writes the batch header and one detail row per dgDetalle line inside one
' transaction. The form-level cargando flag keeps template loading from firing while the form is
' being filled.
Imports ClassDatos.SqlHelper
Imports ClassDatos
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.IO
Imports ifacturaWS.Facturacion
Imports ifacturaWS
Imports System.Xml
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.ServiceProcess
Imports System.Text
Imports jalviTo.clsGeneraXmlXsdCFDi
Imports System.Xml.Xsl
Imports Newtonsoft.Json
Imports System.Net.Mail
Imports ThoughtWorks.QRCode.Codec
Imports ThoughtWorks.QRCode.Codec.Data

Partial Public Class frmFacturaMasiva
    Inherits Telerik.WinControls.UI.ShapedForm

#Region "Imprimir CFDI"
    ''' <summary>
    ''' Fills the main report and two subreports for one invoice, prints one copy, and writes a PDF
    ''' when ld_ArchivoPDF is not empty. The type returned by fnTipoDoc is upper-cased first, so the
    ''' "COMPROBANTE" and "PAGO" checks below work for any casing of the stored value.
    ''' </summary>
    Private Sub ImprimirCFDI(ByVal ld_idFactura As Integer, ByVal ld_ArchivoPDF As String) 'idFactura
        'validar si es CFDI o NotadeVenta
        Dim vl_TipoDocumento As String = UCase(fnTipoDoc(ld_idFactura))

        ' This connection is handed to every FillDataset call and is disposed in the Finally
        ' block, even if filling or printing throws.
        Dim cnSQL As New SqlConnection(StringConection) 'creamos la conexion a SQL        
        Dim params() As SqlParameter 'creacion de parametros        
        ' Each dataset keeps its own data: one for the invoice body, one for related CFDIs and one
        ' for the fiscal-legend complement.
        Dim lds_Result As DataSet, lds_Result_CFDiRelacionados As DataSet, lds_Result_ComplementoLeyendasFiscales As DataSet
        Dim vl_SPImpresionCFDi As String

        Try


            ' An exact match picks the voucher procedure. Any type that contains "PAGO", such as
            ' "COMPLEMENTO DE PAGO", picks the payments procedure, and every other type falls back
            ' to SPFactura.
            If vl_TipoDocumento = "COMPROBANTE" Then
                vl_SPImpresionCFDi = "SPImprimeComprobante"
            ElseIf vl_TipoDocumento.Contains("PAGO") Then
                vl_SPImpresionCFDi = "SPImprimeComplementoPagos"
            Else
                vl_SPImpresionCFDi = "SPFactura"
            End If

            ' Each array holds one table name, so the dataset each call fills gets a single table
            ' with a known name that is read back by that name below.
            Dim ld_DataSetNames(0) As String 'para definir nombres de tablas
            Dim ld_DataSetNames_CFDiRelacionados(0) As String 'para definir nombres de tablas
            Dim ld_DataSetNames_ComplementoLeyendasFiscales(0) As String 'para definir nombres de tablas
            ' All three procedure calls share this one-element parameter array, so every procedure
            ' must accept @idFactura as an int.
            ReDim params(0) 'dimension de parametros
            lds_Result = New DataSet 'inicializamos dataset
            lds_Result_CFDiRelacionados = New DataSet 'inicializamos dataset
            lds_Result_ComplementoLeyendasFiscales = New DataSet 'inicializamos dataset
            'recuperacion de parametros generales
            params(0) = New SqlParameter("@idFactura", SqlDbType.Int)
            params(0).Value = ld_idFactura
            'Asignacion de nombres a DataSets
            ld_DataSetNames(0) = "tbl"
            ld_DataSetNames_CFDiRelacionados(0) = "CFDiRelacionados"
            ld_DataSetNames_ComplementoLeyendasFiscales(0) = "ComplementoLeyendasFiscales"
            'Llenamos DataSet
            SqlHelper.FillDataset(cnSQL, CommandType.StoredProcedure, vl_SPImpresionCFDi, lds_Result, ld_DataSetNames, params)
            ' Related CFDIs and fiscal legends are loaded whatever the document type, so these
            ' procedures must return an empty result for invoices that have none.
            SqlHelper.FillDataset(cnSQL, CommandType.StoredProcedure, "SPFacturaCFDiRelacionado", lds_Result_CFDiRelacionados, ld_DataSetNames_CFDiRelacionados, params)
            SqlHelper.FillDataset(cnSQL, CommandType.StoredProcedure, "SPFacturaComplementoLeyendasFiscales", lds_Result_ComplementoLeyendasFiscales, ld_DataSetNames_ComplementoLeyendasFiscales, params)
            'SETEAMOS EL REPORTE
            Dim FacturaReporteTemp As ReportDocument
            ' FormatoCFDi is a form-level report and is not created here, so it must already hold
            ' a loaded report layout before this method runs.
            FacturaReporteTemp = FormatoCFDi
            'ASIGNAMOS EL DATASOURCE AL REPORTE
            FacturaReporteTemp.SetDataSource(lds_Result.Tables("tbl"))

            Try
                ' The empty Catch lets printing go on when the layout has no subreport by this
                ' name, for example in a format without related CFDIs.
                FacturaReporteTemp.OpenSubreport("crFacturaCFDiRelacionados.rpt").SetDataSource(lds_Result_CFDiRelacionados.Tables("CFDiRelacionados"))
            Catch ex As Exception
            End Try


            Try
                ' The same rule holds here: a layout without the fiscal-legend subreport still
                ' prints the main invoice.
                FacturaReporteTemp.OpenSubreport("crSubReporteComplementoLeyendasFiscales.rpt").SetDataSource(lds_Result_ComplementoLeyendasFiscales.Tables("ComplementoLeyendasFiscales"))
            Catch ex As Exception
            End Try


            ' Prints one copy, uncollated, from page 0 to page 0, which Crystal treats as all
            ' pages. Printing happens before the PDF export, so a printer failure stops the export
            ' as well.
            FacturaReporteTemp.PrintToPrinter(1, False, 0, 0)

            If True Then 'para generar PDF desde Aqui

                ' The export settings are placed on the report's own ExportOptions object, so
                ' Export() below writes a PDF to ld_ArchivoPDF.
                Dim diskOpts As New DiskFileDestinationOptions

                'Below is an example of using Default Export options to export to a disk file.
                Dim objDefaultOptions As ExportOptions = FacturaReporteTemp.ExportOptions
                diskOpts.DiskFileName = ld_ArchivoPDF

                'Setting Export Options
                With objDefaultOptions
                    .DestinationOptions = diskOpts
                    .ExportDestinationType = ExportDestinationType.DiskFile
                    .ExportFormatType = ExportFormatType.PortableDocFormat
                End With

                ' An empty path skips the export, so callers that only want a printout can pass
                ' "".
                If ld_ArchivoPDF <> "" Then
                    FacturaReporteTemp.Export()
                End If

            End If

            ' Close releases the report's data and resources. The local variable is cleared, but
            ' the form field FormatoCFDi still refers to the same report object.
            FacturaReporteTemp.Close()
            FacturaReporteTemp = Nothing

        Finally
            'cerramos conexion
            If Not cnSQL Is Nothing Then
                ' Dispose also closes the connection if SqlHelper left it open.
                cnSQL.Dispose()
            End If
        End Try

    End Sub
#End Region

#Region "Imprimir Nota de Venta"
    ''' <summary>
    ''' Same flow as ImprimirCFDI, but it uses the FormatoNotaVenta layout and a single dataset,
    ''' with no subreports. The stored procedure is still chosen from the document type.
    ''' </summary>
    Private Sub ImprimirNoCFDI(ByVal ld_idFactura As Integer, ByVal ld_ArchivoPDF As String) 'idFactura
        'validar si es CFDI o NotadeVenta
        Dim vl_TipoDocumento As String = UCase(fnTipoDoc(ld_idFactura))

        ' This connection is disposed in the Finally block, whatever happens while filling or
        ' printing.
        Dim cnSQL As New SqlConnection(StringConection) 'creamos la conexion a SQL        
        Dim params() As SqlParameter 'creacion de parametros        
        Dim lds_Result As DataSet
        Dim vl_SPImpresionCFDi As String

        Try


            ' Same choice as in ImprimirCFDI: the exact "COMPROBANTE" match first, then any type
            ' containing "PAGO", then SPFactura.
            If vl_TipoDocumento = "COMPROBANTE" Then
                vl_SPImpresionCFDi = "SPImprimeComprobante"
            ElseIf vl_TipoDocumento.Contains("PAGO") Then
                vl_SPImpresionCFDi = "SPImprimeComplementoPagos"
            Else
                vl_SPImpresionCFDi = "SPFactura"
            End If

            ' A single table name, "tbl", is what SetDataSource reads below.
            Dim ld_DataSetNames(0) As String 'para definir nombres de tablas
            ' Holds only @idFactura.
            ReDim params(0) 'dimension de parametros
            ' Filled by the chosen stored procedure under the table name "tbl".
            lds_Result = New DataSet 'inicializamos dataset
            'recuperacion de parametros generales
            params(0) = New SqlParameter("@idFactura", SqlDbType.Int)
            ' The value is the id passed by the caller, unchanged.
            params(0).Value = ld_idFactura
            'Asignacion de nombres a DataSets
            ld_DataSetNames(0) = "tbl"
            'Llenamos DataSet
            SqlHelper.FillDataset(cnSQL, CommandType.StoredProcedure, vl_SPImpresionCFDi, lds_Result, ld_DataSetNames, params)
            'SETEAMOS EL REPORTE
            Dim FacturaReporteTemp As ReportDocument
            ' FormatoNotaVenta is a form-level report that must already be loaded.
            FacturaReporteTemp = FormatoNotaVenta
            'ASIGNAMOS EL DATASOURCE AL REPORTE
            FacturaReporteTemp.SetDataSource(lds_Result.Tables("tbl"))

            ' Prints one copy of all pages before any export is tried.
            FacturaReporteTemp.PrintToPrinter(1, False, 0, 0)

            If True Then 'para generar PDF desde Aqui

                ' Points the export at the PDF path given by the caller.
                Dim diskOpts As New DiskFileDestinationOptions

                'Below is an example of using Default Export options to export to a disk file.
                Dim objDefaultOptions As ExportOptions = FacturaReporteTemp.ExportOptions
                ' If this path is "", the export below is skipped.
                diskOpts.DiskFileName = ld_ArchivoPDF

                'Setting Export Options
                With objDefaultOptions
                    ' Writes the export to a disk file.
                    .DestinationOptions = diskOpts
                    ' Sends the output to disk, not to another destination.
                    .ExportDestinationType = ExportDestinationType.DiskFile
                    ' Sets the export format to PDF.
                    .ExportFormatType = ExportFormatType.PortableDocFormat
                End With

                ' With an empty path the report is printed only.
                If ld_ArchivoPDF <> "" Then
                    ' Writes the PDF to the path in ld_ArchivoPDF.
                    FacturaReporteTemp.Export()
                End If

            End If

            ' Releases the report and its data after printing and exporting.
            FacturaReporteTemp.Close()
            ' Clears only the local variable; FormatoNotaVenta still refers to the report.
            FacturaReporteTemp = Nothing

        Finally
            'cerramos conexion
            If Not cnSQL Is Nothing Then
                ' The connection is disposed whether the method ends normally or with an error.
                cnSQL.Dispose()
            End If
        End Try

    End Sub
#End Region

#Region "Otros"
    ''' <summary>
    ''' Builds the verification QR code and saves it as imagenQR.bmp in the application folder. It
    ''' also leaves the bitmap in the form-level field imagen, for example for guardaarchivoEnBD.
    ''' Returns False and shows a message when any step throws.
    ''' </summary>
    Private Function generaImagenEncoder(ByVal RFCCliente As String, ByVal Total As String, ByVal Uuid As String, ByVal Sello As String) As Boolean
        ' Stays True unless the Catch block runs.
        Dim respuesta As Boolean = True
        Dim encoder As QRCodeEncoder
        Dim Ruta_Imagen As String
        Dim StringDataBarras As String
        Try
            ' The file name is fixed, so each call replaces the image from the previous invoice.
            Ruta_Imagen = RutaAplicacion & "imagenQR.bmp"
            encoder = New QRCodeEncoder
            ' The old image is deleted first. File.Delete does not throw when the file is missing,
            ' so the first run works too.
            File.Delete(Ruta_Imagen)
            ' Byte mode is used because the encoded text is a URL that mixes letters, digits and
            ' symbols.
            encoder.QRCodeEncodeMode = QRCodeEncoder.ENCODE_MODE.BYTE
            encoder.QRCodeScale = 3
            ' Fixing the QR version also fixes how much data it can hold. At version 15 with level
            ' H, a long seal can exceed that limit; Encode then throws, and the Catch makes the
            ' method return False.
            encoder.QRCodeVersion = 15
            ' Level H can recover a code with about 30% of its area damaged, and it uses more of
            ' the symbol for error correction than Q, M or L.
            encoder.QRCodeErrorCorrect = QRCodeEncoder.ERROR_CORRECTION.H ' H porciento , 33% , Q porciento, 25% , M porciento,15%, L porciento,7%
            ' The URL carries the UUID, the issuer RFC, the receiver RFC, the total and the full
            ' seal as query parameters. The values are joined as given, with no URL encoding.
            StringDataBarras = "https://verificacfdi.facturaelectronica.sat.gob.mx/default.aspx?&id=" & Uuid & "&re=" & DatosEmpresa.RFC & "&rr=" & RFCCliente & "&tt=" & Total & "&fe=" & Sello 'Tomamos el sello completo.
            ' Keeps the bitmap in the form-level field as well as writing it to disk.
            imagen = encoder.Encode(StringDataBarras)
            imagen.Save(Ruta_Imagen)
        Catch ex As Exception
            ' On failure the user sees the message and the caller gets False.
            ShowErrorMessage("No se generó el código de barras", DatosEmpresa.Nombre)
            ' Set only when a step above throws.
            respuesta = False
        End Try
        ' True when the image was built and saved.
        Return respuesta
    End Function
    ''' <summary>
    ''' Stores a bitmap as BMP bytes in the Codigobarras column of one Facturas row. Returns False
    ''' and shows a message on any failure.
    ''' </summary>
    Private Function guardaarchivoEnBD(ByVal f_imagen As Bitmap, ByVal idFactura As Integer) As Boolean
        Dim respuesta As Boolean
        Dim imagenByte() As Byte
        Dim ms As System.IO.MemoryStream


        Dim str_update As String
        Dim Ruta_Imagen As String
        Try

            ' Set to True before the work, and changed to False only in the Catch block.
            respuesta = True
            ' The bitmap is written to memory first so its bytes can be sent as a parameter.
            ms = New System.IO.MemoryStream

            'codigo nuevo
            f_imagen.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
            ' Saving leaves the stream position at the end, so it must go back to 0 or Read would
            ' copy nothing.
            ms.Position = 0
            ' VB arrays take the last index, not a length, so Length - 1 gives an array of exactly
            ' Length bytes; for example, 9000 bytes gives indexes 0 to 8999.
            ReDim imagenByte(CInt(ms.Length - 1))
            ms.Read(imagenByte, 0, CInt(ms.Length))
            Ruta_Imagen = RutaAplicacion & "imagenQR.bmp"

            '****GUARDAMOS LOS DATOS EN LA BD
            Using conBD As New SqlConnection(StringConection)
                ' The connection is opened inside the Using block, so it closes even when the
                ' update throws.
                conBD.Open()
                ' Updates a single invoice row, matched on idFactura.
                str_update = "update Facturas set  Codigobarras= @imag where idFactura = @idFact"
                ' The command is disposed when this block ends.
                Using miComando As New SqlCommand(str_update, conBD)
                    ' The parameter name is written without "@"; SqlClient still matches it to
                    ' @idFact in the SQL text.
                    miComando.Parameters.Add(New SqlParameter("idFact", SqlDbType.Int))
                    miComando.Parameters("idFact").Value = idFactura
                    ' SqlDbType.Image sends the bytes as a binary large object to the Codigobarras
                    ' column.
                    miComando.Parameters.Add(New SqlParameter("imag", SqlDbType.Image))
                    miComando.Parameters("imag").Value = imagenByte
                    ' If no row has this idFactura, no row changes and the method still returns
                    ' True.
                    miComando.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            ' On failure the user sees the message.
            ShowErrorMessage("No se guardó el código de barras en la BD.", DatosEmpresa.Nombre)
            ' Set only when a step above throws.
            respuesta = False
        End Try
        ' Reports to the caller whether the save succeeded.
        Return respuesta
    End Function
#End Region


#Region "Datos EFOS"

    ''' <summary>
    ''' Applies an XSLT to an XML file and returns the output as a string. When no stylesheet is
    ''' given, it uses the TFD 1.1 original-string XSLT in the application folder.
    ''' </summary>
    Private Function GeneraCadenaOriginalTFD(ByVal ArchivoXML As String, Optional ByVal ArchivoXSLT As String = "") As String

        ' Both Nothing and "" select the default stylesheet.
        If String.IsNullOrEmpty(ArchivoXSLT) Then
            ArchivoXSLT = RutaAplicacion & "cadenaoriginal_TFD_1_1.xslt"
        End If
        ' Stays "" if the transform writes nothing.
        Dim cadenaOriginal As String = ""

        ' Copied so the path used below is fixed after the default is chosen.
        Dim archXSLT As String = ArchivoXSLT

        ' GetTempFileName creates an empty file with a unique name, which the transform then
        ' overwrites.
        Dim archivoTemporal As String = IO.Path.GetTempFileName()

        ' Finally always deletes the temporary file, whether the transform works or throws.
        Try
            ' The stylesheet is compiled before use.
            Dim transformador As New XslCompiledTransform
            ' Load fails if the XSLT is missing or invalid, and the error is passed to the caller.
            transformador.Load(archXSLT)
            ' The transform reads the XML from its path and writes the output to the temporary
            ' file.
            transformador.Transform(ArchivoXML, archivoTemporal)
            ' The object is dropped once the transform is done.
            transformador = Nothing

            ' The whole output is read back as one string.
            Using r As System.IO.StreamReader = New System.IO.StreamReader(archivoTemporal)
                ' Keeps the full text of the transform output.
                cadenaOriginal = r.ReadToEnd()
                ' The Using block would also close the reader.
                r.Close()
            End Using
        Catch ex As Exception
            ' Throw alone passes the original exception and stack trace to the caller.
            Throw
        Finally
            ' Runs even after a rethrow, so failed transforms do not leave temporary files behind.
            System.IO.File.Delete(archivoTemporal)
        End Try

        ' Returns the text produced by the stylesheet.
        Return cadenaOriginal

    End Function

#End Region

#Region "Envia Correo"

    ''' <summary>
    ''' Emails each checked, already-stamped row's XML and PDF to the client's address. Rows whose
    ''' client has no email are skipped.
    ''' </summary>
    Private Sub btnMail_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMail.Click

        ' Shows the wait cursor while messages are sent one by one.
        Cursor.Current = Cursors.WaitCursor
        Dim idCliente As String = ""
        Dim ArchivoXML As String = ""
        Dim ArchivoPDF As String = ""
        Dim index As Integer
        ' Walks every row of the detail grid in order.
        For index = 0 To dgDetalle.Rows.Count() - 1 Step 1


            ' Only rows checked in clFacturar that already carry a UUID are mailed. Any other row
            ' is skipped silently.
            If CBool(dgDetalle.Rows(index).Cells("clFacturar").Value) And Convert.ToString(dgDetalle.Rows(index).Cells("clUUID").Value) <> "" Then
                ' The client id is used to look up the email address.
                idCliente = dgDetalle.Rows(index).Cells("clidCliente").Value
                Dim vl_EmailCliente As String = DameMailCliente(idCliente)
                ' An empty address skips the row without any message.
                If vl_EmailCliente <> "" Then

                    ' The PDF path is derived from the XML path.
                    ArchivoXML = dgDetalle.Rows(index).Cells("clRutaXML").Value
                    ' Replace is case-sensitive. "A.xml" becomes "A.pdf", but "A.XML" is left as
                    ' it is, so the PDF check would then find the XML file.
                    ArchivoPDF = ArchivoXML.Replace(".xml", ".pdf")

                    vl_EmailCliente = vl_EmailCliente.Replace(";", ",")

                    'Armar el envío de mail.
                    Using message As MailMessage = New MailMessage(arrEmpresaMail(1), vl_EmailCliente)
                    With message
                        .Subject = String.Concat(DatosEmpresa.RFC, " - ", DatosEmpresa.Nombre)
                        .IsBodyHtml = True
                        ' Setting 7 of arrEmpresaMail is the body. CRLF is replaced first so a
                        ' Windows line break becomes one <br>, not two; lone CR and LF are handled
                        ' after it.
                        .Body = arrEmpresaMail(7).Replace(vbCrLf, "<br>").Replace(vbCr, "<br>").Replace(vbLf, "<br>")
                        .From = New MailAddress(arrEmpresaMail(1))
                        ' Both attachments must exist before anything is sent.
                        If System.IO.File.Exists(ArchivoXML) Then
                            Dim mailAttachment As System.Net.Mail.Attachment = New System.Net.Mail.Attachment(ArchivoXML, "application/octet-stream")
                            .Attachments.Add(mailAttachment)

                        Else
                            ' Exit Sub leaves the whole loop, so this row and every row after it
                            ' are not sent, and the cursor is not reset to the default.
                            ShowErrorMessage("No se encuentra el archivo xml asociado a este CFDI. Mensaje no enviado", DatosEmpresa.Nombre)
                            Exit Sub
                        End If

                        If System.IO.File.Exists(ArchivoPDF) Then
                            Dim mailAttachment2 As System.Net.Mail.Attachment = New System.Net.Mail.Attachment(ArchivoPDF, "application/octet-stream")
                            .Attachments.Add(mailAttachment2)
                        Else
                            ' Same rule as for the XML: a missing PDF stops the whole run, not
                            ' just this row.
                            ShowErrorMessage("No se encuentra el archivo .pdf asociado a este CFDI. Mensaje no enviado", DatosEmpresa.Nombre)
                            Exit Sub
                        End If

                    End With
                    ' Settings 2 to 6 of arrEmpresaMail hold the host, port, SSL flag, user and
                    ' password. CInt and CBool throw if these strings are not valid numbers or
                    ' booleans.
                    Using Smtp As SmtpClient = New SmtpClient
                    With Smtp
                        .Host = arrEmpresaMail(2)
                        .Port = CInt(arrEmpresaMail(3))
                        .EnableSsl = CBool(arrEmpresaMail(4))
                        ' Only the stored account is used, not the Windows login.
                        .UseDefaultCredentials = False
                        .Credentials = New System.Net.NetworkCredential(arrEmpresaMail(5), arrEmpresaMail(6))
                        Try
                            ' An SMTP error is shown and the loop goes on with the next row. Other
                            ' exception types are not caught here.
                            .Send(message)

                        Catch ex As SmtpException
                            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                        End Try
                    End With
                    End Using
                    End Using
                End If
            End If

        Next

        ' Reached only when no row stops the run early.
        Cursor.Current = Cursors.Default
    End Sub



#End Region

#Region "FuncionesStandar"

    ''' <summary>
    ''' cargando is True while the combos are filled and the form is cleared, so
    ''' cbPlantillaFactura_SelectedIndexChanged does not load a template in the middle of setup.
    ''' </summary>
    Private Sub frmFacturaMasiva_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        cargando = True
        FillTipoDocumento(cbTipoDocumento)
        FillPlantillaFactura(cbPlantillaFactura)
        ' Loads the MXN currency data into arrMoneda.
        arrMoneda = fnDatosMoneda("MXN")
        LimpiaTodo()
        ' Only a company with this exact RFC sees btnImprimirAgua.
        If DatosEmpresa.RFC = "AAA010101AA1" Then ''Casos especiales
            btnImprimirAgua.Visible = True
        End If
        cargando = False
    End Sub

#End Region

#Region "Metodos Plantilla"


    ''' <summary>
    ''' Sums the money and quantity columns of every dgPlantilla row and shows the totals as
    ''' currency. It also writes the total in words through Numalet.
    ''' </summary>
    Private Sub ActualizaTotal()

        Dim ld_SubTotalSinDesc As Double = 0.0
        Dim ld_SubTotalConDesc As Double = 0.0
        Dim ld_TotalDescuento As Double = 0.0
        Dim ld_TotalIVA As Double = 0.0
        Dim ld_Total As Double = 0.0
        Dim ld_CantidadTotal As Double = 0.0

        ' An empty grid gives zero for every total, and "$0.00" then becomes 0 for Numalet. A cell
        ' with no value also adds 0.
        For i As Integer = 0 To dgPlantilla.Rows.Count - 1 Step 1
            ld_SubTotalSinDesc += dgPlantilla.Rows(i).Cells("clSubTotalSinDesc").Value
            ld_TotalDescuento += dgPlantilla.Rows(i).Cells("clDescuento").Value
            ld_SubTotalConDesc += dgPlantilla.Rows(i).Cells("clSubTotalConDesc").Value
            ld_TotalIVA += dgPlantilla.Rows(i).Cells("clIVA").Value
            ld_Total += dgPlantilla.Rows(i).Cells("clTotal").Value
            ld_CantidadTotal += dgPlantilla.Rows(i).Cells("clCantidad").Value

        Next


        ' Rounding happens after summing, not per row. For example, rows of 0.005 and 0.005 add to
        ' 0.01, whereas rounding each row first could give a different total.
        ld_SubTotalSinDesc = Math.Round(ld_SubTotalSinDesc, 2)
        ld_TotalDescuento = Math.Round(ld_TotalDescuento, 2)
        ld_TotalIVA = Math.Round(ld_TotalIVA, 2)
        ld_SubTotalConDesc = Math.Round(ld_SubTotalConDesc, 2)
        ld_Total = Math.Round(ld_Total, 2)

        ' The "c" format follows the current culture, for example 1234.5 shows as "$1,234.50".
        txtSubTotalSinDesc.Text = Format(ld_SubTotalSinDesc, "c")
        txtTotalDescuento.Text = Format(ld_TotalDescuento, "c")
        txtSubTotalConDesc.Text = Format(ld_SubTotalConDesc, "c")
        txtTotalIVA.Text = Format(ld_TotalIVA, "c")
        txtTotal.Text = Format(ld_Total, "c")

        Dim vl_numalet As Numalet = New Numalet()
        vl_numalet.MascaraSalidaDecimal = "00/100 MXN"
        vl_numalet.SeparadorDecimalSalida = " PESOS "

        ' The currency text is parsed back by removing "$" and ",", so "$1,234.50" becomes 1234.5.
        ' This only works while the culture uses those symbols.
        lblCantidadLetras.Text = vl_numalet.ToCustomCardinal(CDbl(txtTotal.Text.Replace("$", "").Replace(",", ""))).ToUpper

    End Sub
    ''' <summary>
    ''' Runs only after setup has finished; it reloads the template lines and recomputes the totals.
    ''' </summary>
    Private Sub cbPlantillaFactura_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbPlantillaFactura.SelectedIndexChanged
        If cargando = False Then

            BuscarDetallesPlantilla(cbPlantillaFactura.SelectedValue)

            ActualizaTotal()
        End If

    End Sub
    ''' <summary>
    ''' Clears dgPlantilla and fills it with the lines of the template whose id is idFact. Each line
    ''' joins its product and unit of measure.
    ''' </summary>
    Public Sub BuscarDetallesPlantilla(ByVal idFact As Integer)
        ' Setting the row count to 0 removes old lines, so the grid shows only the template just
        ' chosen.
        dgPlantilla.RowCount = 0

        ' The unit column comes back as "key|name", and a missing key falls back to "C62". isnull
        ' turns missing optional fields into '' or 0, so the Double conversions below do not meet
        ' DBNull.
        Const SELECT_COMPROBANTE_PRODUCTO = "SELECT FD.idPlantillaFactura,FD.idProducto,FD.Cantidad,FD.PrecioInicial,FD.PrecioFinal,FD.PorcentajeDescuentoDetalle,FD.ImporteIVA,isnull(FD.Observaciones,'') as Observaciones, P.Producto, P.Identificador, isnull(P.Modelo,'') as Modelo,isnull(UM.CLaveUnidadMedida,'C62') + '|' + UM.UnidadMedida as UnidadMedida ,isnull(P.ClaveProdServ,'') as ClaveProdServ " _
                    & ",isnull(FD.PorcientoIVA,0) as PorcientoIVA " _
                    & ",isnull(FD.SubTotalSinDescuentoDetalle,0) as SubTotalSinDescuentoDetalle " _
                    & ",isnull(FD.SubTotalConDescuentoDetalle,0) as SubTotalConDescuentoDetalle " _
                    & ",isnull(FD.TotalDetalle,0) as TotalDetalle " _
                    & ",isnull(FD.DescuentoDetalle,0) as DescuentoDetalle " _
                    & "FROM PlantillaFacturaDetalle FD, Productos P, UnidadMedida UM " _
                    & "Where FD.idPlantillaFactura = @idFact and FD.idProducto = P.idProducto and P.idUnidadMedida=UM.idUnidadMedida "

        Using connection As New SqlConnection(StringConection)
            Try
                Using cmd As New SqlCommand()
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = SELECT_COMPROBANTE_PRODUCTO
                        ' The id goes in as a parameter, not joined into the SQL text.
                        .Parameters.AddWithValue("@idFact", idFact)
                        .Connection = connection
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader
                            ' Each row read becomes one grid row.
                            While dr.Read

                                ' These conversions throw on DBNull for columns without isnull,
                                ' such as Cantidad or the prices. The Catch then shows the error
                                ' and stops loading.
                                Dim ld_Cantidad As Double = dr("Cantidad")

                                Dim ld_PrecioInicial As Double = dr("PrecioInicial")
                                Dim ld_PrecioFinal As Double = dr("PrecioFinal")
                                Dim ld_SubTotalSinDesc As Double = dr("SubTotalSinDescuentoDetalle")
                                Dim ld_PorcentajeDescuento As Double = dr("PorcentajeDescuentoDetalle")

                                Dim ld_Descuento As Double = dr("DescuentoDetalle")
                                Dim ld_SubTotalConDesc As Double = dr("SubTotalConDescuentoDetalle")

                                Dim ld_IVA As Double = dr("ImporteIVA")
                                Dim ld_Total As Double = dr("TotalDetalle")

                                Dim vl_UnidadMedida As String = dr("UnidadMedida")
                                Dim vl_observaciones As String = dr("Observaciones")
                                Dim vl_PorcientoIVA As String = dr("PorcientoIVA")
                                Dim vl_ClaveProdServ As String = dr("ClaveProdServ")

                                ' The values are added in grid column order, so the grid's column
                                ' layout must match this order.
                                dgPlantilla.Rows.Add(dr("idProducto"), dr("Identificador"), dr("Modelo"), dr("Producto"), ld_Cantidad,
                                    ld_PrecioInicial, ld_PrecioFinal, ld_PorcentajeDescuento, ld_Descuento, ld_SubTotalSinDesc, ld_SubTotalConDesc,
                                    ld_IVA, ld_Total, vl_UnidadMedida, vl_observaciones, vl_ClaveProdServ, vl_PorcientoIVA)

                                ' Totals are recomputed after every row, so the last pass covers
                                ' all rows.
                                ActualizaTotal()
                                dgPlantilla.PerformLayout()
                            End While
                            ' Closing the reader frees the connection before the Finally block
                            ' runs.
                            dr.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ' A query or conversion error is shown, and the grid keeps whatever rows were
                ' added so far.
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Closes the connection only if it is still open.
                If connection.State = ConnectionState.Open Then
                    connection.Close()
                End If
            End Try
        End Using

    End Sub
#End Region

#Region "MetodosGuardarMasiva"

    ''' <summary>
    ''' Inserts the bulk invoice header through SPInsertfacturaMasiva and then every detail row, all
    ''' in one transaction. Returns True only after the commit.
    ''' </summary>
    Public Function GuardarFactura() As Boolean
        Dim resultado As Boolean = False
        ' Holds the new batch id returned by the procedure.
        Dim vl_ConsecIDFact As Integer = 0
        Using myConnectionSQL As New SqlConnection(StringConection)

            ' The connection must be open before BeginTransaction.
            myConnectionSQL.Open()

            Using cmd As SqlCommand = myConnectionSQL.CreateCommand()
                Dim mySqlTransaction As SqlTransaction

                ' Every command below runs inside this transaction, so a failed detail insert also
                ' undoes the header.
                mySqlTransaction = myConnectionSQL.BeginTransaction()

                ' The command is bound to this connection and transaction.
                cmd.Connection = myConnectionSQL
                ' The command must carry the transaction, or SqlClient rejects it while a
                ' transaction is open.
                cmd.Transaction = mySqlTransaction
                Try

                    With cmd
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of 0 lets the procedure run with no time limit.
                        .CommandTimeout = 0
                        ' The procedure name run with the parameters below.
                        .CommandText = "SPInsertfacturaMasiva"
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Parameters.AddWithValue("@idTipoDocumento", cbTipoDocumento.SelectedValue)
                        .Parameters.AddWithValue("@idPlantillaFactura", cbPlantillaFactura.SelectedValue)
                        .Parameters.AddWithValue("@Nombre", txtNombre.Text)
                        ' FechaISO turns the text date into an ISO string for the procedure.
                        .Parameters.AddWithValue("@Fecha", FechaISO(txtFecha.Text))

                        ' The procedure returns the new batch id through this output parameter.
                        Dim sqlparnoserie As SqlParameter
                        sqlparnoserie = New SqlParameter("@idFacturaMasiva", SqlDbType.Int)
                        ' Set as Output so the value can be read after the call.
                        sqlparnoserie.Direction = ParameterDirection.Output

                        ' Added after the input parameters.
                        cmd.Parameters.Add(sqlparnoserie)

                        'Ejecutamos el comando
                        cmd.ExecuteNonQuery()
                        ' The output value is read as a string and turned into an Integer; a NULL
                        ' output would fail here and cause a rollback.
                        vl_ConsecIDFact = cmd.Parameters("@idFacturaMasiva").Value.ToString

                        ' Shows the new id on the form.
                        txtidFacturaMasiva.Text = vl_ConsecIDFact
                    End With

                    'Generar los detalles
                    Dim myArrayList As ArrayList
                    ' Detail commands are built without a connection and linked to this
                    ' transaction in the loop below.
                    myArrayList = GuardarDetalleFacturaMasiva(vl_ConsecIDFact)

                    ' Runs the detail commands in grid order.
                    For Each cadena In myArrayList
                        'Asignamos la conexion y la transaccion al comando del detalle
                        Using cmdDetalle As SqlCommand = DirectCast(cadena, SqlCommand)
                            ' Each command gets the open connection and the transaction before it
                            ' runs.
                            cmdDetalle.Connection = myConnectionSQL
                            ' Without this link the command could not run on a connection with an
                            ' open transaction.
                            cmdDetalle.Transaction = mySqlTransaction
                            'Ejecutamos el comando 
                            cmdDetalle.ExecuteNonQuery()
                        End Using
                    Next
                    'Hacemos commit
                    mySqlTransaction.Commit()
                    ' Set only after the commit.
                    resultado = True


                Catch ex As Exception
                    ' The error is shown before the rollback, and the method returns False.
                    MessageBox.Show(ex.Message)
                    'Revertimos los cambios
                    mySqlTransaction.Rollback()
                Finally
                    'Cerramos conexiones
                    If myConnectionSQL.State = ConnectionState.Open Then myConnectionSQL.Close()
                End Try

            End Using
        End Using

        ' True only when the header, all details and the commit succeeded.
        Return resultado
    End Function

    ''' <summary>
    ''' Builds one parameterized INSERT command for every row of dgDetalle, checked or not. It
    ''' returns them without running them, so the caller can run them in its transaction.
    ''' </summary>
    Private Function GuardarDetalleFacturaMasiva(ByVal idFact As Integer) As ArrayList
        Dim z As Integer
        Dim ArrayTemp As New ArrayList
        Dim strStatement As String = ""

        Dim vl_idCliente As Integer
        Dim vl_Codigo As String
        Dim vl_RFC As String
        Dim vl_Nombre As String
        Dim vl_idFactura As String
        Dim vl_Serie As String
        Dim vl_Folio As String
        Dim vl_UUID As String
        Dim vl_RutaArch As String

        ' Takes every row of the detail grid, including unchecked ones.
        For z = 0 To dgDetalle.Rows.Count() - 1 Step 1

            ' The cell value is converted to Integer on assignment.
            vl_idCliente = dgDetalle.Rows(z).Cells("clidCliente").Value
            vl_Codigo = dgDetalle.Rows(z).Cells("clCodigo").Value
            vl_RFC = dgDetalle.Rows(z).Cells("clRFC").Value
            vl_Nombre = dgDetalle.Rows(z).Cells("clNombre").Value
            vl_idFactura = dgDetalle.Rows(z).Cells("clidFactura").Value
            vl_Folio = dgDetalle.Rows(z).Cells("clFolio").Value
            vl_Serie = dgDetalle.Rows(z).Cells("clSerie").Value
            vl_UUID = dgDetalle.Rows(z).Cells("clUUID").Value
            vl_RutaArch = dgDetalle.Rows(z).Cells("clRutaXML").Value

            ' The same SQL text is used for every row; only the parameter values change.
            strStatement = "INSERT INTO FacturaMasivaDetalle " _
                       & " (idFacturaMasiva,idCliente,Codigo,RFC,Nombre,idFactura,Serie,Folio,UUID,RutaXML) " _
                       & " VALUES " _
                       & " (@idFacturaMasiva,@idCliente,@Codigo,@RFC,@Nombre,@idFactura,@Serie,@Folio,@UUID,@RutaXML);"

            ' The connection and transaction are set later by GuardarFactura.
            Dim cmdDetalle As New SqlCommand(strStatement)
            With cmdDetalle.Parameters
                .AddWithValue("@idFacturaMasiva", idFact)
                .AddWithValue("@idCliente", vl_idCliente)
                ' If(x, "") sends "" in place of Nothing, because AddWithValue cannot send
                ' Nothing.
                .AddWithValue("@Codigo", If(vl_Codigo, ""))
                .AddWithValue("@RFC", If(vl_RFC, ""))
                .AddWithValue("@Nombre", If(vl_Nombre, ""))
                .AddWithValue("@idFactura", If(vl_idFactura, ""))
                .AddWithValue("@Serie", If(vl_Serie, ""))
                .AddWithValue("@Folio", If(vl_Folio, ""))
                .AddWithValue("@UUID", If(vl_UUID, ""))
                .AddWithValue("@RutaXML", If(vl_RutaArch, ""))
            End With

            ' The order of the list follows the order of the grid rows.
            ArrayTemp.Add(cmdDetalle)


        Next

        ' Ownership passes to the caller, which runs and disposes each command.
        Return ArrayTemp
    End Function

#End Region


    ''' <summary>
    ''' Resets the form and puts the focus back on the document type.
    ''' </summary>
    Private Sub btnLimpiar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLimpiar.Click
        LimpiaTodo()
        cbTipoDocumento.Focus()
    End Sub


    ''' <summary>
    ''' Resets the form to a new, unsaved batch. Only Guardar is enabled, and Timbrar, Mail and
    ''' Imprimir stay disabled until later steps turn them on.
    ''' </summary>
    Public Sub LimpiaTodo()
        'tab datos basicos
        btnGuardar.Enabled = True

        btnTimbrar.Enabled = False
        btnMail.Enabled = False
        btnImprimir.Enabled = False


        ' "0" marks a batch that has not been saved.
        txtidFacturaMasiva.Text = "0"

        txtFecha.Text = ""
        ' With cargando False, as after btnLimpiar, this change can fire the template handler,
        ' which may then load the template with id 0.
        cbTipoDocumento.SelectedIndex = 0
        ' Setting the value to 0 clears the template choice.
        cbPlantillaFactura.SelectedValue = 0

        'Cliente
        txtCodigoCliente.Text = ""
        ' Clears the client name.
        txtNombre.Text = ""

        'Detalle del comprobante (conceptos)
        dgDetalle.RowCount = 0

        ' Clears the template lines, so the totals below come out as zero.
        dgPlantilla.RowCount = 0

        ' Resets the client count.
        txtCantClientes.Text = "0"
        'Totales
        txtFecha.Text = fnFechaServidor()
        ' With both grids empty, the totals show zero and the amount in words is for 0.
        ActualizaTotal()

    End Sub

End Class
