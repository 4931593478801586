Imports System.Data.SqlClient
Imports System.Xml
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Module members of the invoice variants (customs, restaurant, construction, bulk and GAS
''' invoices): the print formats chosen in the configuration.
''' </summary>
Partial Module ModuleGenerales

    ''' <summary>
    ''' The report class named by a configuration value (such as "crFactura2017_Rojo"); when the
    ''' value names no report of the program, the standard one.
    ''' </summary>
    Private Function fnReporteFormato(ByVal Nombre As String, ByVal Estandar As Type) As ReportDocument
        Dim vTipo As Type = If(String.IsNullOrEmpty(Nombre), Nothing, Type.GetType("jalviTo." & Nombre.Trim, False, True))
        If vTipo Is Nothing OrElse Not GetType(ReportDocument).IsAssignableFrom(vTipo) Then vTipo = Estandar
        Return CType(Activator.CreateInstance(vTipo), ReportDocument)
    End Function

    ''' <summary>The CFDI invoice report chosen in the configuration (idFormatoCFDi).</summary>
    Public Function FormatoCFDi() As ReportDocument
        Return fnReporteFormato(ContaConfiguracion.idFormatoCFDi, GetType(crFactura2017_Azul))
    End Function

    ''' <summary>The sales note report (idFormatoNotaVenta) for documents that are not CFDI.</summary>
    Public Function FormatoNotaVenta() As ReportDocument
        Return fnReporteFormato(ContaConfiguracion.idFormatoNotaVenta, GetType(crNotaVenta))
    End Function

    ''' <summary>The construction estimate report (idFormatoEstimaciones).</summary>
    Public Function FormatoEstimaciones() As ReportDocument
        Return fnReporteFormato(ContaConfiguracion.idFormatoEstimaciones, GetType(crFactura2017_Azul))
    End Function

    ''' <summary>The invoice whose XML file is this path (Facturas.RutaXML); 0 when none.</summary>
    Public Function fnidFacturaPorXML(ByVal ArchivoXML As String) As Integer
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT TOP 1 idFactura FROM Facturas WHERE RutaXML = @RutaXML ORDER BY idFactura DESC", cn)
                cmd.Parameters.AddWithValue("@RutaXML", ArchivoXML)
                cn.Open()
                Return CInt(Val(CStr(If(cmd.ExecuteScalar(), 0))))
            End Using
        End Using
    End Function

    ''' <summary>
    ''' The client's data in 33 slots, read through SPBuscarClienteXID, in the order the invoice
    ''' screens read them (3 name, 4 RFC, 20 price list, 21 balance, 22 credit limit, 23 discount,
    ''' 25 country key, 26 foreign tax id, 30 CFDI use); every slot is "" when the client is not found.
    ''' </summary>
    Public Function fnLeerDatosCliente33(ByVal idCli As String) As String()
        Dim arrCte(32) As String
        For j As Integer = 0 To 32
            arrCte(j) = ""
        Next
        Dim vCampos() As String = {"idCliente", "idEmpresa", "CodigoCliente", "Nombre", "RFC", "Calle", "NumeroExterior", "NumeroInterior", "Colonia", "Localidad", "Referencia", "Municipio", "Estado", "Pais", "CodigoPostal", "Contacto", "Telefonos", "email", "PaginaWeb", "DiasCredito", "isMayorista", "Saldo", "LimiteCredito", "PorcentajeDescuento", "ClaveEstado", "ClavePais", "NumRegIdTrib", "idFormaPago", "idMetodoPago", "idCondicionesPago", "usoCFDi", "idComisionista", "idCanal"}
        Using conn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SPBuscarClienteXID", conn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.AddWithValue("@idCli", idCli)
                conn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader
                    If dr.Read() Then
                        For i As Integer = 0 To dr.FieldCount - 1
                            Dim j As Integer = Array.FindIndex(vCampos, Function(c) String.Equals(c, dr.GetName(i), StringComparison.OrdinalIgnoreCase))
                            If j >= 0 Then arrCte(j) = CStr(If(IsDBNull(dr(i)), "", dr(i)))
                        Next
                    End If
                End Using
            End Using
        End Using
        Return arrCte
    End Function

    ''' <summary>
    ''' The product's data in 61 slots, by id or, when idProd is not a number, by identifier, in
    ''' the order the invoice screens read them (0 id, 2 identifier, 3 name, 4 price, 7 unit,
    ''' 8 wholesale price, 10 IEPS, 11 applies VAT, 12 model, 13-15 prices 3-5, 16 controls stock,
    ''' 20 has package, 21 series, 22 IEPS %, 23 lots, 24 ClaveProdServ, 25 discount %, 26 exempt,
    ''' 28 purchase price, 29-43 prices 6-20, 48 pedimento); every slot is "" when it is not found.
    ''' </summary>
    Public Function fnLeerDatosProducto33(ByVal idProd As String) As String()
        Dim arrProd(60) As String
        For j As Integer = 0 To 60
            arrProd(j) = ""
        Next
        Dim vFiltro As String = If(IsNumeric(idProd), "P.idProducto = @idProd", "P.Identificador = @idProd")
        Using conn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand
                cmd.CommandText = "Select idProducto,P.idEmpresa,Identificador,Producto,isnull(Precio,0) as Precio,isnull(PrecioMayorista,0) as PrecioMayorista,isnull(P.Precio3,0) as Precio3,isnull(P.Precio4,0) as Precio4,isnull(P.Precio5,0) as Precio5,idTipoProducto,P.idUnidadMedida ,isnull(UM.CLaveUnidadMedida,'') + '|' + isnull(UM.UnidadMedida,'') as UnidadMedida ,isnull(Existencia,0) as Existencia, " _
                    & "isnull(IEPS,0) as IEPS, CASE WHEN AplicaIVA < 0 THEN 0 ELSE AplicaIva END as AplicaIVA, isnull(Modelo,'') as Modelo, " _
                    & "dbo.fnControlInventario(P.idProducto) as ControlaInventario, isnull(P.Maximo,0) as Maximo, isnull(P.Minimo,0) as Minimo, " _
                    & "dbo.fnPorImporte(P.idProducto) as PorImporte, dbo.fnProductoTienePaquete(idProducto) as TienePaquete, dbo.fnProductoTieneSerie(idProducto) as TieneSerie, " _
                    & "isnull(P.PorcientoIEPS,0) as PorcientoIEPS, dbo.fnProductoTieneLote(idProducto) as TieneLote, isnull(P.ClaveProdServ,'') as ClaveProdServ, " _
                    & "isnull(P.PorcentajeDescuento,0) as PorcentajeDescuento, CASE WHEN AplicaIVA < 0 THEN 1 ELSE 0 END as Exento, isnull(UM.Estatus,'I') as EstatusUM, " _
                    & "isnull(P.PrecioCompra,0) as PrecioCompra, isnull(P.Precio6,0) as Precio6,isnull(P.Precio7,0) as Precio7,isnull(P.Precio8,0) as Precio8,isnull(P.Precio9,0) as Precio9, isnull(P.Precio10,0) as Precio10," _
                    & "isnull(P.Precio11,0) as Precio11,isnull(P.Precio12,0) as Precio12,isnull(P.Precio13,0) as Precio13, isnull(P.Precio14,0) as Precio14,isnull(P.Precio15,0) as Precio15,isnull(P.Precio16,0) as Precio16," _
                    & "isnull(P.Precio17,0) as Precio17, isnull(P.Precio18,0) as Precio18,isnull(P.Precio19,0) as Precio19,isnull(P.Precio20,0) as Precio20, isNull(P.Pedimento,'') as Pedimento " _
                    & " FROM Productos P Left outer join UnidadMedida UM On P.idUnidadMedida = UM.idUnidadMedida WHERE " & vFiltro & " and P.idEmpresa = @idEmpresa and isNull(P.Estatus,'A') = 'A'"
                cmd.Parameters.AddWithValue("@idProd", If(IsNumeric(idProd), CObj(CInt(idProd)), CObj(idProd)))
                cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                cmd.Connection = conn
                conn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader
                    If dr.Read() Then
                        Dim vCampos() As String = {"idProducto", "idEmpresa", "Identificador", "Producto", "Precio", "idTipoProducto", "idUnidadMedida", "UnidadMedida", "PrecioMayorista", "Existencia", "IEPS", "AplicaIVA", "Modelo", "Precio3", "Precio4", "Precio5", "ControlaInventario", "Maximo", "Minimo", "PorImporte", "TienePaquete", "TieneSerie", "PorcientoIEPS", "TieneLote", "ClaveProdServ", "PorcentajeDescuento", "Exento", "EstatusUM", "PrecioCompra"}
                        For j As Integer = 0 To vCampos.Length - 1
                            arrProd(j) = If(IsDBNull(dr(vCampos(j))), "", CStr(dr(vCampos(j))))
                        Next
                        For k As Integer = 6 To 20
                            arrProd(23 + k) = If(IsDBNull(dr("Precio" & k)), "", CStr(dr("Precio" & k)))
                        Next
                        arrProd(48) = If(IsDBNull(dr("Pedimento")), "", CStr(dr("Pedimento")))
                    End If
                End Using
            End Using
        End Using
        Return arrProd
    End Function

    ''' <summary>
    ''' The price of a product for a client's price list (isMayorista): 0 Precio, 1 Mayorista,
    ''' 2-4 Precio3-5, 5-19 Precio6-20.
    ''' </summary>
    Public Function fnPrecioLista33(ByVal arrProd() As String, ByVal ListaPrecios As String) As Double
        Dim vLista As Integer = CInt(Val(ListaPrecios))
        Select Case vLista
            Case 1 : Return Val(arrProd(8))
            Case 2 To 4 : Return Val(arrProd(11 + vLista))
            Case 5 To 19 : Return Val(arrProd(24 + vLista))
            Case Else : Return Val(arrProd(4))
        End Select
    End Function

    ''' <summary>The CFDI 3.3 voucher type letter (I, E, T, P) of a document type, from TipoDocumento.TipoComprobante.</summary>
    Public Function fnTipoComprobanteDocumento33(ByVal idTipoDocumento As Object) As String
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT isnull(TipoComprobante,'') FROM TipoDocumento WHERE idTipoDocumento = @idTipoDocumento", cn)
                cmd.Parameters.AddWithValue("@idTipoDocumento", Val(idTipoDocumento))
                cn.Open()
                Select Case LCase(CStr(If(cmd.ExecuteScalar(), ""))).Trim
                    Case "egreso", "e" : Return "E"
                    Case "traslado", "t" : Return "T"
                    Case "pago", "pagos", "p" : Return "P"
                    Case Else : Return "I"
                End Select
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Saves a new invoice in one transaction: the header through SPInsertFactura (its parameters
    ''' by name, without the @), one FacturasDetalle row per line (columns by name), the related
    ''' CFDIs, and the document type's last folio in EmpresaFolios. Returns the new idFactura; the
    ''' folio used is set in Encabezado("Folio").
    ''' </summary>
    Public Function fnGuardarFacturaVar(ByVal Encabezado As Dictionary(Of String, Object), ByVal Detalles As List(Of Dictionary(Of String, Object)), ByVal Relacionados() As TDatosCFDiRelacionados) As Integer
        Dim vSerie As String = CStr(If(Encabezado("Serie"), ""))
        Dim vFolio As Integer = 0
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using cmd As New SqlCommand("SELECT ISNULL((SELECT MAX(ISNULL(UltimoFolioUsado, ISNULL(FolioInicial,1) - 1)) FROM EmpresaFolios WHERE idEmpresa = @idEmpresa and idTipoDocumento = @idTipoDocumento and isnull(Serie,'') = @Serie and isnull(Estatus,'A') = 'A'), (SELECT ISNULL(MAX(Folio),0) FROM Facturas WHERE idEmpresa = @idEmpresa and idTipoDocumento = @idTipoDocumento and isnull(Serie,'') = @Serie))", cn)
                cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                cmd.Parameters.AddWithValue("@idTipoDocumento", Encabezado("idTipoDocumento"))
                cmd.Parameters.AddWithValue("@Serie", vSerie)
                vFolio = CInt(Val(CStr(If(cmd.ExecuteScalar(), 0)))) + 1
            End Using
            Encabezado("Folio") = vFolio
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                Dim idFactura As Integer
                Using cmd As New SqlCommand("SPInsertFactura", cn, tr)
                    cmd.CommandType = CommandType.StoredProcedure
                    For Each p As KeyValuePair(Of String, Object) In Encabezado
                        cmd.Parameters.AddWithValue("@" & p.Key, If(p.Value, DBNull.Value))
                    Next
                    Dim pId As New SqlParameter("@idFactura", SqlDbType.Int)
                    pId.Direction = ParameterDirection.Output
                    cmd.Parameters.Add(pId)
                    cmd.ExecuteNonQuery()
                    idFactura = CInt(pId.Value)
                End Using
                For Each d As Dictionary(Of String, Object) In Detalles
                    Dim vColumnas As New List(Of String)(d.Keys)
                    Using cmd As New SqlCommand("INSERT INTO FacturasDetalle (idFactura," & String.Join(",", vColumnas) & ") VALUES (@idFactura,@" & String.Join(",@", vColumnas) & ")", cn, tr)
                        cmd.Parameters.AddWithValue("@idFactura", idFactura)
                        For Each c As String In vColumnas
                            cmd.Parameters.AddWithValue("@" & c, If(d(c), DBNull.Value))
                        Next
                        cmd.ExecuteNonQuery()
                    End Using
                Next
                For Each r As TDatosCFDiRelacionados In If(Relacionados, New TDatosCFDiRelacionados() {})
                    Using cmd As New SqlCommand("INSERT INTO FacturasCFDiRelacionados (idFactura, idFacturaRelacionada, Folio, UUID) VALUES (@idFactura, @idFacturaRelacionada, @Folio, @UUID)", cn, tr)
                        cmd.Parameters.AddWithValue("@idFactura", idFactura)
                        cmd.Parameters.AddWithValue("@idFacturaRelacionada", CInt(Val(r.idFacturaRelacionada)))
                        cmd.Parameters.AddWithValue("@Folio", If(r.Folio, ""))
                        cmd.Parameters.AddWithValue("@UUID", If(r.UUID, ""))
                        cmd.ExecuteNonQuery()
                    End Using
                Next
                Using cmd As New SqlCommand("UPDATE EmpresaFolios SET UltimoFolioUsado = @Folio WHERE idEmpresa = @idEmpresa and idTipoDocumento = @idTipoDocumento and isnull(Serie,'') = @Serie and isnull(Estatus,'A') = 'A'", cn, tr)
                    cmd.Parameters.AddWithValue("@Folio", vFolio)
                    cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                    cmd.Parameters.AddWithValue("@idTipoDocumento", Encabezado("idTipoDocumento"))
                    cmd.Parameters.AddWithValue("@Serie", vSerie)
                    cmd.ExecuteNonQuery()
                End Using
                tr.Commit()
                Return idFactura
            Catch ex As Exception
                tr.Rollback()
                Throw
            End Try
        End Using
    End Function

    ''' <summary>
    ''' The header values every invoice variant passes to SPInsertFactura: company, certificate,
    ''' dates, user, currency and empty seals; the screen adds the document's own values.
    ''' </summary>
    Public Function fnEncabezadoFacturaVar(ByVal idTipoDocumento As Object, ByVal idCliente As Object, ByVal Serie As String, ByVal Fecha As Date, ByVal TipoComprobante33 As String) As Dictionary(Of String, Object)
        Dim d As New Dictionary(Of String, Object)
        d("idEmpresa") = DatosEmpresa.idEmpresa
        d("idTipoDocumento") = idTipoDocumento
        d("idCliente") = idCliente
        d("Serie") = If(Serie, "")
        d("Fecha") = Fecha
        d("FechaSAT") = Now
        d("SerieCertificado") = DatosEmpresaCertificado.Serie
        d("Certificado") = DatosEmpresaCertificado.Certificado
        d("CadenaOriginal") = ""
        d("SelloDigital") = ""
        d("Estatus") = "A"
        d("RutaXML") = ""
        d("idUsuario") = idUsuario
        d("LlavePrivada") = DatosEmpresaCertificado.LlavePrivada
        d("RutaCertificado") = DatosEmpresaCertificado.RutaCertificado
        d("TipoComprobante") = TipoComprobante33
        Return d
    End Function

    ''' <summary>An amount shown with currency format ("$1,234.50") as a number.</summary>
    Public Function fnImporteVar(ByVal Texto As Object) As Double
        Return Val(CStr(If(Texto, "")).Replace("$", "").Replace(",", "").Trim)
    End Function

    ''' <summary>Stores the path of the invoice's XML file (Facturas.RutaXML).</summary>
    Public Sub fnGuardarRutaXMLVar(ByVal idFactura As Object, ByVal RutaXML As String)
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("UPDATE Facturas SET RutaXML = @RutaXML WHERE idFactura = @idFactura", cn)
                cmd.Parameters.AddWithValue("@RutaXML", RutaXML)
                cmd.Parameters.AddWithValue("@idFactura", CInt(Val(idFactura)))
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Cancels a stamped invoice before the SAT as the customs screen does: asks its status, refuses
    ''' when it is not cancelable, already in process or rejected, sends the cancellation and keeps
    ''' the acknowledgement. True when the invoice may be marked cancelled in the database; an
    ''' invoice with no UUID needs no SAT step.
    ''' </summary>
    Public Function fnCancelarCFDiVar(ByVal idFactura As String, ByVal rfcReceptor As String, ByVal Total As String, ByVal UUID As String, ByVal RutaXML As String, ByVal Fecha As String) As Boolean
        If UUID = "" Then Return True
        Dim sAcuse As XmlDocument = ServiceCall(DatosEmpresa.RFC, rfcReceptor, Total.Replace("$", "").Replace(",", ""), UUID)
        Dim ns As New XmlNamespaceManager(sAcuse.NameTable)
        ns.AddNamespace("a", "http://schemas.datacontract.org/2004/07/Sat.Cfdi.Negocio.ConsultaCfdi.Servicio")
        Dim v = Function(n As String) As String
                    Dim x As XmlNode = sAcuse.SelectSingleNode("//a:" & n, ns)
                    Return If(x Is Nothing, "", x.InnerText)
                End Function
        If v("CodigoEstatus").StartsWith("N") Then
            ShowErrorMessage(v("CodigoEstatus"), DatosEmpresa.Nombre)
            Return False
        ElseIf v("Estado") = "Cancelado" Then
            Return True
        ElseIf v("EstatusCancelacion") = "En proceso" Or v("EstatusCancelacion") = "Solicitud rechazada" Then
            ShowErrorMessage(v("EstatusCancelacion"), DatosEmpresa.Nombre)
            Return False
        ElseIf v("EsCancelable") = "No cancelable" Then
            ShowErrorMessage("No cancelable. Revise si tiene CFDI relacionados.", DatosEmpresa.Nombre)
            Return False
        ElseIf v("EsCancelable") = "Cancelable con aceptación" Then
            If ContaConfiguracion.Premium = "0" Then
                ShowErrorMessage("Usted no tiene contratado el servicio de cancelación por aceptación.", DatosEmpresa.Nombre)
                Return False
            End If
            CancelableConAceptacion(idFactura)
        End If
        If Not CancelacionRALNEZO(rfcReceptor, UUID, RutaXML) Then Return False
        AcuseCancelacionRALNEZO(Fecha, RutaXML, UUID)
        Return True
    End Function

    ''' <summary>Marks the invoice cancelled ('C') with the server's date.</summary>
    Public Sub fnCancelacionInternaVar(ByVal idFactura As Object)
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("UPDATE Facturas SET Estatus = 'C', FechaCancelacion = getdate() WHERE idFactura = @idFact", cn)
                cmd.Parameters.AddWithValue("@idFact", CInt(Val(idFactura)))
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Seals the invoice's XML file with the company's key (original string, seal, both stored in
    ''' Facturas) and stamps it through the stamping service, as the invoice screens do: the stamped
    ''' XML replaces the file, the stamp is stored and counted. Returns the UUID, "" when not stamped.
    ''' </summary>
    Public Function fnSellarYTimbrarVar(ByVal idFactura As Object, ByVal RutaXML As String) As String
        IO.File.WriteAllText(RutaAplicacion & "pkey.key.pem", DatosEmpresaCertificado.LlavePrivada)
        Dim vCadena As String = GeneraCadenaOriginal33(RutaXML, RutaAplicacion & "cadenaoriginal_3_3.xslt")
        Dim vSello As String = CrearSello33().Replace(vbLf, "")
        AplicarSello33(RutaXML, vSello)
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("UPDATE Facturas SET CadenaOriginal = @CadenaOriginal, SelloDigital = @SelloDigital WHERE idFactura = @idFactura", cn)
                cmd.Parameters.AddWithValue("@CadenaOriginal", vCadena)
                cmd.Parameters.AddWithValue("@SelloDigital", vSello)
                cmd.Parameters.AddWithValue("@idFactura", CInt(Val(idFactura)))
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
        If Not IsConnectionAvailable() Then
            ShowErrorMessage("No hay conexion a internet, reintente cuando se solucione el problema.", DatosEmpresa.Nombre)
            Return ""
        End If
        Dim idEmpresaTimbre As Integer = fnTimbreDisponible()
        If idEmpresaTimbre = 0 Then
            ShowErrorMessage("Se agotaron los timbres. " & DatosEmpresa.MensajeProveedor, DatosEmpresa.Nombre)
            Return ""
        End If
        cfdiBase = RutaXML
        Dim xml As New XmlDocument
        xml.Load(RutaXML)
        Dim res() As String = New com.talbezo.timbradodcs.FacturacionRALNEZO().TimbrarCFDI(xml.OuterXml, DatosEmpresa.RFC, "PAC_PASSWORD", "PAC_USER", 1, "1")
        If res Is Nothing OrElse res.Length < 6 OrElse res(1) = "" Then
            ShowErrorMessage(If(res Is Nothing OrElse res.Length = 0, "No se pudo timbrar.", res(0)), DatosEmpresa.Nombre)
            Return ""
        End If
        xml.LoadXml(res(0))
        xml.Save(RutaXML)
        DescuentaTimbre(DatosEmpresa.idSYBERIA)
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using cmd As New SqlCommand("UPDATE Facturas SET UUID = @UUID, SelloSat = @SelloSat, noCertificadoSAT = @noCertificadoSAT, FechaTimbrado = @FechaTimbrado, RFC_PAC = @RFC_PAC WHERE idFactura = @idFactura", cn)
                cmd.Parameters.AddWithValue("@UUID", res(1))
                cmd.Parameters.AddWithValue("@SelloSat", res(3))
                cmd.Parameters.AddWithValue("@noCertificadoSAT", res(4))
                cmd.Parameters.AddWithValue("@FechaTimbrado", res(2))
                cmd.Parameters.AddWithValue("@RFC_PAC", res(5))
                cmd.Parameters.AddWithValue("@idFactura", CInt(Val(idFactura)))
                cmd.ExecuteNonQuery()
            End Using
            Using cmd As New SqlCommand("INSERT INTO MovimientosTimbres (idEmpresaTimbre, idFactura, UUID, Estatus) VALUES (@idEmpresaTimbre, @idFactura, @UUID, 'A')", cn)
                cmd.Parameters.AddWithValue("@idEmpresaTimbre", idEmpresaTimbre)
                cmd.Parameters.AddWithValue("@idFactura", CInt(Val(idFactura)))
                cmd.Parameters.AddWithValue("@UUID", res(1))
                cmd.ExecuteNonQuery()
            End Using
        End Using
        For Each f As Form In Application.OpenForms
            If f.Name = "frmPrincipal" Then f.Text = MensajeTimbresPrincipal(DatosEmpresa.esDEMO)
        Next
        Return res(1)
    End Function

    ''' <summary>A saved invoice's header (Facturas with the client's RFC) and, in Detalle, its lines in order; Nothing when it does not exist.</summary>
    Public Function fnLeerFacturaVar(ByVal idFactura As Integer, ByRef Detalle As DataTable) As DataRow
        Dim enc As New DataTable
        Detalle = New DataTable
        Using cn As New SqlConnection(StringConection)
            Using da As New SqlDataAdapter("SELECT F.*, C.RFC FROM Facturas F LEFT JOIN Cliente C ON C.idCliente = F.idCliente WHERE F.idFactura = @id", cn)
                da.SelectCommand.Parameters.AddWithValue("@id", idFactura)
                da.Fill(enc)
            End Using
            Using da As New SqlDataAdapter("SELECT FD.*, isnull(UM.ClaveUnidadMedida,'') + '|' + isnull(UM.UnidadMedida,'') as UnidadMedida, isnull(P.ClaveProdServ,'') as ClaveProdServ FROM FacturasDetalle FD LEFT JOIN Productos P ON P.idProducto = FD.idProducto LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida WHERE FD.idFactura = @id ORDER BY FD.idFacturaDetalle", cn)
                da.SelectCommand.Parameters.AddWithValue("@id", idFactura)
                da.Fill(Detalle)
            End Using
        End Using
        Return If(enc.Rows.Count = 0, Nothing, enc.Rows(0))
    End Function

    ''' <summary>A column of a row read from the database: "" when the column is missing or null.</summary>
    Public Function fnValorVar(ByVal r As DataRow, ByVal Columna As String) As Object
        Return If(r.Table.Columns.Contains(Columna) AndAlso Not IsDBNull(r(Columna)), r(Columna), "")
    End Function

    ''' <summary>
    ''' Adds the invoice's payments (FacturasComplementoPagos) to the first cfdi:Complemento of its XML
    ''' (frmFactura33, frmFacturaAduana33). The database read swallows its errors and keeps any payments
    ''' already read. An XML failure is shown but still returns True, so False comes only from a failure
    ''' outside both inner blocks.
    ''' </summary>
    Public Function AgregarComplementoPagosVar(ByVal idFactura As String, ByVal RutaXML As String) As Boolean
        Try
            Dim pagosComplemento As New Pagos
            pagosComplemento.Version = "1.0"
            Dim listPagos As New List(Of PagosPago)

            Using cnn As New SqlClient.SqlConnection(StringConection)
                Try
                    Using cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand
                        With cmd
                            .CommandType = CommandType.Text
                            .CommandText = "SELECT idComplementoPago  ,idFactura  ,idFormaPago  ,Moneda  ,FechaPago  ,NumOperacion  ,Monto  ,isnull(TipoCambio,0) as TipoCambio  ,isnull(RfcEmisorCtaOrd,'') as  RfcEmisorCtaOrd  ,isnull(NomBancoOrdExt,'') as NomBancoOrdExt  ,isnull(CtaOrdenante,'') as CtaOrdenante  ,isnull(RfcEmisorCtaBen,'') as RfcEmisorCtaBen  ,isnull(CtaBeneficiario,'') as CtaBeneficiario  ,isnull(TipoCadenaPago,'0') as TipoCadenaPago  ,isnull(CertPago,'') as CertPago  ,isnull(CadPago,'') as CadPago  ,isnull(SelloPago,'') as SelloPago  FROM FacturasComplementoPagos " &
                             " Where idFactura = @idFactura  "

                            .Parameters.AddWithValue("@idFactura", idFactura)
                            .Connection = cnn
                            If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                            Using _SDR As SqlClient.SqlDataReader = .ExecuteReader
                                Dim pagos As PagosPago
                                Dim idComplementoPago As Integer
                                Dim FechaPago As DateTime
                                While _SDR.Read
                                    pagos = New PagosPago
                                    idComplementoPago = _SDR("idComplementoPago")
                                    FechaPago = _SDR("FechaPago")
                                    pagos.FechaPago = FechaPago
                                    pagos.FormaDePagoP = _SDR("idFormaPago")
                                    pagos.MonedaP = _SDR("Moneda")
                                    ' The query maps a null TipoCambio to 0, which means the
                                    ' attribute is omitted. Other values are rounded to two
                                    ' decimals, for example 19.3456 becomes "19.35".
                                    If CDbl(_SDR("TipoCambio")) > 0 Then
                                        pagos.TipoCambioP = Format(CDbl(_SDR("TipoCambio")), "0.00")
                                        pagos.TipoCambioPSpecified = True
                                    Else
                                        pagos.TipoCambioPSpecified = False
                                    End If
                                    pagos.Monto = Format(CDbl(_SDR("Monto")), "0.00")
                                    pagos.NumOperacion = _SDR("NumOperacion")
                                    ' The query turns nulls into empty strings, and an empty value
                                    ' leaves the optional attribute unset so it is not serialized.
                                    If _SDR("RfcEmisorCtaOrd") <> "" Then pagos.RfcEmisorCtaOrd = _SDR("RfcEmisorCtaOrd")
                                    If _SDR("NomBancoOrdExt") <> "" Then pagos.NomBancoOrdExt = _SDR("NomBancoOrdExt")
                                    If _SDR("CtaOrdenante") <> "" Then pagos.CtaOrdenante = _SDR("CtaOrdenante")
                                    If _SDR("RfcEmisorCtaBen") <> "" Then pagos.RfcEmisorCtaBen = _SDR("RfcEmisorCtaBen")
                                    If _SDR("CtaBeneficiario") <> "" Then pagos.CtaBeneficiario = _SDR("CtaBeneficiario")
                                    ' '0' is the null marker for TipoCadenaPago; the attribute is
                                    ' emitted only when another value is stored.
                                    If _SDR("TipoCadenaPago") <> "0" Then
                                        pagos.TipoCadPago = _SDR("TipoCadenaPago")
                                        pagos.TipoCadPagoSpecified = True
                                    Else
                                        pagos.TipoCadPagoSpecified = False
                                    End If
                                    If _SDR("CertPago") <> "" Then pagos.CertPago = stringToBase64ByteArray(_SDR("CertPago"))
                                    If _SDR("CadPago") <> "" Then pagos.CadPago = _SDR("CadPago")
                                    If _SDR("SelloPago") <> "" Then pagos.SelloPago = stringToBase64ByteArray(_SDR("SelloPago"))

                                    ' A second connection is needed because the outer reader still
                                    ' holds cnn open. Without MARS, a connection cannot run
                                    ' another command while a reader is open on it.
                                    Using cnnDoctoRela As New SqlClient.SqlConnection(StringConection)
                                        Using cmdDoctoRela As SqlClient.SqlCommand = New SqlClient.SqlCommand
                                            With cmdDoctoRela
                                                .CommandText = "SELECT idComplementoPagoDetalle  ,idComplementoPago  ,idFacturaRelacionada  ,UUID  ,isnull(Serie,'') as Serie  ,Folio  ,MonedaDR  ,isnull(TipoCambioDR,0) as TipoCambioDR  ,isnull(idMetodoDePagoDR,'0') as idMetodoDePagoDR  ,isnull(NumParcialidad,0) as NumParcialidad  ,isnull(ImpSaldoAnt,0) as ImpSaldoAnt  ,isnull(ImpPagado,0) as ImpPagado  ,isnull(ImpSaldoInsoluto,0) as ImpSaldoInsoluto  FROM FacturasComplementoPagosDetalle " &
                 " Where idComplementoPago = @idComplementoPago  "

                                                .Parameters.AddWithValue("@idComplementoPago", idComplementoPago)
                                                .Connection = cnnDoctoRela
                                                If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                                                Using _SDR2 As SqlClient.SqlDataReader = .ExecuteReader
                                                    ' With no detail rows, DoctoRelacionado stays
                                                    ' Nothing and no related-document elements are
                                                    ' written for this payment.
                                                    If _SDR2.HasRows Then
                                                        Dim listDoctoRela As New List(Of PagosPagoDoctoRelacionado)
                                                        Dim docto As PagosPagoDoctoRelacionado
                                                        While _SDR2.Read
                                                            docto = New PagosPagoDoctoRelacionado
                                                            docto.IdDocumento = _SDR2("UUID")
                                                            If _SDR2("Serie") <> "" Then docto.Serie = _SDR2("Serie")
                                                            docto.Folio = _SDR2("Folio")
                                                            docto.MonedaDR = _SDR2("MonedaDR")
                                                            ' A zero exchange rate means none was stored, so
                                                            ' TipoCambioDR is left unspecified.
                                                            If CDbl(_SDR2("TipoCambioDR")) <> 0 Then
                                                                docto.TipoCambioDR = _SDR2("TipoCambioDR")
                                                                docto.TipoCambioDRSpecified = True
                                                            End If
                                                            docto.MetodoDePagoDR = _SDR2("idMetodoDePagoDR")
                                                            ' NumParcialidad is omitted when it is zero,
                                                            ' including the zero the query substitutes for null.
                                                            If _SDR2("NumParcialidad") <> "0" Then docto.NumParcialidad = _SDR2("NumParcialidad")
                                                            If CDbl(_SDR2("ImpSaldoAnt")) <> 0 Then
                                                                docto.ImpSaldoAnt = Format(CDbl(_SDR2("ImpSaldoAnt")), "0.00")
                                                                docto.ImpSaldoAntSpecified = True
                                                            End If
                                                            If CDbl(_SDR2("ImpPagado")) <> 0 Then
                                                                docto.ImpPagado = Format(CDbl(_SDR2("ImpPagado")), "0.00")
                                                                docto.ImpPagadoSpecified = True
                                                            End If
                                                            ' ImpSaldoInsoluto is written when it is nonzero.
                                                            ' For a PPD document it is also written when zero,
                                                            ' so a fully paid installment shows 0.00. The other
                                                            ' amounts are left out entirely when zero.
                                                            If CDbl(_SDR2("ImpSaldoInsoluto")) <> 0 Then
                                                                docto.ImpSaldoInsoluto = Format(CDbl(_SDR2("ImpSaldoInsoluto")), "0.00")
                                                                docto.ImpSaldoInsolutoSpecified = True
                                                            ElseIf _SDR2("idMetodoDePagoDR") = "PPD" And CDbl(_SDR2("ImpSaldoInsoluto")) = 0 Then
                                                                docto.ImpSaldoInsoluto = Format(CDbl(_SDR2("ImpSaldoInsoluto")), "0.00")
                                                                docto.ImpSaldoInsolutoSpecified = True
                                                            End If
                                                            listDoctoRela.Add(docto)
                                                        End While
                                                        pagos.DoctoRelacionado = listDoctoRela.ToArray
                                                    End If
                                                    _SDR2.Close()
                                                End Using
                                            End With
                                        End Using
                                        If cnnDoctoRela.State = ConnectionState.Open Then cnnDoctoRela.Close()
                                    End Using
                                    listPagos.Add(pagos)
                                End While
                                _SDR.Close()
                            End Using
                        End With

                    End Using
                Catch ex As Exception

                Finally
                    If cnn.State = ConnectionState.Open Then cnn.Close()
                End Try
            End Using
            ' The array is empty when the invoice has no payment rows or the read failed on its
            ' first row.
            pagosComplemento.Pago = listPagos.ToArray

            Try
                Dim xPag As System.Xml.XmlNode = serializarPagosVar(pagosComplemento)
                Dim doc As Xml.XmlDocument = New Xml.XmlDocument
                doc.Load(RutaXML)
                Dim complemento As Xml.XmlNode = doc.GetElementsByTagName("cfdi:Complemento")(0)
                ' ImportNode is required because xPag belongs to the serializer's own document.
                complemento.AppendChild(doc.ImportNode(xPag, True))
                doc.Save(RutaXML)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

            Return True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Serializes the complement into a separate document, with the pago10 prefix bound to the SAT
    ''' Pagos namespace, and returns its first node for import.
    ''' </summary>
    Private Function serializarPagosVar(ByVal fact As Pagos) As System.Xml.XmlNode
        Dim xmlnsEsp As New System.Xml.Serialization.XmlSerializerNamespaces()
        xmlnsEsp.Add("pago10", "http://www.sat.gob.mx/Pagos")

        xmlnsEsp.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")
        Dim writer As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(fact.GetType)
        Dim doc As New System.Xml.XmlDocument
        Dim nav As System.Xml.XPath.XPathNavigator = doc.CreateNavigator()

        Using xwrite As System.Xml.XmlWriter = nav.AppendChild()
            xwrite.WriteStartDocument()
            writer.Serialize(xwrite, fact, xmlnsEsp)
            xwrite.WriteEndDocument()
            xwrite.Flush()
        End Using

        Return doc.FirstChild
    End Function

End Module
