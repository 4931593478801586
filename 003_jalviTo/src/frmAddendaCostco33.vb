' Appends a vendor addenda to an existing CFDI 3.3 XML invoice file chosen on the invoice form. On
' load the form copies the file path from frmFactura33 and preselects the first item of both combo
' boxes. On save it checks that the file exists and passes it to DeleteAddenda. actXML then
' reloads the file, builds a cfdi:Addenda element holding one vendor element with a child per form
' field, attaches it to the first cfdi:Comprobante node and writes the file back over itself.
Imports System.Data.SqlClient
Imports System.Xml
Public Class frmAddendaCostco33
    Private vidFact As String
    Sub New(ByVal idFact As String)
        ' Llamada necesaria para el Diseñador.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        vidFact = idFact
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        If System.IO.File.Exists(txtRutaXML.Text) Then
            ' DeleteAddenda runs before actXML, and actXML reloads the file from disk, so it works
            ' on whatever that call leaves in the file.
            ModuleGenerales.DeleteAddenda(txtRutaXML.Text)
            actXML()
        Else
            ClassDatos.datos.ShowErrorMessage("Información incompleta.", ModuleGenerales.DatosEmpresa.Nombre)
        End If
    End Sub

    Sub actXML()
        'Creando el elemento raiz del Xml 

        Dim XMLdocument1 As New System.Xml.XmlDocument()
        Try
            XMLdocument1.Load(txtRutaXML.Text)

            Dim addenda, addendaDetenco, correo, idFactura, moneda, terminoPago, noOrdenCompra, sufijoProveedor, noProveedor As XmlElement
            Dim tipoProveedor, version As XmlElement
            ' The prefix and namespace make this serialize as cfdi:Addenda in the invoice's
            ' namespace, while the inner element and its children carry no namespace.
            addenda = XMLdocument1.CreateElement("cfdi", "Addenda", "http://www.sat.gob.mx/cfd/3")
            addendaDetenco = XMLdocument1.CreateElement("Addenda_Costco_Detecno")

            version = XMLdocument1.CreateElement("Version")
            version.InnerText = "1.0"
            addendaDetenco.AppendChild(version)

            tipoProveedor = XMLdocument1.CreateElement("TipoProveedor")
            ' Only the first character of the selected item is written. This needs an item to be
            ' selected, which the Load handler arranges by setting SelectedIndex to 0.
            tipoProveedor.InnerText = cbTipoProveedor.SelectedItem.ToString.Substring(0, 1)
            addendaDetenco.AppendChild(tipoProveedor)

            noProveedor = XMLdocument1.CreateElement("NoProveedor")
            noProveedor.InnerText = txtnoProveedor.Text.Trim
            addendaDetenco.AppendChild(noProveedor)

            sufijoProveedor = XMLdocument1.CreateElement("SufijoProveedor")
            sufijoProveedor.InnerText = txtSufijoProveedor.Text.Trim
            addendaDetenco.AppendChild(sufijoProveedor)

            noOrdenCompra = XMLdocument1.CreateElement("NoOc")
            noOrdenCompra.InnerText = txtNoOrdenCompra.Text.Trim
            addendaDetenco.AppendChild(noOrdenCompra)

            moneda = XMLdocument1.CreateElement("Moneda")
            moneda.InnerText = cbMoneda.SelectedItem.ToString.Trim
            addendaDetenco.AppendChild(moneda)

            idFactura = XMLdocument1.CreateElement("IdFactura")
            idFactura.InnerText = txtidFactura.Text.Trim
            addendaDetenco.AppendChild(idFactura)

            terminoPago = XMLdocument1.CreateElement("TerminoPago")
            terminoPago.InnerText = txtTerminoPago.Text.Trim
            addendaDetenco.AppendChild(terminoPago)

            correo = XMLdocument1.CreateElement("CorreoAviso")
            correo.InnerText = txtCorreo.Text.Trim
            addendaDetenco.AppendChild(correo)

            addenda.AppendChild(addendaDetenco)

            ' The match is on the qualified name, so the document must use the cfdi prefix. If no
            ' node matches, nothing is appended, yet the file is still saved and the success
            ' message is still shown.
            Dim xn1 As XmlNodeList = XMLdocument1.GetElementsByTagName("cfdi:Comprobante")
            For Each XN As XmlNode In xn1
                XN.AppendChild(addenda)
                Exit For
            Next
            XMLdocument1.Save(txtRutaXML.Text)
            ClassDatos.datos.ShowMessage("Addenda guardada correctamente en el archivo " & txtRutaXML.Text, ModuleGenerales.DatosEmpresa.Nombre)
        Catch ex As Exception
            ' Any failure, such as a load error, shows the exception type and message. Because
            ' Save sits later in the Try block, it is skipped and the file is not written.
            MsgBox(ex.GetType.ToString & vbNewLine & ex.Message.ToString)
        Finally
        End Try
    End Sub

    Private Sub frmAddendaIMSS_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        cbTipoProveedor.SelectedIndex = 0
        cbMoneda.SelectedIndex = 0
        txtnoProveedor.Focus()
        ' The path is read from the default instance of frmFactura33, so that form must already
        ' hold the path.
        txtRutaXML.Text = frmFactura33.txtRutaXML.Text
    End Sub

End Class
