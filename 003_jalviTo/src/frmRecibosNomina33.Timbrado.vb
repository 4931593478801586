' Stamps the payroll receipts selected in the grid and prepares their printable output. For each
' checked, editable row, btnTimbrar_Click takes the next series and folio for the document type in
' cbTipoDocumento and loads the receipt data. It writes the XML with its payroll complement, moves
' the nomina12 namespace declarations to the root element, seals the document, stores the original
' string and the seal, and then passes the receipt to TimbradoRALNEZO. GenerarPDF takes a receipt
' that has a UUID and a seal and builds the stamp's original string with a second XSLT. It also
' encodes a QR bitmap into the shared imagen field, stores that bitmap through guardaarchivoEnBD
' and opens the print form.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml
Imports System.Xml.Xsl
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports ThoughtWorks.QRCode.Codec
Imports ThoughtWorks.QRCode.Codec.Data
Imports ThoughtWorks.QRCode.Codec.Util
Imports ClassDatos
Imports ClassDatos.datos
Imports Telerik.WinControls

Partial Public Class frmRecibosNomina33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' The grid is the source of receipts to stamp; each row carries the clSeleccionar checkbox and
    ''' the idNominaMovimiento key read by the stamping loop.
    ''' </summary>
    Public WithEvents dgRecibos As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' SelectedValue is the document type passed to fnFolioDocumento, so it decides which series
    ''' and folio sequence each stamped receipt gets.
    ''' </summary>
    Public WithEvents cbTipoDocumento As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Timbrar recibos seleccionados en el grid.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnTimbrar_Click(sender As System.Object, e As System.EventArgs) Handles btnTimbrar.Click
        ' The wait cursor stays on for the whole loop and is reset only after Buscar has refreshed
        ' the grid.
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim lbProceso As Boolean = False
        Dim lstDatosRecibo As New TDatosRecibo
        Dim i As Integer = 0

        For a = 0 To dgRecibos.Rows.Count - 1
            ' Only rows that are checked and not read-only are processed, so rows already locked
            ' in the grid are skipped even when they are checked.
            If dgRecibos.Rows(a).Cells("clSeleccionar").Value And Not dgRecibos.Rows(a).ReadOnly Then

                ''busca el folio que sigue y lo manda por parámetros 
                Dim NuevoFolio(10) As String '10 porque el folioNuevo() regresa 11 valores
                Dim idTipoDocumentoActual As Integer = 0
                Dim folioInternoRecibo As Integer = 0 'folio interno
                For d = 0 To 9
                    NuevoFolio(d) = "0" 'lo inicializa por si esta vacio
                Next

                'aqui toma el tipoDocumento del combo
                NuevoFolio = fnFolioDocumento(cbTipoDocumento.SelectedValue)
                ' A first element of "0" leaves the internal folio at 0; otherwise element 5 is
                ' the last folio used, so "41" gives folio 42.
                If NuevoFolio(0) <> "0" Then
                    folioInternoRecibo = CInt(NuevoFolio(5)) + 1   'este lleva la navegacion en los foliosInternos

                End If
                ' When the receipt data cannot be loaded, the error is shown and the loop moves to
                ' the next row, so no XML or seal is produced for this one.
                Try
                    lstDatosRecibo = DameDatosRecibo(dgRecibos.Rows(a).Cells("idNominaMovimiento").Value)
                Catch ex As Exception
                    datos.ShowErrorMessage(ex.Message, ModuleGenerales.DatosEmpresa.Nombre)
                    Continue For
                End Try

                ' Series and folio are set before the XML is created, so that CrearArchivoXML
                ' writes them into the document.
                lstDatosRecibo.Serie = NuevoFolio(3)
                lstDatosRecibo.Folio = folioInternoRecibo
                ' Files are grouped in a subfolder derived from the payment date, and the folder
                ' is created on first use.
                Dim strRutaActual As String = ModuleGenerales.fnRutaNominaActual(CDate(lstDatosRecibo.FechaPago))
                If Not Directory.Exists(ModuleGenerales.RutaArchivosNomina + strRutaActual) Then
                    Directory.CreateDirectory(ModuleGenerales.RutaArchivosNomina + strRutaActual)
                End If
                Dim strXSLT As String = ModuleGenerales.RutaAplicacion & "cadenaoriginal_3_3.xslt"
                ' With And, both CrearArchivoXML and AgregarComplementoNomina run even when the
                ' first one returns False; sealing happens only when both succeed.
                If CrearArchivoXML(lstDatosRecibo) And AgregarComplementoNomina(lstDatosRecibo) Then
                    Dim docRecibo As New XmlDocument
                    docRecibo.Load(lstDatosRecibo.RutaXML)
                    ' For every nomina12:Nomina element, the local namespace and schema attributes
                    ' are removed so that they can be declared once on the root element.
                    For Each nodo As XmlNode In docRecibo.GetElementsByTagName("nomina12:Nomina")
                        'Quito los atributos xmlns:nomina12, xsi:schemaLocation y xmlns:xsi al nodo principal
                        Dim attr As XmlAttribute
                        attr = nodo.Attributes.ItemOf("xmlns:nomina12")
                        nodo.Attributes.Remove(attr)
                        attr = nodo.Attributes.ItemOf("xsi:schemaLocation")
                        nodo.Attributes.Remove(attr)
                        attr = nodo.Attributes.ItemOf("xmlns:xsi")
                        nodo.Attributes.Remove(attr)
                    Next
                    'Agrego atributos xmlns:nomina12, xsi:schemaLocation al nodo principal
                    docRecibo.DocumentElement.SetAttribute("xmlns:nomina12", "http://www.sat.gob.mx/nomina12")
                    docRecibo.DocumentElement.SetAttribute("xsi:schemaLocation", "http://www.sat.gob.mx/cfd/3 http://www.sat.gob.mx/sitio_internet/cfd/3/cfdv33.xsd http://www.sat.gob.mx/nomina12 http://www.sat.gob.mx/sitio_internet/cfd/nomina/nomina12.xsd")
                    ' The rewritten document is saved back to the same path, because
                    ' GeneraCadenaOriginal33 and AplicarSello33 work from the file rather than
                    ' from this in-memory copy.
                    docRecibo.Save(lstDatosRecibo.RutaXML)

                    'Obtener cadena original
                    If File.Exists(ModuleGenerales.RutaAplicacion & "pkey.key.pem") Then
                        'Si ya existe lo borro
                        File.Delete(ModuleGenerales.RutaAplicacion & "pkey.key.pem")
                    End If
                    If Not File.Exists(ModuleGenerales.RutaAplicacion & "pkey.key.pem") Then
                        ' The private key is written fresh from the company certificate data, so
                        ' the PEM file exists only around the GeneraCadenaOriginal33 and
                        ' CrearSello33 calls.
                        Dim sw As New StreamWriter(ModuleGenerales.RutaAplicacion & "pkey.key.pem")
                        Using sw
                            sw.Write(ModuleGenerales.DatosEmpresaCertificado.LlavePrivada)
                            sw.Close()
                        End Using
                    End If
                    Dim vCadenaOrigina As String = ModuleSellado.GeneraCadenaOriginal33(lstDatosRecibo.RutaXML, strXSLT)
                    Dim texto64 As String = ModuleSellado.CrearSello33()
                    ' The key file is not left in the application folder once the seal has run.
                    File.Delete(ModuleGenerales.RutaAplicacion & "pkey.key.pem")
                    ' Line feeds are removed from the Base64 seal, so the value stored in the
                    ' database matches the value applied to the XML.
                    Dim texto_2 As String = texto64.Replace(vbLf, "")
                    lstDatosRecibo.SelloDigital = texto_2
                    ModuleSellado.AplicarSello33(lstDatosRecibo.RutaXML, texto_2)

                    'insertar la cadena original a la bd
                    Using dbConexion As New SqlClient.SqlConnection(ModuleGenerales.StringConection)
                        dbConexion.Open()
                        Using dbConexionCMD As SqlClient.SqlCommand = dbConexion.CreateCommand
                            Try
                                ' The original string and the seal are saved against the movement;
                                ' a failure here is shown to the user but does not stop the loop.
                                dbConexionCMD.CommandText = "Update NOMINA_Movimientos" & _
                                                            " Set CadenaOriginal = @CadenaOriginal," & _
                                                                "SelloDigital = @SelloDigital" & _
                                                            " Where idNominaMovimiento = @idNominaMovimiento"
                                dbConexionCMD.Parameters.AddWithValue("@CadenaOriginal", vCadenaOrigina)
                                dbConexionCMD.Parameters.AddWithValue("@SelloDigital", texto_2)
                                dbConexionCMD.Parameters.AddWithValue("@idNominaMovimiento", lstDatosRecibo.idNominaMovimiento)
                                dbConexionCMD.ExecuteNonQuery()
                            Catch ex As Exception
                                datos.ShowErrorMessage(ex.Message, ModuleGenerales.DatosEmpresa.Nombre)
                            Finally
                                If dbConexion.State = ConnectionState.Open Then
                                    dbConexion.Close()
                                End If
                            End Try
                        End Using
                    End Using
                End If

                ' This call sits outside the sealing block, so it runs for every processed row; a
                ' True result enables the mail button.
                If TimbradoRALNEZO(lstDatosRecibo) Then
                    btnMail.Enabled = True
                End If
            End If
        Next
        ' The grid is reloaded after all rows are processed, so that newly stamped receipts show
        ' their new state.
        Buscar()
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Generar cadena original a partir de un archivo XML y XSLT que se pasan como parámetro.
    ''' </summary>
    ''' <param name="ArchivoXML">Ruta del archivo XML</param>
    ''' <param name="ArchivoXSLT">Ruta del archivo XSLT</param>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    Private Function GeneraCadenaOriginalTFD(ByVal ArchivoXML As String, Optional ByVal ArchivoXSLT As String = "") As String
        ' An empty or missing XSLT path falls back to the stamp (TFD) stylesheet in the
        ' application folder.
        If String.IsNullOrEmpty(ArchivoXSLT) Then ArchivoXSLT = ModuleGenerales.RutaAplicacion & "cadenaoriginal_TFD_1_1.xslt"
        Dim res As String = ""
        Dim xmlPath As String = ArchivoXML
        Dim xsltPath As String = ArchivoXSLT
        ' The transform writes into a temporary file, which is read back as the result string and
        ' deleted in Finally, even when loading or transforming throws.
        Dim tempFile As String = Path.GetTempFileName()
        Try
            Dim myXslTrans As New XslCompiledTransform()
            myXslTrans.Load(xsltPath)
            myXslTrans.Transform(xmlPath, tempFile)
            myXslTrans = Nothing

            Using sReader As New StreamReader(tempFile)
                res = sReader.ReadToEnd()
                sReader.Close()
            End Using

        Catch ex As Exception
            ' The exception is rethrown unchanged, so callers such as GenerarPDF handle the error
            ' themselves.
            Throw
        Finally
            File.Delete(tempFile)
        End Try

        Return res
    End Function
    ''' <summary>
    ''' Generar PDF de la factura
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GenerarPDF(vRecibo As TDatosRecibo)
        Dim Mes As String = ModuleGenerales.fnMesActual(CDate(vRecibo.FechaPago))
        Dim pdfFilename As String = ""

        ' The PDF sits next to the XML under the same name, so "recibo_42.xml" becomes
        ' "recibo_42.pdf".
        pdfFilename = vRecibo.RutaXML.Replace(".xml", ".pdf")
        Dim strXSLT As String = ModuleGenerales.RutaAplicacion & "cadenaoriginal_TFD_1_1.xslt"
        ' The TFD original string is computed before the connection opens, so an XSLT failure
        ' escapes this method before any database work starts.
        Dim vCadenaOrigina As String = GeneraCadenaOriginalTFD(vRecibo.RutaXML, strXSLT)
        Using dbConexion As New SqlClient.SqlConnection(ModuleGenerales.StringConection)
            dbConexion.Open()
            Using dbConexionCMD As SqlClient.SqlCommand = dbConexion.CreateCommand
                Try
                    With dbConexionCMD
                        .Connection = dbConexion
                        .CommandType = CommandType.Text
                        .CommandText = "Update NOMINA_Movimientos" & _
                                                    " Set CadenaOriginalTFD = @CadenaOriginalTFD" & _
                                                    " Where idNominaMovimiento = @idNominaMovimiento"
                        .Parameters.AddWithValue("@CadenaOriginalTFD", vCadenaOrigina)
                        .Parameters.AddWithValue("@idNominaMovimiento", vRecibo.idNominaMovimiento)
                        .ExecuteNonQuery()
                    End With
                    'INSERTAR CÉDULA ELECTRÓNICA
                    generaImagenEncoder(vRecibo.RFC, vRecibo.Neto, vRecibo.UUID, Strings.Right(vRecibo.SelloDigital, 8))
                    ' generaImagenEncoder leaves its bitmap in the imagen field, which must be
                    ' filled before it is saved here.
                    guardaarchivoEnBD(imagen, CInt(vRecibo.idNominaMovimiento))

                Catch ex As Exception
                    datos.ShowErrorMessage(ex.Message, ModuleGenerales.DatosEmpresa.Nombre)
                Finally
                    If dbConexion.State = ConnectionState.Open Then
                        dbConexion.Close()
                    End If
                End Try
            End Using
        End Using

        ' The print form gets the movement id and the PDF path and is shown modally; it is
        ' disposed only after it closes.
        Dim frmImprimirRecibos As New frmImprimirReciboNomina33(CInt(vRecibo.idNominaMovimiento), pdfFilename)
        frmImprimirRecibos.StartPosition = FormStartPosition.CenterScreen
        frmImprimirRecibos.ShowDialog()
        frmImprimirRecibos.Dispose()
        frmImprimirRecibos = Nothing
        GC.Collect()
    End Sub
    ''' <summary>
    ''' Generar código de barras/cédula digital en la ruta indicada.
    ''' </summary>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    Private Function generaImagenEncoder(ByVal RFCEmpleado As String, ByVal Total As String, ByVal Uuid As String, ByVal Sello As String) As Boolean
        ' The function returns True unless an exception occurs, in which case the user sees a
        ' message and it returns False.
        generaImagenEncoder = True
        Try
            Dim rutaCodigoBarras As String = ModuleGenerales.RutaAplicacion & "imagenQR.bmp"
            Dim qrCodeEncoder As New QRCodeEncoder
            ' Any previous bitmap is deleted first, so the report never picks up the QR of an
            ' earlier receipt.
            File.Delete(rutaCodigoBarras)
            qrCodeEncoder.QRCodeEncodeMode = QRCodeEncoder.ENCODE_MODE.BYTE
            qrCodeEncoder.QRCodeScale = 3
            qrCodeEncoder.QRCodeVersion = 15
            qrCodeEncoder.QRCodeErrorCorrect = QRCodeEncoder.ERROR_CORRECTION.H
            Dim strDatosCodigo As String

            ' The verification query carries UUID, issuer RFC, employee RFC, total and seal suffix
            ' as the id, re, rr, tt and fe parameters.
            strDatosCodigo = "https://verificacfdi.facturaelectronica.sat.gob.mx/default.aspx?" & _
                             "&id=" & Uuid & _
                             "&re=" & DatosEmpresa.RFC & _
                             "&rr=" & RFCEmpleado & _
                             "&tt=" & Total & _
                             "&fe=" & Sello

            ' The bitmap is kept in the imagen field for guardaarchivoEnBD and is also saved to
            ' disk for the report.
            imagen = qrCodeEncoder.Encode(strDatosCodigo)
            imagen.Save(rutaCodigoBarras) 'guarda imagen para el reporte
        Catch ex As Exception
            datos.ShowErrorMessage("No se generó el código de barras", DatosEmpresa.Nombre)
            Return False
        End Try
    End Function

    Private Function guardaarchivoEnBD(ByVal f_imagen As Bitmap, ByVal idRecibo As Integer) As Boolean
        Try
            guardaarchivoEnBD = True
            'Guarda foto en la BD
            Dim archivoS As New MemoryStream()
            ' The image is serialized as BMP into memory and rewound to position 0 so that it can
            ' be copied into a byte array.
            f_imagen.Save(archivoS, Imaging.ImageFormat.Bmp)
            archivoS.Position = 0

            ' VB arrays take an upper bound, so a 1000-byte stream gives b(999), which holds
            ' exactly 1000 bytes.
            Dim b(archivoS.Length - 1) As Byte
            archivoS.Read(b, 0, CInt(archivoS.Length))

            Dim rutaCodigoBarras As String = ModuleGenerales.RutaAplicacion & "imagenQR.bmp"

            Using Conexion As New SqlConnection(ModuleGenerales.StringConection)
                Conexion.Open()
                Dim sQry As String
                ' The QR bytes overwrite the Codigobarras column of the one movement named by
                ' idRecibo.
                sQry = "update NOMINA_Movimientos set  Codigobarras= @imag where idNominaMovimiento = @idRecibo"
                Using comando As New SqlClient.SqlCommand(sQry, Conexion)
                    comando.Parameters.Add(New SqlClient.SqlParameter("idRecibo", SqlDbType.Int))
                    comando.Parameters("idRecibo").Value = idRecibo
                    comando.Parameters.Add(New SqlClient.SqlParameter("imag", SqlDbType.Image))
                    comando.Parameters("imag").Value = b
                    comando.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            ' Any failure, including a missing bitmap, shows a message and returns False instead
            ' of throwing.
            datos.ShowErrorMessage("No se guardó el código de barras en la BD.", DatosEmpresa.Nombre)
            Return False
        End Try
    End Function
End Class
