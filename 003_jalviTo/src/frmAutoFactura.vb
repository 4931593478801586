' Sends a company's pending sales documents as one XML batch. On load, the grid is filled with
' active invoices of non-CFD document types that have no UUID and are not yet flagged AutoFactura.
' Saving first writes an empty Envio root file. It then appends one serialized AutoFactura per
' grid row, with line items read from FacturasDetalle, and strips the xsi/xsd declarations. The
' file is uploaded over FTP and moved to the Enviados folder, and each listed invoice is then
' flagged AutoFactura=1 so it drops out of the next load.
Imports System.Xml.Serialization
Imports System.IO
Imports System.Xml
Imports System.Xml.XPath
Imports System.Text
Imports jalviTo.ModuleGenerales
Imports ClassDatos

Public Class frmAutoFactura

    Public Sub New()

        ' The rounded 12-pixel shape and grey border are set on the form before the designer
        ' components are created.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills dgFacturas with the invoices still waiting to be sent. The grid is the only source
    ''' that the save and XML-building methods later read.
    ''' </summary>
    Private Sub cargarPendientes()
        Using conn As New SqlClient.SqlConnection(ModuleGenerales.StringConection)
            Try
                Dim sCmd As New Text.StringBuilder
                sCmd.Append("SELECT idFactura, FechaSAT, FolioAutoFactura ")
                sCmd.Append("FROM Facturas F  ")
                sCmd.Append("INNER JOIN TipoDocumento TD On TD.idTipoDocumento=F.idTipoDocumento ")
                ' The company id is appended straight into the SQL text, so only the current
                ' company's invoices are listed.
                sCmd.Append(" WHERE  idEmpresa =  ").Append(ModuleGenerales.DatosEmpresa.idEmpresa)
                ' A null Estatus counts as active ('A'). A null UUID counts as empty, so documents
                ' already stamped are excluded.
                sCmd.Append(" And isNull(F.Estatus,'A')='A' ")
                sCmd.Append("And TD.EsCFD =0 And AutoFactura=0  ")
                sCmd.Append("And isnull(F.UUID,'') = '' ")
                Me.dgFacturas.DataSource = datos.LoadDataSet(sCmd.ToString, conn)
                sCmd = Nothing
            Catch ex As Exception
                MessageBox.Show(ex.Message, ModuleGenerales.DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally

            End Try
        End Using
        ' Runs outside the Try, so the count is refreshed even when the query failed and the grid
        ' kept its previous contents.
        Me.lblCantidadNotas.Text = "Cantidad de ventas a enviar: " + Me.dgFacturas.RowCount.ToString
    End Sub

    Private Sub frmAutoFactura_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.cargarPendientes()
    End Sub

    ''' <summary>
    ''' Steps run in a fixed order: create the file, fill it, upload it, move it, then flag the
    ''' invoices. Any exception stops the sequence, shows the message and keeps the form open.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If Me.dgFacturas.RowCount = 0 Then
            datos.ShowErrorMessage("No hay documentos para enviar", ModuleGenerales.DatosEmpresa.Nombre)
            Exit Sub
        End If
        Try
            Dim nombre = CrearArchivoXMLAutoFactura(ModuleGenerales.DatosEmpresa.idSYBERIA)
            CrearXMLAutoFactura(ModuleGenerales.RutaAplicacion & "ArchivosAutoFactura\" & nombre)

            ' Uploaded under the remote AutoFactura/ folder with the same file name as the local
            ' copy.
            ModuleGenerales.EnviarArchivoFTP(ModuleGenerales.RutaAplicacion & "ArchivosAutoFactura\" & nombre, "AutoFactura/" & nombre)

            ' The file is moved only after the upload returns. A failed upload therefore leaves
            ' the file in ArchivosAutoFactura and the invoices unflagged, ready to be sent again.
            My.Computer.FileSystem.MoveFile(ModuleGenerales.RutaAplicacion & "ArchivosAutoFactura\" & nombre, ModuleGenerales.RutaAplicacion & "ArchivosAutoFactura\Enviados\" & nombre)
            Dim idFact As Integer
            ' Each invoice is flagged by its own UPDATE. If one fails partway, the rows before it
            ' stay flagged while the rest remain pending.
            For f = 0 To Me.dgFacturas.RowCount - 1
                idFact = CInt(Me.dgFacturas.Rows(f).Cells("idFactura").Value)
                EjecutarQuerySinResultados("Update Facturas set AutoFactura=1 where idFactura=" & idFact.ToString)
            Next
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, ModuleGenerales.DatosEmpresa.Nombre)
            Exit Sub
        End Try
        Me.Close()
    End Sub

    ''' <summary>
    ''' Serializes an AutoFactura into a fresh XmlDocument through an XPathNavigator writer. The
    ''' caller can then import the resulting node into the batch file.
    ''' </summary>
    Private Function serializarAutoFactura(ByVal fact As AutoFactura) As XmlNode
        Dim namespaces As XmlSerializerNamespaces = New XmlSerializerNamespaces
        Dim serializer As XmlSerializer = New XmlSerializer(fact.GetType)
        Dim soapDoc As XmlDocument = New XmlDocument
        Dim xNav As XPathNavigator = soapDoc.CreateNavigator
        Using writer As XmlWriter = xNav.AppendChild
            writer.WriteStartDocument()
            ' An empty namespace set is passed, yet the caller still removes xmlns:xsi and
            ' xmlns:xsd from the saved file afterwards.
            serializer.Serialize(writer, fact, namespaces)
            writer.WriteEndDocument()
            writer.Flush()
        End Using
        Return soapDoc.FirstChild
    End Function

    ''' <summary>
    ''' Creates both working folders if needed and writes a file that holds only an Envio element
    ''' carrying the company's idSYBERIA. It returns the bare file name, which the other steps
    ''' combine with the application path.
    ''' </summary>
    Private Function CrearArchivoXMLAutoFactura(ByVal idG As String) As String

        ' The name is idSYBERIA, an underscore, then day, month, four-digit year, hour and minute.
        ' Two sends within the same minute get the same name.
        Dim fileName As String = ModuleGenerales.DatosEmpresa.idSYBERIA & "_" & Now.ToString("ddMMyyyyHHmm") & ".xml"
        Dim servidor As String = ModuleGenerales.RutaAplicacion & "ArchivosAutoFactura\"
        If Not Directory.Exists(servidor) Then Directory.CreateDirectory(servidor)
        If Not Directory.Exists(servidor & "Enviados\") Then Directory.CreateDirectory(servidor & "Enviados\")

        ' File.Create overwrites any existing file of that name, so the StreamWriter, opened for
        ' append, starts from an empty file.
        Dim stream As FileStream = File.Create(servidor + fileName)
        stream.Close()
        Dim escribir As New StreamWriter(servidor + fileName, True)
        escribir.WriteLine("<Envio idSyberia = '" & ModuleGenerales.DatosEmpresa.idSYBERIA & "'>")
        escribir.WriteLine("</Envio>")
        escribir.Close()
        Return fileName
    End Function

    ''' <summary>
    ''' Loads, appends to and re-saves the batch file once per grid row. Each iteration adds one
    ''' AutoFactura element under Envio.
    ''' </summary>
    Private Sub CrearXMLAutoFactura(ByVal nombreXML As String)
        Dim fact As New AutoFactura
        For f = 0 To Me.dgFacturas.RowCount - 1
            Dim idFact As Integer = CInt(Me.dgFacturas.Rows(f).Cells("idFactura").Value)
            ' The single AutoFactura instance is reused for every row. Each iteration overwrites
            ' fecha, folioWeb and Conceptos before it is serialized.
            fact.fecha = CDate(Me.dgFacturas.Rows(f).Cells("FechaSAT").Value)
            fact.folioWeb = CStr(Me.dgFacturas.Rows(f).Cells("FolioAutoFactura").Value)

            Dim conceptos = New List(Of AutoFacturaConcepto)
            Using conn As New SqlClient.SqlConnection(ModuleGenerales.StringConection)
                Try
                    Using sCmd As New SqlClient.SqlCommand
                        With sCmd
                            .CommandType = CommandType.Text
                            ' A timeout of 0 lets the detail query run with no time limit.
                            .CommandTimeout = 0
                            .CommandText = "SELECT FD.Cantidad, FD.PrecioInicial,isnull(P.ClaveProdServ,'') as ClaveProdServ, UM.UnidadMedida as Unidad, UM.ClaveUnidadMedida as ClaveUnidad, FD.IdentificadorProducto, FD.DescripcionProducto, FD.DescuentoDetalle as Descuento, FD.SubTotalSinDescuentoDetalle as Importe, isnull(FD.IEPS,0) as ImporteIEPS, isnull(FD.ISSH,0) as ImporteISH, isnull(FD.ISR,0) as ImporteISR, isnull(FD.RetIVA,0) as ImporteRetIVA, isnull(FD.ImporteIVA,0) as ImporteIVA, isnull(FD.PorcientoIVA,0) as TasaIVA, isnull(FD.PorcientoIEPS,0) as TasaIEPS, isnull(FD.PorcientoRetIVA,0) as TasaRetIVA, isnull(FD.PorcientoISR,0) as TasaISR, FD.TotalDetalle as Total " & _
                                " FROM FacturasDetalle FD Inner Join Productos P On FD.idproducto= P.idProducto inner join Unidadmedida UM on P.idUnidadMedida= UM.idUnidadMedida " & _
                                "Where FD.idFactura = @idFact"
                            .Parameters.AddWithValue("@idFact", idFact)
                            .Connection = conn
                            .Connection.Open()
                            Using dr As SqlClient.SqlDataReader = .ExecuteReader
                                While dr.Read()
                                    Dim conc = New AutoFacturaConcepto
                                    conc.Cantidad = CDbl(dr("Cantidad"))
                                    conc.ValorUnitario = CDbl(dr("PrecioInicial"))
                                    conc.ClaveProdServ = CStr(dr("ClaveProdServ"))
                                    conc.ClaveUnidad = CStr(dr("ClaveUnidad"))
                                    conc.Descripcion = CStr(dr("DescripcionProducto"))
                                    conc.Descuento = CDbl(dr("Descuento"))
                                    conc.Importe = CDbl(dr("Importe"))
                                    conc.ImporteIEPS = CDbl(dr("ImporteIEPS"))
                                    conc.ImporteISH = CDbl(dr("ImporteISH"))
                                    conc.ImporteISR = CDbl(dr("ImporteISR"))
                                    conc.TasaIVA = CDbl(dr("TasaIVA"))
                                    conc.ImporteIVA = CDbl(dr("ImporteIVA"))
                                    conc.ImporteIVARet = CDbl(dr("ImporteRetIVA"))
                                    conc.NoIdentificacion = CStr(dr("IdentificadorProducto"))
                                    conc.TasaIEPS = CDbl(dr("TasaIEPS"))
                                    ' TasaISH is always written as zero, while ImporteISH comes
                                    ' from the ISSH column.
                                    conc.TasaISH = CDbl("0.00")
                                    conc.TasaISR = CDbl(dr("TasaISR"))
                                    conc.TasaIVARet = CDbl(dr("TasaRetIVA"))
                                    conc.Total = CDbl(dr("Total"))
                                    conc.Unidad = CStr(dr("Unidad"))
                                    conceptos.Add(conc)
                                End While
                            End Using
                        End With
                    End Using
                Catch ex As Exception
                    ' Rethrows so btnGuardar_Click reports the error. The Finally still closes the
                    ' connection first.
                    Throw
                Finally
                    If conn.State = ConnectionState.Open Then
                        conn.Close()
                    End If
                End Try
            End Using
            ' A row with no detail lines is serialized with an empty Conceptos array.
            fact.Conceptos = conceptos.ToArray

            Try
                Dim nodo As XmlNode = serializarAutoFactura(fact)

                Dim dc As New XmlDocument
                dc.Load(nombreXML)

                ' Takes the first Envio element, the root written by CrearArchivoXMLAutoFactura,
                ' and imports the new node into this document before appending it.
                Dim nodos As XmlNode = dc.GetElementsByTagName("Envio")(0)
                nodos.AppendChild(dc.ImportNode(nodo, True))
                dc.Save(nombreXML)

                Dim doc As New XmlDocument
                doc.Load(nombreXML)

                Dim atributo As XmlAttribute

                ' Every AutoFactura already in the file is revisited on each pass, including those
                ' appended in earlier iterations.
                For Each nodo2 As XmlNode In doc.GetElementsByTagName("AutoFactura")

                    ' Tomamos el atributo del nodo que deseemos
                    atributo = nodo2.Attributes.Item("xmlns:xsi")
                    ' Eliminamos el atributo
                    nodo2.Attributes.Remove(atributo)

                    ' Tomamos el atributo del nodo que deseemos
                    atributo = nodo2.Attributes.Item("xmlns:xsd")
                    ' Eliminamos el atributo
                    nodo2.Attributes.Remove(atributo)
                Next
                doc.Save(nombreXML)

            Catch ex As Exception
                Throw
            End Try
        Next
    End Sub

End Class
