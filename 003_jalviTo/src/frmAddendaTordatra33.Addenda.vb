' Builds a supplier addenda from grid rows and writes it into a CFDI XML file whose path is in
' txtRutaXML. The entry fields feed rows into dgTordatra through btnAgregar_Click, and
' LimpiaCampos then resets the fields for the next row. On save, btnGuardar_Click runs three steps
' on the same file in a fixed order: ModuleGenerales.DeleteAddenda, InsertaAddendaEnBlanco, then
' actXML. actXML turns each row into an AddendaTORDATRA object, serializes it with serializar and
' appends it under the file's first cfdi:Addenda element.
Imports System.Xml
Imports System.Xml.Serialization
Imports ClassDatos

Partial Public Class frmAddendaTordatra33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Adds an empty Addenda as the last child of the root element, but only when the first
    ''' cfdi:Comprobante's markup does not already contain the text "cfdi:Addenda". The file is
    ''' saved only in that case. If the file has no cfdi:Comprobante element, Item(0) is Nothing and
    ''' the call throws.
    ''' </summary>
    Private Sub InsertaAddendaEnBlanco()
        Dim xDoc As XmlDocument = New XmlDocument()
        Dim XmlNodo As XmlElement
        xDoc.Load(txtRutaXML.Text)
        Dim myXmlNodeList As XmlNodeList
        myXmlNodeList = xDoc.GetElementsByTagName("cfdi:Comprobante")
        If Not myXmlNodeList.Item(0).OuterXml().Contains("cfdi:Addenda") Then
            Dim myNsMgr = New XmlNamespaceManager(xDoc.NameTable)
            myNsMgr.AddNamespace("cfdi", "")
            xDoc.SelectNodes("cfdi:Comprobante", myNsMgr)
            Dim xmlNod As XmlNode = xDoc.DocumentElement
            ' The element is created with the cfdi prefix and namespace, so its qualified name is
            ' cfdi:Addenda. actXML finds it by that exact name.
            XmlNodo = xDoc.CreateElement("cfdi", "Addenda", "http://www.sat.gob.mx/cfd/3")
            xmlNod.AppendChild(XmlNodo)
            xDoc.Save(txtRutaXML.Text)
        End If
    End Sub

    ''' <summary>
    ''' The order matters. actXML appends each row under the first cfdi:Addenda it finds, so
    ''' InsertaAddendaEnBlanco must run first. Without an Addenda element every row would throw, and
    ''' nothing would be written.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        If ValidaCamposEncabezado() Then
            ModuleGenerales.DeleteAddenda(txtRutaXML.Text)
            InsertaAddendaEnBlanco()
            actXML()
        Else
            datos.ShowErrorMessage("Información incompleta.", DatosEmpresa.Nombre)
        End If
    End Sub

    ''' <summary>
    ''' Serializes the object through a writer opened on a new, empty XmlDocument. It returns that
    ''' document's first child, which actXML then imports into the target file.
    ''' </summary>
    Private Function serializar(fact As AddendaTORDATRA) As XmlNode
        Dim xmlnsEmpty As New XmlSerializerNamespaces()
        ' Passing an explicit namespace list makes the serializer declare only the xsi prefix on
        ' the root, instead of its default namespace declarations.
        xmlnsEmpty.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")

        Dim serializer As New XmlSerializer(fact.GetType())
        Dim xmlDoc As New XmlDocument

        Dim xmlNav As XPath.XPathNavigator = xmlDoc.CreateNavigator()
        Using xw As XmlWriter = xmlNav.AppendChild()
            xw.WriteStartDocument()
            serializer.Serialize(xw, fact, xmlnsEmpty)
            xw.WriteEndDocument()
            xw.Flush()
        End Using
        Return xmlDoc.FirstChild
    End Function

    ''' <summary>
    ''' Loads, appends to and saves the file once per row. Rows written before a failing row stay in
    ''' the file, and each row becomes its own serialized child of the Addenda.
    ''' </summary>
    Public Sub actXML()
        Dim guardado As Boolean = True
        For i = 0 To dgTordatra.Rows.Count - 1
            Dim cfdi As AddendaTORDATRA = New AddendaTORDATRA
            ' Brand and every other cell are read inside the Try. A brand text that is not
            ' exactly an AddendaTORDATRABrand member name fails only this row, and the remaining
            ' rows are still written.
            Try
            cfdi.Brand = [Enum].Parse(GetType(AddendaTORDATRABrand), dgTordatra.Rows(i).Cells("cl2").Value)
            cfdi.retencion = ModuleGenerales.GetCode(Of AddendaTORDATRARetencion)(dgTordatra.Rows(i).Cells("cl1").Value)
            ' Cell values are Object and are converted implicitly to each property's type. Text
            ' that cannot convert, such as a non-date in a date column, throws and is caught
            ' below.
            cfdi.Vendor = dgTordatra.Rows(i).Cells("cl3").Value
            cfdi.nombre_buquevessel_name = dgTordatra.Rows(i).Cells("cl4").Value
            cfdi.viaje_numerovoyage_number = dgTordatra.Rows(i).Cells("cl5").Value
            cfdi.fecha_zarpedeparture_date = dgTordatra.Rows(i).Cells("cl6").Value
            cfdi.fecha_atraqueberthing_date = dgTordatra.Rows(i).Cells("cl7").Value
            cfdi.orden_comprapo_number = dgTordatra.Rows(i).Cells("cl8").Value
            cfdi.orden_trabajowork_order_ean_upc = dgTordatra.Rows(i).Cells("cl9").Value
            cfdi.po_line_number = dgTordatra.Rows(i).Cells("cl10").Value
            cfdi.cantidad_unidadesunnits = dgTordatra.Rows(i).Cells("cl11").Value
            cfdi.valor_unitariounit_value = dgTordatra.Rows(i).Cells("cl12").Value
            cfdi.requisition_delivery_date = dgTordatra.Rows(i).Cells("cl13").Value
            cfdi.container_number = dgTordatra.Rows(i).Cells("cl14").Value
            cfdi.material_description = dgTordatra.Rows(i).Cells("cl15").Value
            cfdi.material_number = dgTordatra.Rows(i).Cells("cl16").Value
            cfdi.order_value = dgTordatra.Rows(i).Cells("cl17").Value
            cfdi.porcentaje_iva = dgTordatra.Rows(i).Cells("cl18").Value
            cfdi.iva_importe = dgTordatra.Rows(i).Cells("cl19").Value
            cfdi.importe_retencion = dgTordatra.Rows(i).Cells("cl20").Value
            cfdi.semana_facturar = dgTordatra.Rows(i).Cells("cl21").Value
            cfdi.comments = dgTordatra.Rows(i).Cells("cl22").Value

                Dim xmlNodoSerializado As XmlNode = serializar(cfdi)
                Dim xmlDoc As New XmlDocument
                xmlDoc.Load(txtRutaXML.Text)
                ' This takes the first element named cfdi:Addenda. If there is none, the result is
                ' Nothing and AppendChild throws, so the row counts as failed.
                Dim NodoAddenda As XmlNode = xmlDoc.GetElementsByTagName("cfdi:Addenda")(0)
                ' ImportNode copies the serialized node into this document. A node owned by a
                ' different XmlDocument cannot be appended directly.
                NodoAddenda.AppendChild(xmlDoc.ImportNode(xmlNodoSerializado, True))
                xmlDoc.Save(txtRutaXML.Text)

            Catch ex As Exception
                guardado = False
                MessageBox.Show(ex.Message)
            End Try
        Next
        ' This message appears only when no row failed inside the loop.
        If guardado Then
            datos.ShowMessage("Addenda guardada correctamente en el archivo " + txtRutaXML.Text, DatosEmpresa.Nombre)
        End If
    End Sub

    ''' <summary>
    ''' Removes thousands separators and "$" before converting. For example, "$1,234.50" and
    ''' "$100.00" give 1334.5. An empty or otherwise non-numeric box makes CDbl throw.
    ''' </summary>
    Private Function TotalRetenido() As Double
        Return CDbl(txtTotalRetIVA.Text.Replace(",", "").Replace("$", "")) + CDbl(txtTotalISR.Text.Replace(",", "").Replace("$", ""))
    End Function


    ''' <summary>
    ''' Uses the same stripping as TotalRetenido. For example, "$0.00" IEPS plus "$160.00" IVA gives
    ''' 160.
    ''' </summary>
    Private Function TotalTrasladado() As Double
        Return CDbl(txtTotalIEPS.Text.Replace(",", "").Replace("$", "")) + CDbl(txtTotalIVA.Text.Replace(",", "").Replace("$", ""))
    End Function

    ''' <summary>
    ''' Resets the entry fields for the next row, restoring the defaults: brand "Tordatra", VAT 16 and
    ''' retencion "1".
    ''' </summary>
    Private Sub LimpiaCampos()
        txtBrand.Text = "Tordatra"
        txtcantidad_unidades.Text = ""
        txtcomments.Text = ""
        txtcontainer_number.Text = ""
        txtdelivery_date.Text = ""
        txtfecha_atraque.Text = ""
        txtfecha_zarpe.Text = ""
        txtimporte_retencion.Text = ""
        txtiva_importe.Text = ""
        txtline_number.Text = ""
        txtmaterial_description.Text = ""
        txtmaterial_number.Text = ""
        txtnombre_buque.Text = ""
        txtorden_compra.Text = ""
        txtorden_trabajo.Text = ""
        txtorder_value.Text = ""
        txtporcentaje_iva.Text = "16"
        txtretencion.Text = "1"
        txtsemana_facturar.Text = ""
        txtvalor_unitario.Text = ""
        txtVendor.Text = ""
        txtviaje_numero.Text = ""
    End Sub

    Private Sub btnAgregar_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregar.Click
        ' The first value fills the EliminarTordatra button column. The rest must keep the order cl1
        ' to cl22, because actXML reads the cells back by those names: cl1 retencion, cl2 brand,
        ' through cl22 comments.
        dgTordatra.Rows.Add("", txtretencion.Text, txtBrand.Text, txtVendor.Text, txtnombre_buque.Text, txtviaje_numero.Text, txtfecha_zarpe.Text,
                          txtfecha_atraque.Text, txtorden_compra.Text, txtorden_trabajo.Text, txtline_number.Text, txtcantidad_unidades.Text,
                          txtvalor_unitario.Text, txtdelivery_date.Text, txtcontainer_number.Text, txtmaterial_description.Text, txtmaterial_number.Text,
                          txtorder_value.Text, txtporcentaje_iva.Text, txtiva_importe.Text, txtimporte_retencion.Text, txtsemana_facturar.Text, txtcomments.Text)
        LimpiaCampos()
    End Sub

    Private Sub dgTordatra_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgTordatra.CellContentClick
        ' Clicks on the header row have RowIndex -1, so this check lets them through without
        ' removing anything.
        If e.RowIndex >= 0 AndAlso dgTordatra.Columns(e.ColumnIndex).Name = "EliminarTordatra" Then
            dgTordatra.Rows.RemoveAt(e.RowIndex)
            ActualizaTotal()
        End If
    End Sub

    ''' <summary>
    ''' VAT is order value times percentage over 100, to two decimals. For example, 1000 at 16 gives
    ''' 160.00. It is recalculated only when this box loses focus, so a later change to the
    ''' percentage is not applied. Non-numeric text shows an error message.
    ''' </summary>
    Private Sub txtorder_value_Leave(sender As System.Object, e As System.EventArgs) Handles txtorder_value.Leave
        If txtorder_value.Text <> "" Then
            ' Both boxes are checked first so that the CDbl calls below cannot throw on
            ' non-numeric text.
            If Not IsNumeric(txtorder_value.Text) OrElse Not IsNumeric(txtporcentaje_iva.Text) Then
                datos.ShowErrorMessage("Valor no numérico.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            Dim importe As Double = CDbl(txtorder_value.Text)
            Dim porciva As Double = CDbl(txtporcentaje_iva.Text) / 100
            Dim iva As Double = importe * porciva
            txtiva_importe.Text = Format(iva, "0.00")
        Else
            datos.ShowErrorMessage("No puede ser blanco.", DatosEmpresa.Nombre)
        End If
    End Sub

    ''' <summary>
    ''' Copies vidFact into the invoice id box and fires the search button's click, so the search
    ''' runs as soon as the form opens.
    ''' </summary>
    Private Sub frmAddendaTordatra33_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txtidFactura.Text = vidFact
        btnBuscar.PerformClick()
    End Sub

End Class
