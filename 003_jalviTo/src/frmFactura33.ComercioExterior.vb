' Builds the foreign-trade (ComercioExterior 1.1) complement for the invoice whose id is in
' txtidFactura, and appends it to an already written CFDI XML file.
' AgregarComplementoComercioExterior reads the header row first to get the complement id. It then
' loads owners (only for "T" vouchers), recipients and goods by that id into one object tree. The
' tree is serialized with serializarComercioExterior and imported under the file's
' cfdi:Complemento node. Two helper lookups return the complement id for an invoice and a
' commission-assignment sum.
Imports System.Xml.Serialization
Imports ThoughtWorks.QRCode
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Xml
Imports System.Net.Security
Imports jalviTo.ClassCFDiv33

Partial Public Class frmFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Voucher type; AgregarComplementoComercioExterior adds the Propietario list only when this is
    ''' "T".
    ''' </summary>
    Public TipoComprobante33 As String
    ''' <summary>
    ''' Its Text is the invoice id that selects the complement header row.
    ''' </summary>
    Friend WithEvents txtidFactura As Telerik.WinControls.UI.RadTextBox

#Region "Complemento Comercio Exterior"


    ''' <summary>
    ''' Loads everything before touching the file, so a database error in any section shows a
    ''' message and leaves the XML unchanged. Each section uses its own connection, and Exit Sub in
    ''' a Catch ends the whole method after its Finally has run.
    ''' </summary>
    Private Sub AgregarComplementoComercioExterior(vArchivoXML As String)

        ' Stays 0 when the header query returns no rows, so the later child queries then look up
        ' complement id 0.
        Dim idComplemento As Integer
        ' Version is fixed here; every other property is filled only from the database rows read
        ' below.
        Dim miCCE As New Welrotec.CFDI.V33.ComercioExterior
        miCCE.Version = "1.1"

        Using conParametros As New SqlClient.SqlConnection(StringConection)

            Try

                Using sqlComplemento As New SqlClient.SqlCommand
                    With sqlComplemento
                        .CommandType = CommandType.Text
                        .CommandText = "Select * From FacturasComplementoComercioExterior Where idFactura = @idFact"
                        ' The id goes in as text from the textbox rather than as a number.
                        .Parameters.AddWithValue("@idFact", Me.txtidFactura.Text)
                        .Connection = conParametros
                        .Connection.Open()
                        Using lectorComplemento As SqlClient.SqlDataReader = .ExecuteReader
                            ' With no header row the object keeps only its version, yet the method
                            ' still goes on to write it into the file.
                            If lectorComplemento.HasRows = True Then
                                While lectorComplemento.Read
                                    ' If several header rows match, each pass overwrites the same
                                    ' object, so the last row's values and id win.
                                    idComplemento = lectorComplemento("idComplementoComercioExterior")

                                    ' "00" marks an unset catalog code; setting the Specified flag
                                    ' to False makes XmlSerializer leave the attribute out of the
                                    ' output.
                                    If lectorComplemento("MotivoTraslado") <> "00" Then
                                        miCCE.MotivoTrasladoSpecified = True
                                        miCCE.MotivoTraslado = lectorComplemento("MotivoTraslado")
                                    Else
                                        miCCE.MotivoTrasladoSpecified = False
                                    End If
                                    ' The operation type is the same fixed enum member for every
                                    ' invoice, whatever the row holds.
                                    miCCE.TipoOperacion = Welrotec.CFDI.V33.c_TipoOperacion.Item2
                                    If lectorComplemento("ClaveDePedimento") <> "00" Then
                                        miCCE.ClaveDePedimentoSpecified = True
                                        miCCE.ClaveDePedimento = lectorComplemento("ClaveDePedimento")
                                    Else
                                        miCCE.ClaveDePedimentoSpecified = False
                                    End If

                                    ' Numeric optional fields use -1 as their "not set" value,
                                    ' while text codes use "00".
                                    If lectorComplemento("CertificadoOrigen") <> -1 Then
                                        miCCE.CertificadoOrigenSpecified = True
                                        miCCE.CertificadoOrigen = lectorComplemento("CertificadoOrigen")
                                    Else
                                        miCCE.CertificadoOrigenSpecified = False
                                    End If
                                    ' Empty text means the attribute is left unassigned, and the
                                    ' serializer then drops it.
                                    If lectorComplemento("NumCertificadoOrigen") <> "" Then
                                        miCCE.NumCertificadoOrigen = lectorComplemento("NumCertificadoOrigen")
                                    End If
                                    If lectorComplemento("NumeroExportadorConfiable") <> "" Then
                                        miCCE.NumeroExportadorConfiable = lectorComplemento("NumeroExportadorConfiable")
                                    End If
                                    If lectorComplemento("Incoterm") <> "00" Then
                                        miCCE.IncotermSpecified = True
                                        miCCE.Incoterm = lectorComplemento("Incoterm")
                                    Else
                                        miCCE.IncotermSpecified = False
                                    End If
                                    If lectorComplemento("Subdivision") <> -1 Then
                                        miCCE.SubdivisionSpecified = True
                                        miCCE.Subdivision = lectorComplemento("Subdivision")
                                    Else
                                        miCCE.SubdivisionSpecified = False
                                    End If
                                    If lectorComplemento("Observaciones") <> "" Then
                                        miCCE.Observaciones = lectorComplemento("Observaciones")
                                    End If

                                    ' Amounts of zero or less are treated as absent. A positive
                                    ' one goes through Format as a string, so a rate of 19.5
                                    ' becomes "19.500000".
                                    If CDbl(lectorComplemento("TipoCambioUSD")) > 0 Then
                                        miCCE.TipoCambioUSDSpecified = True
                                        miCCE.TipoCambioUSD = Format(CDbl(lectorComplemento("TipoCambioUSD")), "0.000000")
                                    Else
                                        miCCE.TipoCambioUSDSpecified = False
                                    End If
                                    If CDbl(lectorComplemento("TotalUSD")) > 0 Then
                                        miCCE.TotalUSDSpecified = True
                                        ' Two decimals here, so a total of 1234.5 is written as
                                        ' "1234.50".
                                        miCCE.TotalUSD = Format(CDbl(lectorComplemento("TotalUSD")), "0.00")
                                    Else
                                        miCCE.TotalUSDSpecified = False
                                    End If

                                    'Receptor
                                    Dim miReceptorCCE As New Welrotec.CFDI.V33.ComercioExteriorReceptor
                                    Dim miDomicilioReceptorCCE As New Welrotec.CFDI.V33.ComercioExteriorReceptorDomicilio
                                    ' Receptor address fields are copied unconditionally, and only
                                    ' Estado is trimmed of padding.
                                    miDomicilioReceptorCCE.Calle = lectorComplemento("CalleReceptor")
                                    miDomicilioReceptorCCE.Pais = lectorComplemento("PaisReceptor")
                                    miDomicilioReceptorCCE.Estado = lectorComplemento("EstadoReceptor").ToString.Trim
                                    miDomicilioReceptorCCE.CodigoPostal = lectorComplemento("CodigoPostalreceptor")

                                    miReceptorCCE.Domicilio = miDomicilioReceptorCCE
                                    miCCE.Receptor = miReceptorCCE

                                    'Emisor
                                    Dim miEmisorCCE As New Welrotec.CFDI.V33.ComercioExteriorEmisor
                                    ' The issuer's CURP and street number come from the company
                                    ' settings, not from the complement row.
                                    If DatosEmpresa.CURP <> "" Then miEmisorCCE.Curp = DatosEmpresa.CURP
                                    Dim miDomicilioEmisorCCE As New Welrotec.CFDI.V33.ComercioExteriorEmisorDomicilio
                                    miDomicilioEmisorCCE.Calle = DatosEmpresa.Calle

                                    If DatosEmpresa.NumeroExterior <> "" Then
                                        miDomicilioEmisorCCE.NumeroExterior = DatosEmpresa.NumeroExterior
                                    End If
                                    ' Municipio, Colonia and Localidad codes come from the row;
                                    ' each one's Specified flag is set only when the code is
                                    ' non-empty.
                                    If lectorComplemento("ClaveMunicipioEmisor") <> "" Then
                                        miDomicilioEmisorCCE.Municipio = lectorComplemento("ClaveMunicipioEmisor")
                                        miDomicilioEmisorCCE.MunicipioSpecified = True
                                    End If
                                    If lectorComplemento("ClaveColoniaEmisor") <> "" Then
                                        miDomicilioEmisorCCE.Colonia = lectorComplemento("ClaveColoniaEmisor")
                                        miDomicilioEmisorCCE.ColoniaSpecified = True
                                    End If
                                    If lectorComplemento("ClaveLocalidadEmisor") <> "" Then
                                        miDomicilioEmisorCCE.Localidad = lectorComplemento("ClaveLocalidadEmisor")
                                        miDomicilioEmisorCCE.LocalidadSpecified = True
                                    End If
                                    ' State and country keys are trimmed, so padded values from
                                    ' the settings do not reach the attribute.
                                    miDomicilioEmisorCCE.Estado = DatosEmpresa.ClaveEstado.Trim
                                    miDomicilioEmisorCCE.Pais = DatosEmpresa.ClavePais.ToString.Trim
                                    miDomicilioEmisorCCE.CodigoPostal = DatosEmpresa.CodigoPostal
                                    miEmisorCCE.Domicilio = miDomicilioEmisorCCE

                                    miCCE.Emisor = miEmisorCCE

                                End While
                            End If
                        End Using
                    End With
                End Using

            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit Sub
            Finally
                ' Runs on the error path too, before Exit Sub leaves the method.
                If conParametros.State = ConnectionState.Open Then conParametros.Close()
            End Try
        End Using

        ' The owner list is queried only for "T" vouchers, and other types never get a Propietario
        ' element.
        If Me.TipoComprobante33 = "T" Then

            Using conProp As New SqlClient.SqlConnection(StringConection)
                Try

                    Using sqlProp As New SqlClient.SqlCommand
                        With sqlProp
                            .CommandType = CommandType.Text
                            .CommandText = "Select * From FacturasComplementoComercioExteriorPropietario Where idComplementoComercioExterior = @idComplemento"
                            .Parameters.AddWithValue("@idComplemento", idComplemento)
                            .Connection = conProp
                            .Connection.Open()
                            Using lectorProp As SqlClient.SqlDataReader = .ExecuteReader
                                If lectorProp.HasRows = True Then
                                    ' The list is created only when rows exist, so with no owners
                                    ' Propietario stays Nothing and is omitted.
                                    Dim listaPropietario As New List(Of Welrotec.CFDI.V33.ComercioExteriorPropietario)
                                    While lectorProp.Read
                                        Dim misPropietarios As New Welrotec.CFDI.V33.ComercioExteriorPropietario
                                        ' One Propietario per row, holding its tax id number and
                                        ' its fiscal residence.
                                        misPropietarios.NumRegIdTrib = lectorProp("NumRegIdTribPropietario")

                                        misPropietarios.ResidenciaFiscal = lectorProp("ResidenciaFiscalPropietario")
                                        listaPropietario.Add(misPropietarios)
                                    End While
                                    miCCE.Propietario = listaPropietario.ToArray
                                End If
                            End Using
                        End With
                    End Using

                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Exit Sub
                Finally
                    If conProp.State = ConnectionState.Open Then conProp.Close()
                End Try
            End Using

        End If

        'Destinatario
        'disponible a partir de la versión 1.1
        Using conDest As New SqlClient.SqlConnection(StringConection)
            ' Recipients are keyed by the complement id taken from the last header row read.
            Try
                Using sqlDest As New SqlClient.SqlCommand
                    With sqlDest
                        .CommandType = CommandType.Text
                        .CommandText = "Select * From FacturasComplementoComercioExteriorDestinatario Where idComplementoComercioExterior = @idComplemento"
                        .Parameters.AddWithValue("@idComplemento", idComplemento)
                        .Connection = conDest
                        .Connection.Open()
                        Using lectorDest As SqlClient.SqlDataReader = .ExecuteReader
                            If lectorDest.HasRows = True Then
                                Dim listaDestinatario As New List(Of Welrotec.CFDI.V33.ComercioExteriorDestinatario)
                                While lectorDest.Read
                                    Dim miDestin As New Welrotec.CFDI.V33.ComercioExteriorDestinatario
                                    miDestin.NumRegIdTrib = lectorDest("NumRegIdTribDestinatario")
                                    ' The value is read from the column NombreDestintario, spelled
                                    ' exactly as it appears.
                                    miDestin.Nombre = lectorDest("NombreDestintario")

                                    'Domicilio destinatario   
                                    Dim ListadomcDest As New List(Of Welrotec.CFDI.V33.ComercioExteriorDestinatarioDomicilio)
                                    ' Each recipient row yields exactly one address, wrapped in a
                                    ' one-element array because Domicilio is an array.
                                    Dim miDomicilioDest As New Welrotec.CFDI.V33.ComercioExteriorDestinatarioDomicilio
                                    miDomicilioDest.Calle = lectorDest("CalleDestinatario")
                                    miDomicilioDest.Pais = lectorDest("PaisDestinatario")
                                    miDomicilioDest.Estado = lectorDest("EstadoDestinatario").ToString.Trim
                                    miDomicilioDest.CodigoPostal = lectorDest("CodigoPostalDestinatario")

                                    ListadomcDest.Add(miDomicilioDest)

                                    miDestin.Domicilio = ListadomcDest.ToArray

                                    listaDestinatario.Add(miDestin)
                                End While
                                ' Without recipient rows Destinatario stays Nothing, so no
                                ' Destinatario element is written.
                                miCCE.Destinatario = listaDestinatario.ToArray
                            End If
                        End Using
                    End With
                End Using

            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit Sub
            Finally
                If conDest.State = ConnectionState.Open Then conDest.Close()
            End Try
        End Using

        ' This connection string is qualified through ModuleGenerales, unlike the unqualified
        ' StringConection used above.
        Using conMer As New System.Data.SqlClient.SqlConnection(ModuleGenerales.StringConection)

            'Mercancias
            'disponible a partir de la versión 1.1
            Try
                Using sqlMercan As New SqlClient.SqlCommand
                    With sqlMercan
                        .CommandType = CommandType.Text
                        .CommandText = "Select * From FacturasComplementoComercioExteriorMercancias Where idComplementoComercioExterior = @idComplemento"
                        .Parameters.AddWithValue("@idComplemento", idComplemento)
                        .Connection = conMer
                        .Connection.Open()
                        Using lectorMercan As SqlClient.SqlDataReader = .ExecuteReader
                            If lectorMercan.HasRows = True Then
                                Dim listaMercancia As New List(Of Welrotec.CFDI.V33.ComercioExteriorMercancia)
                                While lectorMercan.Read
                                    Dim miMercancia As New Welrotec.CFDI.V33.ComercioExteriorMercancia
                                    ' NoIdentificacion and ValorDolares are copied for every goods
                                    ' row; the remaining fields are optional.
                                    miMercancia.NoIdentificacion = lectorMercan("NoIdentificacion")
                                    If lectorMercan("FraccionArancelaria") <> "" Then
                                        miMercancia.FraccionArancelaria = lectorMercan("FraccionArancelaria")
                                    End If
                                    If CDbl(lectorMercan("CantidadAduana")) > 0 Then
                                        ' Quantity is written with three decimals, so 12.5 becomes
                                        ' "12.500".
                                        miMercancia.CantidadAduana = Format(CDbl(lectorMercan("CantidadAduana")), "0.000")
                                        miMercancia.CantidadAduanaSpecified = True
                                    Else
                                        miMercancia.CantidadAduanaSpecified = False
                                    End If
                                    If lectorMercan("UnidadAduana") <> "00" Then
                                        ' The stored unit code is turned into a c_UnidadAduana
                                        ' enum value by the generic GetCode helper; "00" means no
                                        ' unit.
                                        miMercancia.UnidadAduana = GetCode(Of Welrotec.CFDI.V33.c_UnidadAduana)(lectorMercan("UnidadAduana"))
                                        miMercancia.UnidadAduanaSpecified = True
                                    Else
                                        miMercancia.UnidadAduanaSpecified = False
                                    End If
                                    If CDbl(lectorMercan("ValorUnitarioAduana")) > 0 Then
                                        ' Unit customs value uses two decimals, so 3.456 is
                                        ' written as "3.46".
                                        miMercancia.ValorUnitarioAduana = Format(CDbl(lectorMercan("ValorUnitarioAduana")), "0.00")
                                        miMercancia.ValorUnitarioAduanaSpecified = True
                                    Else
                                        miMercancia.ValorUnitarioAduanaSpecified = False
                                    End If
                                    ' Always assigned, so a zero or negative value is still
                                    ' written with two decimals, e.g. 0 as "0.00".
                                    miMercancia.ValorDolares = Format(CDbl(lectorMercan("ValorDolares")), "0.00")
                                    listaMercancia.Add(miMercancia)
                                End While
                                miCCE.Mercancias = listaMercancia.ToArray
                            End If
                        End Using
                    End With
                End Using

            Catch ex As Exception

                MessageBox.Show(ex.Message)
                Exit Sub
            Finally
                If conMer.State = ConnectionState.Open Then conMer.Close()
            End Try
        End Using

        ' The complement container is removed and then added back before loading the file, so the
        ' cfdi:Complemento node is in place for the append below.
        QuitarComplemento(vArchivoXML)

        AgregarComplemento(vArchivoXML)

        Dim NodoComerc As XmlNode
        Dim docCFDI As XmlDocument
        Try
            NodoComerc = serializarComercioExterior(miCCE)
            docCFDI = New XmlDocument
            docCFDI.Load(vArchivoXML)
            ' If no cfdi:Complemento element exists, the indexer returns Nothing and AppendChild
            ' throws into the Catch, so the file is not saved.
            Dim CFDINode As XmlNode = docCFDI.GetElementsByTagName("cfdi:Complemento")(0)
            ' ImportNode is required because the node belongs to the serializer's own XmlDocument;
            ' appending it directly would throw, since nodes cannot cross documents.
            CFDINode.AppendChild(docCFDI.ImportNode(NodoComerc, True))
            ' Overwrites the same file path the CFDI was loaded from.
            docCFDI.Save(vArchivoXML)

        Catch ex As Exception
            ' Unlike the database sections, this Catch is the end of the method, so showing the
            ' message is the only handling.
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Serializes the complement into a separate XmlDocument through a navigator writer and returns
    ''' a node from it, which the caller imports into the CFDI document.
    ''' </summary>
    Private Function serializarComercioExterior(fact As Welrotec.CFDI.V33.ComercioExterior) As XmlNode

        Dim xmlns As New XmlSerializerNamespaces
        ' Registering these prefixes makes the serializer emit cce11: and xsi: qualified names
        ' instead of generated ones.
        xmlns.Add("cce11", "http://www.sat.gob.mx/ComercioExterior11")
        xmlns.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")

        ' The serializer is built from the runtime type of the object passed in.
        Dim ser As New XmlSerializer(fact.GetType)
        Dim myDoc As New XmlDocument
        'creamos el navegador
        Dim nav = myDoc.CreateNavigator()
        'Abrimos un writer para escribir desde el inicio del documento
        Using writer = nav.AppendChild()
            writer.WriteStartDocument()
            ' Serializing into the navigator's writer builds nodes straight in myDoc, with no text
            ' round trip.
            ser.Serialize(writer, fact, xmlns)
            ' escribimos el cierre del documento aunque 
            ' en este caso es innecesario porque no habrá
            ' más nodos
            writer.WriteEndDocument()
            ' Cerramos el writer
            writer.Flush()
        End Using
        ' The first child of myDoc is what the caller appends under cfdi:Complemento.
        Return myDoc.FirstChild
    End Function
