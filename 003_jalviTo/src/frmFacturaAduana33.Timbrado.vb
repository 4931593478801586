' Finishes a CFDI 3.3 invoice file, has it stamped by the RALNEZO web service, and cancels stamped
' invoices. After CrearArchivoXML writes the XML, the stamp button rebuilds the cfdi:Complemento
' node and adds the payment and local-tax complements when they apply. It then computes the
' original string and seal from the finished file, stores both, and sends the file to be stamped.
' Stamping writes the returned UUID and SAT data to the database, and cancellation checks local
' rules and the status service first. The shared state is the path in txtRutaXML, the id in
' txtidFactura and the UUID in txtUUID, and the order of steps matters.
Imports ClassCFDi_RALNEZO_V32
Imports System.Data.SqlClient
Imports System.IO
Imports ClassCFDiv33
Imports System.Xml
Imports ClassDatos

Partial Public Class frmFacturaAduana33
    Inherits Telerik.WinControls.UI.ShapedForm

    Friend WithEvents txtSelloDigital As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtCadenaOriginal As Telerik.WinControls.UI.RadTextBox
    Public WithEvents lblEstatus As System.Windows.Forms.Label
    Friend WithEvents txtRutaXML As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtUUID As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnMail As Telerik.WinControls.UI.RadButton
    ''' <summary>
    ''' Holds the local retention total that AgregarComplementoImpuestosLocales writes as both
    ''' TotaldeRetenciones and the RetencionesLocales Importe.
    ''' </summary>
    Friend WithEvents txtTotalIMCD As System.Windows.Forms.TextBox
    Public WithEvents lblDescImpLocRet As System.Windows.Forms.Label
    Public WithEvents lblPorcientoImpLocRet As System.Windows.Forms.Label

    ''' <summary>
    ''' Set to True at the start of TimbradoRALNEZO.
    ''' </summary>
    Friend Buscando As Boolean
    'Lógica para agregar el complemento Impuestos locales al XML
    Private Function AgregarComplementoImpuestosLocales(ByVal vArchivoXML As String) As Boolean
        ' Builds an implocal:ImpuestosLocales element from the form's retention label, rate label
        ' and total, and appends it inside cfdi:Complemento. It returns False when anything inside
        ' the Try fails, so the stamp handler can stop before computing the original string.
        Dim MyXMLDocument As XmlDocument
        Dim MyRootElement As XmlElement
        Dim MyRootAttribute As XmlAttribute
        Dim MyXMLNode As XmlNode
        Dim MyXMLNodeList As XmlNodeList
        Dim MyElementRetencionesLocales As XmlElement

        ' Se carga el archivo xml generado anteriormente para agregarle los datos de los impuestos locales
        MyXMLDocument = New XmlDocument
        ' The Load is outside the Try, so a missing or malformed file raises to the caller instead
        ' of returning False.
        MyXMLDocument.Load(vArchivoXML)

        Try

            'CREACIÓN DEL ELEMENTO ROOT PRINCIPAL (PADRE) COMPLEMENTO
            MyRootElement = MyXMLDocument.CreateElement("implocal", "ImpuestosLocales", "http://www.sat.gob.mx/implocal")
            ' The attribute is created in the XMLSchema-instance namespace with the xsi prefix, so
            ' saving the document declares that prefix where it is needed.
            MyRootAttribute = MyXMLDocument.CreateAttribute("xsi", "schemaLocation", "http://www.w3.org/2001/XMLSchema-instance")
            MyRootAttribute.Value = "http://www.sat.gob.mx/implocal http://www.sat.gob.mx/sitio_internet/cfd/implocal/implocal.xsd"
            MyRootElement.Attributes.Append(MyRootAttribute)

            MyRootElement.SetAttribute("version", "1.0")
            ' Only retentions are written, which is why TotaldeTraslados is fixed at 0.00. The
            ' "0.00" format rounds to two decimals, so 123.456 becomes "123.46".
            MyRootElement.SetAttribute("TotaldeRetenciones", Format(CDbl(txtTotalIMCD.Text), "0.00"))
            MyRootElement.SetAttribute("TotaldeTraslados", "0.00")
            'CREACIÓN DE ELEMENTOS HIJOS DEL ELEMENTO ROOT PRINCIPAL (Retenciones e impuestos)
            If CDbl(txtTotalIMCD.Text) > 0 Then
                MyElementRetencionesLocales = MyXMLDocument.CreateElement("implocal", "RetencionesLocales", "http://www.sat.gob.mx/implocal")
                ' The label text is cleaned for the attributes. "Retención:" becomes "Retención",
                ' a rate label of "2.5%" becomes "2.50", and a total of "$1,234.5" becomes
                ' "1234.50".
                MyElementRetencionesLocales.SetAttribute("ImpLocRetenido", lblDescImpLocRet.Text.Replace(":", ""))
                MyElementRetencionesLocales.SetAttribute("TasadeRetencion", Format(CDbl(lblPorcientoImpLocRet.Text.Replace("%", "")), "0.00"))
                MyElementRetencionesLocales.SetAttribute("Importe", Format(CDbl(txtTotalIMCD.Text.Replace(",", "").Replace("$", "")), "0.00"))
                MyRootElement.AppendChild(MyElementRetencionesLocales)
            End If
            'Se agrega el complemento dentro del nodo cfdi:Complemento
            MyXMLNodeList = MyXMLDocument.GetElementsByTagName("cfdi:Complemento")
            For Each MyXMLNode In MyXMLNodeList
                ' Se agrega el complemento antes del cierre de la etiqueta 
                MyXMLNode.AppendChild(MyRootElement)
            Next MyXMLNode

            'Guardamos el documento en el archivo XML
            MyXMLDocument.Save(txtRutaXML.Text)

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Removes every cfdi:Complemento that is a direct child of the CFDI 3 root, selected through
    ''' the namespace URI, so that AgregarComplemento can add a fresh empty one afterwards.
    ''' </summary>
    Private Sub QuitarComplemento(ByVal xmlFile As String)
        ' Elimina el nodo <cfdi:Complemento> del archivo XML dado

        ' Carga el archivo XML en un objeto XmlDocument
        Dim xmlDoc As New XmlDocument()
        xmlDoc.Load(xmlFile)

        ' Crea un objeto XmlNamespaceManager para acceder a los namespaces definidos en el archivo XML
        Dim nsmgr As New XmlNamespaceManager(xmlDoc.NameTable)
        nsmgr.AddNamespace("cfdi", "http://www.sat.gob.mx/cfd/3")

        ' Encuentra el nodo <cfdi:Complemento> y lo elimina
        Dim documentElement As XmlElement = xmlDoc.DocumentElement
        Dim node As Object
        For Each node In documentElement.SelectNodes("/cfdi:Comprobante/cfdi:Complemento", nsmgr)
            documentElement.RemoveChild(node)
        Next

        ' Guarda los cambios en el archivo XML
        xmlDoc.Save(xmlFile)

    End Sub

    ''' <summary>
    ''' Appends an empty cfdi:Complemento as the last child of the root unless one already exists.
    ''' The file must contain a cfdi:Comprobante element, because Item(0) is Nothing without one and
    ''' the check then throws.
    ''' </summary>
    Private Sub AgregarComplemento(ByVal xmlFile As String)
        ' Esta función agrega un complemento al comprobante XML solo si no existe uno previamente

        Dim xmlDoc As New XmlDocument()
        xmlDoc.Load(xmlFile)

        Dim XMLnodeList As XmlNodeList = xmlDoc.GetElementsByTagName("cfdi:Comprobante")

        ' The check is a plain text search of the root's outer XML, so any occurrence of the text
        ' "cfdi:Complemento" counts as present.
        If XMLnodeList.Item(0).OuterXml.Contains("cfdi:Complemento") Then
            ' Si ya existe un nodo cfdi:Complemento, no se agrega uno nuevo
            Return
        End If

        ' Creamos el espacio de nombres 
        Dim nsmgr As New XmlNamespaceManager(xmlDoc.NameTable)
        nsmgr.AddNamespace("cfdi", "")
        xmlDoc.SelectNodes("cfdi:Comprobante", nsmgr)

        Dim documentElement As XmlNode = xmlDoc.DocumentElement

        ' Creamos un nuevo nodo padre Complemento
        Dim childElementAtt As XmlElement = xmlDoc.CreateElement("cfdi", "Complemento", "http://www.sat.gob.mx/cfd/3")

        documentElement.AppendChild(childElementAtt)

        xmlDoc.Save(xmlFile)

    End Sub

    ''' <summary>
    ''' Runs the whole issue pipeline in a fixed order. It writes the key file, creates the XML,
    ''' normalizes the Complemento and adds the complements that apply. It then derives the original
    ''' string and seal from the final file, stores them, and stamps. A failure at any step shows a
    ''' message and stops before the later steps.
    ''' </summary>
    Private Sub btnTimbrar_Click(sender As System.Object, e As System.EventArgs) Handles btnTimbrar.Click

        ' An empty TipoComprobante33 marks a version 3.2 document, and this flow does not process
        ' those.
        If TipoComprobante33 = "" Then
            datos.ShowErrorMessage("Este comprobante es versión 3.2", DatosEmpresa.Nombre)
            Exit Sub
        End If

        'Escribir clave privada del certificado vigente
        If File.Exists(RutaAplicacion & "pkey.key.pem") Then File.Delete(RutaAplicacion & "pkey.key.pem")
        If Not File.Exists(RutaAplicacion & "pkey.key.pem") Then
            Using sw As New StreamWriter(RutaAplicacion & "pkey.key.pem")
                sw.Write(DatosEmpresaCertificado.LlavePrivada)
                sw.Close()
            End Using
        End If

        Dim strXmlFile As String = txtRutaXML.Text
        Dim strCadenaOriginalXSLT As String = RutaAplicacion & "cadenaoriginal_3_3.xslt"

        Dim strSelloDigital As String

        ' Creamos el archivo XML desde la factura
        Dim bError As Boolean
        bError = False

        ' CrearArchivoXML returns True on success, so despite its name a True bError leads into
        ' the complement steps.
        bError = CrearArchivoXML(strXmlFile)


        If bError = True Then
            ' The order matters here. Removing the node first means AgregarComplemento always
            ' finds none and leaves exactly one empty Complemento for the payment and local-tax
            ' complements.
            QuitarComplemento(strXmlFile)
            AgregarComplemento(strXmlFile)

            'Facturacion electrónica 3.3: Se evalúa que el comprobante sea de pagos
            If TipoComprobante33 = "P" Then
                'Se valida que el comprobante tenga al menos 1 registro en la tabla de datos para el complemento de pago
                If TieneComplementoPagos(txtidFactura.Text.Trim) Then
                    ' Si pasa la validación se agrega el complemento de pagos
                    AgregarComplementoPagos(strXmlFile)
                    'Se elimina el namespace extra que se duplica cuando se crea el documento
                    Dim xdoc As New XmlDocument
                    xdoc.Load(strXmlFile)

                    Dim xatt As XmlAttribute
                    Dim xnode As XmlNode
                    ' AgregarComplementoPagos leaves the pago10 namespace and the xsi declarations
                    ' on pago10:Pagos. They are removed there and then declared once on the root.
                    For Each xNode In xdoc.GetElementsByTagName("pago10:Pagos")
                        xatt = xNode.Attributes("xmlns:pago10")
                        xNode.Attributes.Remove(xAtt)
                        xatt = xNode.Attributes("xsi:schemaLocation")
                        xNode.Attributes.Remove(xAtt)
                        xatt = xNode.Attributes("xmlns:xsi")
                        xNode.Attributes.Remove(xAtt)
                    Next xNode
                    xdoc.DocumentElement.SetAttribute("xmlns:pago10", "http://www.sat.gob.mx/Pagos")
                    ' The schemaLocation lists namespace and XSD pairs: cfd/3 with cfdv33.xsd and
                    ' Pagos with Pagos10.xsd.
                    xdoc.DocumentElement.SetAttribute("xsi:schemaLocation", "http://www.sat.gob.mx/cfd/3 http://www.sat.gob.mx/sitio_internet/cfd/3/cfdv33.xsd http://www.sat.gob.mx/Pagos http://www.sat.gob.mx/sitio_internet/cfd/Pagos/Pagos10.xsd")

                    xdoc.Save(strXmlFile)
                Else
                    datos.ShowErrorMessage("El comprobante de Pagos no tiene ningun pago asociado. Revise.", DatosEmpresa.Nombre)
                    Exit Sub
                End If
            End If

            'Facturacion electrónica 3.3: Se evalúa que el comprobante tenga al menos un impuesto local, antes de agregar la información de los impuestos al complemento 
            If TieneDatosImpuestosLocales(txtidFactura.Text.Trim) Then
                'Agregamos el complemento de impuestos locales 
                If Not AgregarComplementoImpuestosLocales(strXmlFile) Then
                    datos.ShowErrorMessage("Error al agregar el complemento de impuestos locales", DatosEmpresa.Nombre)
                    Exit Sub
                End If
            End If

            'necesita el path completo de la aplicacion para buscar el .xslt de la cadena original
            txtCadenaOriginal.Text = GeneraCadenaOriginal33(strXmlFile, strCadenaOriginalXSLT)
            ' Creamos el sello digital del archivo xml
            strSelloDigital = CrearSello33()
            ' Line feeds are stripped so the seal is one unbroken string, both in the database and
            ' in the XML.
            txtSelloDigital.Text = strSelloDigital.Replace(vbLf, "")
            ' Le agregamos el sello digital al archivo xml
            AplicarSello33(strXmlFile, txtSelloDigital.Text)

            ' The original string and seal are stored before stamping. If this update fails, the
            ' handler exits and no stamping is attempted.
            Using cnn As New SqlConnection(StringConection)
                cnn.Open()
                Using cmd1 As SqlCommand = cnn.CreateCommand
                    cmd1.Connection = cnn
                    cmd1.CommandType = CommandType.Text
                    Try
                        cmd1.CommandText = "Update Facturas Set CadenaOriginal = @CadenaOriginal,SelloDigital = @SelloDigital Where idFactura = @idFactura"
                        cmd1.Parameters.AddWithValue("@CadenaOriginal", txtCadenaOriginal.Text)
                        cmd1.Parameters.AddWithValue("@SelloDigital", txtSelloDigital.Text)
                        cmd1.Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                        cmd1.ExecuteNonQuery()
                    Catch ex As Exception
                        datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                        Exit Sub

                    Finally
                        If cnn.State = ConnectionState.Open Then
                            cnn.Close()
                        End If
                    End Try
                End Using
            End Using
        Else
            datos.ShowErrorMessage("Error al crear archivo XML", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' Stamping happens only after the file is sealed and saved. On success, mail is enabled
        ' and printing is triggered through the print button's click.
        If TimbradoRALNEZO() Then
            btnMail.Enabled = True
            btnImprimir.PerformClick()
        Else
            btnMail.Enabled = False
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Checks connectivity and the stamp balance, sends the sealed XML to the service, and reads
    ''' its string array by position. When a UUID comes back, it overwrites the file with the
    ''' stamped XML, discounts a stamp, and records the SAT data in one transaction. It returns True
    ''' only if the UUID is present and the transaction commits.
    ''' </summary>
    Private Function TimbradoRALNEZO() As Boolean
        Cursor.Current = Cursors.WaitCursor
        Dim mensaje As String = ""
        Dim bError As Boolean
        Dim strFechaTimbrado As String
        Dim iTimbreDisponible As Integer
        Dim sError As String = ""

        bError = False
        Buscando = True


        ' VALIDA CONEXION A INTERNET
        If Not ModuleGenerales.IsConnectionAvailable() Then
            datos.ShowErrorMessage("No hay conexion a internet, reintente cuando se solucione el problema.", DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
            Return False
        End If
        ' FIN VALIDA CONEXION A INTERNET

        ' VERIFICAR SI HAY TIMBRES DISPONIBLES
        iTimbreDisponible = fnTimbreDisponible()
        ' The value serves two purposes. Zero means no stamps are left, and any other value is
        ' later stored as idEmpresaTimbre in MovimientosTimbres.
        If iTimbreDisponible = 0 Then
            datos.ShowErrorMessage("Se agotaron los timbres. " & DatosEmpresa.MensajeProveedor, DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
            Return False
        End If
        ' TERMINA VERIFICAR TIMBRES.


        cfdiBase = txtRutaXML.Text
        Dim strselloSAT As String = ""
        Dim strnoCertificadoSAT As String = ""
        Dim strUUID As String = ""
        strFechaTimbrado = ""
        Dim xmlTimbrado As String = ""
        Dim _RFC_PAC As String = ""

        Dim xmlDoc_ As XmlDocument = New XmlDocument()
        xmlDoc_.Load(cfdiBase)

        Dim servicio As jalviTo.com.talbezo.timbradodcs.FacturacionRALNEZO = New jalviTo.com.talbezo.timbradodcs.FacturacionRALNEZO()

        Dim resTimbrado() As String


        Try
            ' The result is read by position: 0 is the stamped XML, 1 the UUID, 2 the stamp date,
            ' 3 the SAT seal, 4 the SAT certificate number and 5 the PAC RFC.
            resTimbrado = servicio.TimbrarCFDI(xmlDoc_.OuterXml, DatosEmpresa.RFC, "YOUR_PASSWORD", "WebUser", 1, "1")
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
            Return False
        End Try

        ' If the array has fewer than six entries, indexing throws, and the Catch shows element 0
        ' as the error text returned by the service.
        Try
            strselloSAT = resTimbrado(3)
            strnoCertificadoSAT = resTimbrado(4)
            strFechaTimbrado = resTimbrado(2)
            strUUID = resTimbrado(1)
            xmlTimbrado = resTimbrado(0)
            _RFC_PAC = resTimbrado(5)
            txtUUID.Text = strUUID

            ' An empty UUID means the document was not stamped. The file is then left unchanged
            ' and the function returns False without a message.
            If Not strUUID = "" Then
                xmlDoc_.LoadXml(xmlTimbrado)
                ' The base file is replaced by the stamped XML, so the later print and mail steps
                ' use the stamped version.
                xmlDoc_.Save(cfdiBase)
                bError = True
            End If
        Catch ex As Exception
            bError = False
            sError = resTimbrado(0)

            datos.ShowErrorMessage(sError, DatosEmpresa.Nombre)
        End Try

        If bError Then
            '******* Descontar el timbre usado para esta factura
            DescuentaTimbre(DatosEmpresa.idSYBERIA)
            '*******

            Using cnn As New SqlConnection(StringConection)
                cnn.Open()
                Using cmd As SqlCommand = cnn.CreateCommand
                    Dim dtrTrans As SqlTransaction
                    ' The invoice update and the stamp movement insert share one transaction, so
                    ' either both are saved or neither is.
                    dtrTrans = cnn.BeginTransaction
                    Try
                        With cmd
                            .Connection = cnn
                            .Transaction = dtrTrans
                            .CommandType = CommandType.Text
                            .CommandText = "Update Facturas Set UUID = @UUID,SelloSat = @SelloSat" & _
                            ",noCertificadoSAT = @noCertificadoSAT,FechaTimbrado = @FechaTimbrado" & _
                            ",RFC_PAC = @RFC_PAC Where idFactura = @idFactura"
                            .Parameters.AddWithValue("@UUID", strUUID)
                            .Parameters.AddWithValue("@SelloSat", strselloSAT)
                            .Parameters.AddWithValue("@noCertificadoSAT", strnoCertificadoSAT)
                            .Parameters.AddWithValue("@FechaTimbrado", strFechaTimbrado)
                            .Parameters.AddWithValue("@RFC_PAC", _RFC_PAC)
                            .Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                            .ExecuteNonQuery()
                            ' The same command is reused, so the parameters are cleared first.
                            ' Otherwise @idFactura and @UUID would be declared twice.
                            .Parameters.Clear()

                            .CommandText = "INSERT INTO MovimientosTimbres " &
                           "(idEmpresaTimbre,idFactura,UUID ,Estatus) VALUES ( @idEmpresaTimbre,@idFactura,@UUID,@Estatus)"
                            .Parameters.AddWithValue("@idEmpresaTimbre", iTimbreDisponible)
                            .Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                            .Parameters.AddWithValue("@UUID", strUUID)
                            .Parameters.AddWithValue("@Estatus", "A")
                            .ExecuteNonQuery()
                        End With
                        dtrTrans.Commit()
                    Catch ex As Exception
                        dtrTrans.Rollback()
                        bError = False
                        ' By this point the file on disk is already stamped, so the UUID is
                        ' included in the message to allow the records to be completed later.
                        datos.ShowErrorMessage(ex.Message & " UUID: " & strUUID, DatosEmpresa.Nombre)
                    Finally
                        If cnn.State = ConnectionState.Open Then
                            cnn.Close()
                        End If
                    End Try
                End Using
            End Using
        End If

        ' After a successful stamp, the stamp button is disabled so the invoice cannot be stamped
        ' twice, and payments are enabled.
        If bError Then
            btnTimbrar.Enabled = False
            btnCobros.Enabled = True
        End If
        btnImprimir.Focus()
        ' The main window's title is refreshed with the stamp balance message.
        frmPrincipal.Text = MensajeTimbresPrincipal(DatosEmpresa.esDEMO)
        Cursor.Current = Cursors.Default
        Return bError
    End Function

    Private Function fnAsignadaComisionista(ByVal idfactura As String) As Integer
        Using cnn As New SqlConnection(StringConection)
            cnn.Open()
            Using cmd As SqlCommand = cnn.CreateCommand
                Dim strQY As String = ""

                cmd.Connection = cnn
                Try
                    ' isnull makes the result 0 when no rows exist. The Catch sets the
                    ' function to -1 when the query fails. Any non-zero value blocks cancellation.
                    cmd.CommandText = "SELECT isnull(sum(idFacturaComisionista),0) FROM FacturaComisionista where idfactura = @idfactura"
                    cmd.Parameters.AddWithValue("@idfactura", idfactura)
                    ' ExecuteScalar returns an Object, which is implicitly converted to Integer
                    ' here.
                    Dim iRes As Integer = cmd.ExecuteScalar
                    fnAsignadaComisionista = iRes
                Catch ex As Exception
                    fnAsignadaComisionista = -1
                    datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)

                Finally
                    If cnn.State = ConnectionState.Open Then
                        cnn.Close()
                    End If
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Sets the status and server date on the pending-cancellation row for the current invoice. It
    ''' is called with "C" when the service reports Cancelado and with "R" on rejection. Errors are
    ''' only shown and are not returned to the caller.
    ''' </summary>
    Private Sub ActualizarPendienteCancelacion(ByVal vEstatus As String)
        Using cnn As New SqlConnection(StringConection)
            cnn.Open()
            Using cmd As SqlCommand = cnn.CreateCommand
                cmd.Connection = cnn
                cmd.CommandType = CommandType.Text
                Try
                    cmd.CommandText = "UPDATE PendienteCancelacionEmitidas SET Estatus = @Estatus, FechaRespuesta=getdate() WHERE idFactura=@idFactura"
                    cmd.Parameters.AddWithValue("@Estatus", vEstatus)
                    cmd.Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                    datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)

                Finally
                    If cnn.State = ConnectionState.Open Then
                        cnn.Close()
                    End If
                End Try
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Checks in order that an invoice is selected, that it has no payments, that it has no
    ''' commissionist, that it has no related invoice, and that a reason was given. Only then does
    ''' it consult the status service, whose answer decides whether to cancel remotely, only record
    ''' the result, or stop.
    ''' </summary>
    Private Sub btnEliminar_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminar.Click
        If txtidFactura.Text = "" Then
            datos.ShowErrorMessage("Debe seleccionar una factura.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        'Tiene cobros, agregado 21/Julio/2012 ixdato-51
        If fnTieneCobro(txtidFactura.Text) <> 0 Then
            datos.ShowErrorMessage("No se puede cancelar porque ya está registrada como cobrado.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        'Comisionista, agregado 10/Dic/2012 Ixdato-57
        If fnAsignadaComisionista(txtidFactura.Text) <> 0 Then
            datos.ShowErrorMessage("No se puede cancelar porque está asignada a un comisionista.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' Verificamos que la factura no tenga factura relacionada
        If lblEstatus.Text = "Facturada" Then
            datos.ShowErrorMessage("No se puede cancelar porque tiene factura asociada. Cancele primero la factura.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' Verificamos cuál es el motivo de cancelacion
        Dim motivo As String
        Dim EsCancelable As String = ""
        Dim estatusCance As String = ""
        Dim Estado As String = ""
        Dim ProcCance As String = ""
        motivo = InputBox("Seguro desea cancelar este " & cbTipoDocumento.Text & "?", "Motivo de cancelación")
        If motivo = "" Then
            datos.ShowErrorMessage("Factura NO cancelada. Debe escribir un motivo. Reintente.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' Ahora se cancela vía WEB
        Dim bError As Boolean
        bError = False

        ' Without a UUID the invoice was never stamped. The remote status query and cancellation
        ' are skipped, and the flow goes straight to the acuse and internal cancellation steps
        ' below.
        If txtUUID.Text.Length = 0 Then
            bError = True
        Else
            ' The total is sent without "$" and ",", so "$1,160.00" is sent as "1160.00".
            Dim sDocACuse As XmlDocument = ServiceCall(DatosEmpresa.RFC, txtCodigoCliente.Text, txtTotal.Text.Replace("$", "").Replace(",", ""), txtUUID.Text)

            Dim namespaceManager As XmlNamespaceManager = New XmlNamespaceManager(sDocACuse.NameTable)
            namespaceManager.AddNamespace("a", "http://schemas.datacontract.org/2004/07/Sat.Cfdi.Negocio.ConsultaCfdi.Servicio")
            namespaceManager.AddNamespace("s", "http://schemas.xmlsoap.org/soap/envelope/")

            ' SelectSingleNode returns Nothing when an element is absent, and InnerText then
            ' throws. All four status elements must therefore be present in the response.
            EsCancelable = sDocACuse.SelectSingleNode("//a:EsCancelable", namespaceManager).InnerText
            estatusCance = sDocACuse.SelectSingleNode("//a:CodigoEstatus", namespaceManager).InnerText
            Estado = sDocACuse.SelectSingleNode("//a:Estado", namespaceManager).InnerText
            ProcCance = sDocACuse.SelectSingleNode("//a:EstatusCancelacion", namespaceManager).InnerText

            ' The first matching case wins. A code starting with "N" stops. "Cancelado" cancels
            ' internally, marks "C", and stops without a remote call. "En proceso" only reports. A
            ' rejection marks "R". A non-cancelable "Vigente" stops. "Cancelable con aceptación"
            ' requires Premium other than "0" and then continues. Every other combination reaches
            ' CancelacionRALNEZO.
            If estatusCance.Substring(0, 1) = "N" Then
                datos.ShowErrorMessage(estatusCance, DatosEmpresa.Nombre)
                Exit Sub
            ElseIf Estado = "Cancelado" Then

                CancelacionInternaBD(motivo)

                ActualizarPendienteCancelacion("C")

                datos.ShowErrorMessage(Estado & " Asegúrese de descargar el acuse del SAT unos 20 minutos más tarde en caso de que en este momento no esté disponible aún.", DatosEmpresa.Nombre)

                Exit Sub
            ElseIf ProcCance = "En proceso" Then
                datos.ShowErrorMessage(ProcCance, DatosEmpresa.Nombre)
                Exit Sub
            ElseIf ProcCance = "Solicitud rechazada" Then
                ActualizarPendienteCancelacion("R")

                datos.ShowErrorMessage(ProcCance, DatosEmpresa.Nombre)
                Exit Sub
            ElseIf EsCancelable = "No cancelable" And Estado = "Vigente" Then
                datos.ShowErrorMessage("No cancelable. Revise si tiene CFDI relacionados.", DatosEmpresa.Nombre)
                Exit Sub
            ElseIf EsCancelable = "Cancelable con aceptación" And Estado = "Vigente" Then

                ' When Premium is "0", cancellation with acceptance is refused before any request
                ' is sent.
                If ContaConfiguracion.Premium = "0" Then
                    datos.ShowErrorMessage("Usted no tiene contratado el servicio de cancelación por aceptación.Consulte a su distribuidor Ixdato", DatosEmpresa.Nombre)
                    Exit Sub
                End If

                CancelableConAceptacion(txtidFactura.Text)

            End If
            ' From here on, only a True result from the remote cancellation lets the acuse and
            ' internal cancellation steps run.
            bError = CancelacionRALNEZO(txtCodigoCliente.Text, txtUUID.Text, txtRutaXML.Text)
        End If

        If bError Then

            ' The acuse is requested before the invoice is cancelled internally. Afterwards the
            ' stamp, cancel and payment buttons are disabled for this invoice.
            AcuseCancelacionRALNEZO(txtFecha.Text, txtRutaXML.Text, txtUUID.Text)
            CancelacionInternaBD(motivo)



            btnTimbrar.Enabled = False
            btnEliminar.Enabled = False
            btnCobros.Enabled = False

            Exit Sub
        End If
    End Sub

End Class
