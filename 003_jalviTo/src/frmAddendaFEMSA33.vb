' Adds a supplier addenda to an already stamped CFDI XML invoice on disk, taking its values from
' this form's controls. On load, the form copies the XML path from the invoice form and resets
' both combo boxes. Saving requires that file to exist. DeleteAddenda is called on the path first,
' then actXML reloads the file, builds the cfdi:Addenda subtree, appends it to the first
' Comprobante node and overwrites the same file.
Imports Telerik.WinControls
Imports ClassDatos

Public Class frmAddendaFEMSA33
    Public Sub New()
        ' A rounded shape with radius 12 and a 2-pixel gray border are set on the window before
        ' the designer controls are built.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' A missing file stops the save with a message asking the user to stamp the invoice first;
        ' nothing is written.
        If IO.File.Exists(Me.txtRutaXML.Text) Then
            ' DeleteAddenda runs before actXML, and actXML then loads the file again from disk, so
            ' it works on whatever DeleteAddenda left there.
            DeleteAddenda(Me.txtRutaXML.Text)
            actXML()
        Else
            datos.ShowErrorMessage("Timbre primero la factura.", DatosEmpresa.Nombre)
        End If
    End Sub

    Sub actXML()
        Dim XmlDom As Xml.XmlDocument = New Xml.XmlDocument
        ' With no resolver, Load does not fetch external DTDs or entities referenced by the
        ' invoice.
        XmlDom.XmlResolver = Nothing
        Try
            ' Abrir el archivo con el XmlReader
            XmlDom.Load(Me.txtRutaXML.Text)

            Dim ElementoAddenda, ElementodocReferenciado, ElementoFacturaFemsa, ElementoVersionAddenda, ElementoClaseDocumento, ElementoNumeroSociedad, ElementoNumeroProveedor, ElementoNumeroPedido, ElementoMoneda, ElementoEntrada, ElementoRemision, ElementoSocio, ElementoCentroCosto, ElementoIniPerLiq, ElementoFinPerLiq, ElementoRetencion1, ElementoRetencion2, Elementoemail As Xml.XmlElement
            Dim ListaComprobante As Xml.XmlNodeList
            Dim NodeComprobante As Xml.XmlNode

            ' Only the Addenda element is in the CFDI 3 namespace with the cfdi prefix; every
            ' child below it is created with no namespace.
            ElementoAddenda = XmlDom.CreateElement("cfdi", "Addenda", "http://www.sat.gob.mx/cfd/3")
            ElementodocReferenciado = XmlDom.CreateElement("Documento")
            ElementoAddenda.AppendChild(ElementodocReferenciado)
            ElementoFacturaFemsa = XmlDom.CreateElement("FacturaFemsa")
            ElementodocReferenciado.AppendChild(ElementoFacturaFemsa)
            ' Children are appended in a fixed order, and that order is the element order in the
            ' saved XML.
            ElementoVersionAddenda = XmlDom.CreateElement("noVersAdd")
            ElementoVersionAddenda.InnerText = "1"
            ElementoFacturaFemsa.AppendChild(ElementoVersionAddenda)
            ElementoClaseDocumento = XmlDom.CreateElement("claseDoc")
            ' Only the first character of the combo text is kept, so a text starting with "X"
            ' yields "X". An empty text makes Substring throw, and the Catch below reports it
            ' before anything is saved.
            ElementoClaseDocumento.InnerText = cbClaseDocumento.Text.Substring(0, 1)
            ElementoFacturaFemsa.AppendChild(ElementoClaseDocumento)
            ElementoNumeroSociedad = XmlDom.CreateElement("noSociedad")
            ElementoNumeroSociedad.InnerText = txtSociedad.Text
            ElementoFacturaFemsa.AppendChild(ElementoNumeroSociedad)
            ElementoNumeroProveedor = XmlDom.CreateElement("noProveedor")
            ElementoNumeroProveedor.InnerText = txtProveedor.Text
            ElementoFacturaFemsa.AppendChild(ElementoNumeroProveedor)
            ElementoNumeroPedido = XmlDom.CreateElement("noPedido")
            ElementoNumeroPedido.InnerText = txtNumeroPedido.Text
            ElementoFacturaFemsa.AppendChild(ElementoNumeroPedido)
            ElementoMoneda = XmlDom.CreateElement("moneda")
            ElementoMoneda.InnerText = cbTipoMoneda.Text
            ElementoFacturaFemsa.AppendChild(ElementoMoneda)
            ' noEntrada is the only optional field that is left out entirely when blank. The other
            ' optional fields are still written, as empty elements.
            If txtEntrada.Text <> "" Then

                Dim elementoEntrada_ As Xml.XmlElement
                elementoEntrada_ = XmlDom.CreateElement("noEntrada")
                elementoEntrada_.InnerText = Me.txtEntrada.Text
                ElementoFacturaFemsa.AppendChild(elementoEntrada_)
            End If
            If txtRemision.Text <> "" Then
                Dim elementoRemision_ As Xml.XmlElement
                elementoRemision_ = XmlDom.CreateElement("noRemision")
                elementoRemision_.InnerText = Me.txtRemision.Text
                ElementoFacturaFemsa.AppendChild(elementoRemision_)
            Else
                Dim elementoRemision_vacio As Xml.XmlElement
                elementoRemision_vacio = XmlDom.CreateElement("noRemision")
                ElementoFacturaFemsa.AppendChild(elementoRemision_vacio)
            End If

            ' noSocio, retencion1 and retencion2 are always written empty.
            ElementoSocio = XmlDom.CreateElement("noSocio")
            ElementoFacturaFemsa.AppendChild(ElementoSocio)

            If txtCentroCosto.Text <> "" Then
                Dim elementoCentroCosto_ As Xml.XmlElement
                elementoCentroCosto_ = XmlDom.CreateElement("centroCostos")
                elementoCentroCosto_.InnerText = Me.txtCentroCosto.Text
                ElementoFacturaFemsa.AppendChild(elementoCentroCosto_)
            Else
                Dim elementoCentroCosto_vacio As Xml.XmlElement
                elementoCentroCosto_vacio = XmlDom.CreateElement("centroCostos")
                ElementoFacturaFemsa.AppendChild(elementoCentroCosto_vacio)
            End If

            ' Only text exactly equal to this literal counts as no date. Any other text, even a
            ' partly filled date, is copied unchanged.
            If txtFechaInicio.Text <> "  .  ." Then
                Dim elementoFechaInicio_ As Xml.XmlElement
                elementoFechaInicio_ = XmlDom.CreateElement("iniPerLiq")
                elementoFechaInicio_.InnerText = Me.txtFechaInicio.Text
                ElementoFacturaFemsa.AppendChild(elementoFechaInicio_)
            Else
                Dim elementoFechaInicio_vacio As Xml.XmlElement
                elementoFechaInicio_vacio = XmlDom.CreateElement("iniPerLiq")
                ElementoFacturaFemsa.AppendChild(elementoFechaInicio_vacio)
            End If

            If txtFechaFin.Text <> "  .  ." Then
                Dim elementoFechaFin_ As Xml.XmlElement
                elementoFechaFin_ = XmlDom.CreateElement("finPerLiq")
                elementoFechaFin_.InnerText = Me.txtFechaFin.Text
                ElementoFacturaFemsa.AppendChild(elementoFechaFin_)
            Else
                Dim elementoFechaFin_vacio As Xml.XmlElement
                elementoFechaFin_vacio = XmlDom.CreateElement("finPerLiq")
                ElementoFacturaFemsa.AppendChild(elementoFechaFin_vacio)
            End If

            ElementoRetencion1 = XmlDom.CreateElement("retencion1")
            ElementoFacturaFemsa.AppendChild(ElementoRetencion1)
            ElementoRetencion2 = XmlDom.CreateElement("retencion2")
            ElementoFacturaFemsa.AppendChild(ElementoRetencion2)
            Elementoemail = XmlDom.CreateElement("email")
            Elementoemail.InnerText = Me.txteMail.Text
            ElementoFacturaFemsa.AppendChild(Elementoemail)

            ' The lookup matches the qualified tag name, prefix included. The addenda goes under
            ' the first match only. With no match, the file is still saved without the addenda and
            ' the success message still shows.
            ListaComprobante = XmlDom.GetElementsByTagName("cfdi:Comprobante")
            For Each NodeComprobante In ListaComprobante
                NodeComprobante.AppendChild(ElementoAddenda)
                Exit For
            Next


            ' Guarda el archivo
            XmlDom.Save(Me.txtRutaXML.Text)
            datos.ShowMessage("Addenda guardada correctamente en el archivo " & Me.txtRutaXML.Text, DatosEmpresa.Nombre)
        Catch ex As Exception
            ' Load, build and save errors all end here as a message box showing the exception type
            ' and text, and the file is left as it was before the failing step.
            MsgBox(ex.GetType.ToString & vbCrLf & ex.Message.ToString)
        Finally
        End Try
    End Sub

    Private Sub limpiaTodo()
        ' Both combo boxes go back to their first item, which sets the defaults that actXML reads
        ' for claseDoc and moneda.
        cbClaseDocumento.SelectedIndex = 0
        cbTipoMoneda.SelectedIndex = 0
    End Sub


    Private Sub frmAddendaIMSS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The path is read from the invoice form's default instance, so it reflects that form's
        ' current text box when this form loads.
        Me.txtRutaXML.Text = frmFactura33.txtRutaXML.Text
        limpiaTodo()
    End Sub
End Class