#End Region

    ''' <summary>
    ''' Returns the complement id for an invoice. A missing row gives Nothing from ExecuteScalar,
    ''' which VB converts to 0, and any exception also yields 0. So 0 means either "no data" or
    ''' "lookup failed".
    ''' </summary>
    Private Function TieneDatosComercioExterior(ByVal id As String) As Integer
        Using conParam As New SqlClient.SqlConnection(StringConection)
            Try
                Using sqlParam As New SqlClient.SqlCommand
                    With sqlParam
                        Dim idComplemento As Integer
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT idComplementoComercioExterior  FROM FacturasComplementoComercioExterior Where idFactura = @idFact"
                        .Parameters.AddWithValue("@idFact", id)
                        .Connection = conParam
                        ' The connection is new here, so it is always Closed and this check always
                        ' opens it.
                        If .Connection.State = ConnectionState.Closed Then
                            .Connection.Open()
                        End If
                        ' With several matching rows ExecuteScalar returns only the first row's
                        ' first column.
                        idComplemento = .ExecuteScalar
                        Return idComplemento
                    End With
                End Using
            Catch ex As Exception
                Return 0
            Finally
                If conParam.State = ConnectionState.Open Then conParam.Close()
            End Try
        End Using
    End Function
    ''' <summary>
    ''' Sums idFacturaComisionista over the invoice's rows. ISNULL makes the result 0 when the
    ''' invoice has no rows, and any other value means at least one row exists.
    ''' </summary>
    Private Function fnAsignadaComisionista(ByVal idfactura As String) As Integer
        Using con3 As New SqlClient.SqlConnection(StringConection)
            ' The connection is opened outside the Try, so an error while opening propagates to
            ' the caller.
            con3.Open()
            Using sqlcm3 As SqlClient.SqlCommand = con3.CreateCommand
                Dim strcm3 As String = ""
                sqlcm3.Connection = con3
                Try
                    sqlcm3.CommandText = "SELECT isnull(sum(idFacturaComisionista),0) FROM FacturaComisionista where idfactura = @idfactura"
                    sqlcm3.Parameters.AddWithValue("@idfactura", idfactura)
                    ' If the query throws, the empty Catch swallows it and the function ends
                    ' without a Return, so VB returns the default value 0.
                    Return sqlcm3.ExecuteScalar
                Catch ex As Exception
                Finally
                    ' Closes the connection before Using disposes it, on both the normal and the
                    ' error path.
                    If con3.State = ConnectionState.Open Then con3.Close()
                End Try

            End Using
        End Using

    End Function

End Class
