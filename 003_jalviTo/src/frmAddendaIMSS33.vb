' Adds a supplier addenda to a CFDI invoice XML file that already exists on disk, using values
' entered in this form. On load, the form resets its combo boxes and copies the file path from the
' invoice form. Saving first checks that the file exists, then calls DeleteAddenda and actXML in
' that order. actXML reloads the file, builds a cfdi:Addenda tree from the form controls, attaches
' it under the cfdi:Comprobante element and overwrites the same file.
Imports System.Xml
Imports Telerik.WinControls
Imports System.IO
Imports ClassDatos

Public Class frmAddendaIMSS33

    ''' <summary>
    ''' The rounded shape (radius 12) and the gray 2-pixel border are set before InitializeComponent
    ''' runs.
    ''' </summary>
    Public Sub New()
        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

#Region "Botones"

    ''' <summary>
    ''' Nothing is written unless the path box names an existing file. The order matters: actXML
    ''' reloads the document from disk, so it works on whatever DeleteAddenda has left in the file.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGuardar.Click
        If File.Exists(txtRutaXML.Text) Then
            DeleteAddenda(txtRutaXML.Text)
            actXML()
        Else
            datos.ShowErrorMessage("Información incompleta.", DatosEmpresa.Nombre)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Every block follows one pattern: a wrapper element holds one child element, and that child
    ''' carries a single attribute copied from a form control. Load, Save and the success message
    ''' all sit inside one Try, so any exception skips the save and leaves the file as it was after
    ''' DeleteAddenda.
    ''' </summary>
    Sub actXML()
        Dim xmlDoc As New XmlDocument
        Try
            xmlDoc.Load(txtRutaXML.Text)
            ' Create the root element.           
            Dim AddendaElement As XmlElement = xmlDoc.CreateElement("cfdi", "Addenda", "http://www.sat.gob.mx/cfd/3")
            'Proveedor
            Dim Proveedor_IMSSElement As XmlElement = xmlDoc.CreateElement("Proveedor_IMSS")
            ' Only the Addenda element has the cfdi prefix and the SAT namespace. Its descendants
            ' are created with no namespace.
            AddendaElement.AppendChild(Proveedor_IMSSElement)

            Dim ProveedorElement As XmlElement = xmlDoc.CreateElement("Proveedor")

            Dim noProveedorAttr As XmlAttribute = xmlDoc.CreateAttribute("noProveedor")
            noProveedorAttr.Value = txtnoProveedor.Text
            ProveedorElement.Attributes.Append(noProveedorAttr)

            Proveedor_IMSSElement.AppendChild(ProveedorElement)
            'Delegacion
            Dim Delegacion As XmlElement = xmlDoc.CreateElement("Delegacion")
            AddendaElement.AppendChild(Delegacion)
            'UnidadNegocio
            Dim UnidadNegocio As XmlElement = xmlDoc.CreateElement("UnidadNegocio")
            Dim UnidadAttr As XmlAttribute = xmlDoc.CreateAttribute("unidad")
            UnidadAttr.Value = txtUnidadNegocio.Text
            UnidadNegocio.Attributes.Append(UnidadAttr)
            Delegacion.AppendChild(UnidadNegocio)
            'ConceptoDocumento
            Dim ConceptoDocumento As XmlElement = xmlDoc.CreateElement("ConceptoDocumento")
            AddendaElement.AppendChild(ConceptoDocumento)
            Dim DocumentoElement As XmlElement = xmlDoc.CreateElement("Documento")
            Dim conceptoAttr As XmlAttribute = xmlDoc.CreateAttribute("concepto")
            conceptoAttr.Value = cbConceptoDocumento.Text
            DocumentoElement.Attributes.Append(conceptoAttr)
            ConceptoDocumento.AppendChild(DocumentoElement)
            'DocumentoFiscal
            Dim DocumentoFiscal As XmlElement = xmlDoc.CreateElement("TipoDocumentoFiscal")
            AddendaElement.AppendChild(DocumentoFiscal)
            Dim TipoDocumentoElement As XmlElement = xmlDoc.CreateElement("DocumentoFiscal")
            Dim tipoDocAttr As XmlAttribute = xmlDoc.CreateAttribute("tipoDocumento")
            tipoDocAttr.Value = cbTipoDocumento.Text
            TipoDocumentoElement.Attributes.Append(tipoDocAttr)
            DocumentoFiscal.AppendChild(TipoDocumentoElement)
            'MonedaPago
            Dim MonedaPago As XmlElement = xmlDoc.CreateElement("MonedaPago")
            AddendaElement.AppendChild(MonedaPago)
            Dim TipoMonedaElement As XmlElement = xmlDoc.CreateElement("TipoMoneda")
            Dim tipoMonedaAttr As XmlAttribute = xmlDoc.CreateAttribute("moneda")
            tipoMonedaAttr.Value = cbTipoMoneda.Text
            TipoMonedaElement.Attributes.Append(tipoMonedaAttr)

            MonedaPago.AppendChild(TipoMonedaElement)

            Dim FuncionDivisaElement As XmlElement = xmlDoc.CreateElement("FuncionDivisa")
            Dim transaccionAttr As XmlAttribute = xmlDoc.CreateAttribute("transaccion")
            transaccionAttr.Value = cbTransaccion.Text
            FuncionDivisaElement.Attributes.Append(transaccionAttr)
            MonedaPago.AppendChild(FuncionDivisaElement)

            Dim TipoCambioElement As XmlElement = xmlDoc.CreateElement("TipoCambio")
            Dim tipoCambioAttr As XmlAttribute = xmlDoc.CreateAttribute("cambio")
            tipoCambioAttr.Value = txtTipoCambio.Text
            TipoCambioElement.Attributes.Append(tipoCambioAttr)
            MonedaPago.AppendChild(TipoCambioElement)

            ' DocumentoReferencia
            If txtReferenciaFactura.Text <> "" Then
                ' The DocumentoReferencia block is written only when the invoice reference box is
                ' not empty.
                Dim DocumentoReferencia As XmlElement = xmlDoc.CreateElement("DocumentoReferencia")
                AddendaElement.AppendChild(DocumentoReferencia)
                Dim ReferenciaFactura As XmlElement = xmlDoc.CreateElement("ReferenciaFactura")
                Dim idAttr As XmlAttribute = xmlDoc.CreateAttribute("id")
                idAttr.Value = txtReferenciaFactura.Text
                ReferenciaFactura.Attributes.Append(idAttr)
                DocumentoReferencia.AppendChild(ReferenciaFactura)
            End If
            ' Concepto
            Dim Concepto As XmlElement = xmlDoc.CreateElement("Concepto")
            AddendaElement.AppendChild(Concepto)

            Dim NombreConcepto As XmlElement = xmlDoc.CreateElement("NombreConcepto")
            Dim conceptoPagoAttr As XmlAttribute = xmlDoc.CreateAttribute("concepto")
            ' Only the first two characters of the selected text are kept. For example, an item
            ' whose text starts with "01" yields concepto="01". If the text is shorter than two
            ' characters, Substring throws and the catch block reports the error without saving.
            conceptoPagoAttr.Value = cbConceptoPago.Text.Substring(0, 2)
            NombreConcepto.Attributes.Append(conceptoPagoAttr)
            Concepto.AppendChild(NombreConcepto)

            'Contrato

            If txtNumeroContrato.Text <> "" Then
                ' The Contrato block is optional in the same way, and is omitted when the contract
                ' box is empty.
                Dim Contrato As XmlElement = xmlDoc.CreateElement("Contrato")
                AddendaElement.AppendChild(Contrato)
                Dim NumeroContrato As XmlElement = xmlDoc.CreateElement("NumeroContrato")
                Dim numeroContratoAttr As XmlAttribute = xmlDoc.CreateAttribute("contrato")
                numeroContratoAttr.Value = txtNumeroContrato.Text
                NumeroContrato.Attributes.Append(numeroContratoAttr)
                Contrato.AppendChild(NumeroContrato)
            End If

            ' Pedido


            Dim Pedido As XmlElement = xmlDoc.CreateElement("Pedido")
            ' Pedido, NumeroFianza and Afianzadora are always written. When their boxes are empty,
            ' they get attributes with empty values.
            AddendaElement.AppendChild(Pedido)

            Dim NumeroPedido As XmlElement = xmlDoc.CreateElement("NumeroPedido")
            Dim numeroPedidoAttr As XmlAttribute = xmlDoc.CreateAttribute("pedido")
            numeroPedidoAttr.Value = txtNumeroPedido.Text
            NumeroPedido.Attributes.Append(numeroPedidoAttr)
            Pedido.AppendChild(NumeroPedido)

            ' NumeroFianza

            Dim NumeroFianza As XmlElement = xmlDoc.CreateElement("NumeroFianza")
            AddendaElement.AppendChild(NumeroFianza)
            Dim NumeroDeFianza As XmlElement = xmlDoc.CreateElement("NumeroDeFianza")
            Dim numeroFianzaAttr As XmlAttribute = xmlDoc.CreateAttribute("numerofianza")
            numeroFianzaAttr.Value = txtNumeroFianza.Text
            NumeroDeFianza.Attributes.Append(numeroFianzaAttr)
            NumeroFianza.AppendChild(NumeroDeFianza)

            ' Afianzadora

            Dim Afianzadora As XmlElement = xmlDoc.CreateElement("Afianzadora")
            AddendaElement.AppendChild(Afianzadora)
            Dim NombreAfianzadora As XmlElement = xmlDoc.CreateElement("NombreAfianzadora")
            Dim afianzadoraAttr As XmlAttribute = xmlDoc.CreateAttribute("afianzadora")
            afianzadoraAttr.Value = txtAfianzadora.Text
            NombreAfianzadora.Attributes.Append(afianzadoraAttr)
            Afianzadora.AppendChild(NombreAfianzadora)

            ' GetElementsByTagName compares the qualified name literally. A root element that uses
            ' another prefix is not matched, and the file is still saved without the addenda.
            ' AppendChild moves a node that already has a parent, so if more than one element
            ' matches, the addenda ends up only under the last one.
            Dim xRoot As XmlNodeList = xmlDoc.GetElementsByTagName("cfdi:Comprobante")
            For Each xNode As XmlNode In xRoot
                xNode.AppendChild(AddendaElement)
            Next

            ' Save the XML file            
            xmlDoc.Save(txtRutaXML.Text)

            ' This line is reached only after Save succeeds.
            datos.ShowMessage("Addenda guardada correctamente en el archivo " & txtRutaXML.Text, ModuleGenerales.DatosEmpresa.Nombre)
        Catch ex As Exception
            ' Shows the exception type and message. The Finally block is empty.
            MsgBox(ex.GetType.ToString & vbNewLine & ex.Message.ToString)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Sets every combo box to its first item and the exchange rate to 1.00. The free-text boxes,
    ''' such as supplier, contract and order, keep their current contents.
    ''' </summary>
    Private Sub limpiaTodo()
        cbConceptoDocumento.SelectedIndex = 0
        cbTipoDocumento.SelectedIndex = 0
        cbTipoMoneda.SelectedIndex = 0
        cbTransaccion.SelectedIndex = 0
        txtTipoCambio.Text = "1.00"
        cbConceptoPago.SelectedIndex = 0
    End Sub

    Private Sub frmAddendaIMSS_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        limpiaTodo()
        ' Reads the path from the invoice form's default instance once, when this form loads.
        ' Later edits on that form are not picked up until the form is opened again.
        txtRutaXML.Text = frmFactura33.txtRutaXML.Text
    End Sub

End Class
