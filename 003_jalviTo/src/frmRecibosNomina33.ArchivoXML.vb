' Builds CFDI 3.3 payroll receipts (TipoDeComprobante N) as XML files and prints them from the
' receipts grid. CrearArchivoXML takes a TDatosRecibo, the shape DameDatosRecibo fills from
' SPNominaRecibo. It maps the receipt totals, plus the company data in DatosEmpresa and
' DatosEmpresaCertificado, onto a Comprobante. It adds any related UUIDs stored for the movement
' and serializes the result to the receipt's RutaXML path. serializarNomina12 turns a Nomina
' object into an XmlNode that uses the nomina12 prefix. The print handler opens a PDF that already
' exists; otherwise it stores the TFD original string and an image for the movement and opens the
' print form.
Imports ClassCFDi.CFDi
Imports ClassCFDi.TimbreFiscal
Imports System.IO
Imports System.Xml
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.IO.Stream
Imports ClassCFDi.Nomina
Imports jalviTo.ArchivosBD
Imports DPFP
Imports DPFP.Verification
Imports ClassCFDiv33.CFDi

Partial Public Class frmRecibosNomina33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Serializes the payroll object into a fresh in-memory XmlDocument rather than a file, so the
    ''' result can be handled as a node. The returned node belongs to that private document, so a
    ''' caller inserting it into another XmlDocument has to import it first.
    ''' </summary>
    Private Function serializarNomina12(Nom As Nomina.Nomina) As XmlNode
        'Especificamente los espacios de nombre que utilizare en mi xml
        Dim ns As New XmlSerializerNamespaces()
        ' Registering these prefixes makes the serializer write nomina12: and xsi: prefixes
        ' instead of generated ones.
        ns.Add("nomina12", "http://www.sat.gob.mx/nomina12")
        ns.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")
        'serie
        Dim s As New XmlSerializer(Nom.GetType)
        Dim xmlDoc As New XmlDocument
        'Ahora necesito tomar como referencia un documento de xml
        'un no tan sencillo paso, pero al fin y al cabo sencillo
        Dim nav As XPathNavigator = xmlDoc.CreateNavigator
        ' The document only holds the finished content once the writer is flushed and disposed at
        ' the end of the Using block, so xmlDoc must not be read before that.
        Using writer As XmlWriter = nav.AppendChild
            writer.WriteStartDocument()
            s.Serialize(writer, Nom, ns)
            writer.WriteEndDocument()
            writer.Flush()
        End Using
        'Finalmente
        Return xmlDoc.FirstChild
    End Function


    ''' <summary>
    ''' Writes one unsealed payroll comprobante to vRecibo.RutaXML and returns True only when
    ''' serialization succeeds. Any error is shown in a message box. The inner catch returns False,
    ''' and the outer catch falls through to VB's default Boolean result, which is also False.
    ''' </summary>
    Private Function CrearArchivoXML(vRecibo As TDatosRecibo) As Boolean
        Dim Concepto1 As ComprobanteConcepto
        Dim vComple As ComprobanteComplemento
        Dim OTP As Double
        Dim Com As Comprobante
        Dim Con As List(Of ComprobanteConcepto)
        Dim Emisor As ComprobanteEmisor
        Dim Receptor As ComprobanteReceptor
        Dim LNodos As List(Of ComprobanteComplemento)
        Dim CP As String
        Dim TC As Double
        Dim TS As Double
        Dim TG As Double
        Dim TD As Double
        Dim ISR As Double
        Dim dblIncapacidad As Double
        Dim dblHorasExtras As Double

        Try
            ' The postal code becomes LugarExpedicion and is left-padded to five characters, e.g.
            ' "4500" becomes "04500".
            CP = DatosEmpresa.CodigoPostal.Trim.PadLeft(5, "0")

            TG = vRecibo.TotalPercepciones
            OTP = vRecibo.TotalOtroPago
            ISR = vRecibo.ISR
            dblIncapacidad = vRecibo.TotalIncapacidad
            dblHorasExtras = vRecibo.TotalHorasExtra
            TD = vRecibo.TotalDeducciones

            ' Worked example: percepciones 5000 and otros pagos 200 give TC 5200, and deductions
            ' TD 800 give TS 4400. SubTotal is "5200.00", Descuento is "800.00" and Total is
            ' "4400.00".
            TC = TG + OTP

            TS = TC - TD
            '********************************************************************************************************************
            'Crear el comprobante
            Com = New Comprobante
            Com.Version = "3.3"
            Com.TipoDeComprobante = c_TipoDeComprobante.N
            Com.NoCertificado = DatosEmpresaCertificado.Serie
            Com.Certificado = DatosEmpresaCertificado.Certificado

            ' When deductions are zero, DescuentoSpecified is False and the Descuento attribute is
            ' left out of the XML instead of being written as 0.00.
            If TD <> 0 Then
                Com.Descuento = Format(TD, "0.00")
                Com.DescuentoSpecified = True
            Else
                Com.DescuentoSpecified = False
            End If


            ' Uses the local clock to seconds precision with no time zone offset in the text.
            Com.Fecha = Format(Now, "yyyy-MM-ddTHH:mm:ss")
            Com.Folio = vRecibo.Folio
            ' Serie is only assigned when non-empty, so an empty series leaves that property unset
            ' rather than set to "".
            If vRecibo.Serie <> "" Then
                Com.Serie = vRecibo.Serie
            End If

            Com.FormaPagoSpecified = True
            Com.FormaPago = "99"
            Com.LugarExpedicion = CP
            Com.MetodoPago = "PUE"
            Com.MetodoPagoSpecified = True
            Com.Moneda = "MXN"
            ' The seal is left empty, so the file written here carries no seal value.
            Com.Sello = ""
            Com.SubTotal = Format(TC, "0.00")
            Com.Total = Format(TS, "0.00")
            '********************************************************************************
            'Relacionar UUID
            If vRecibo.TipoRelacion.Trim() <> "0" Then
                Dim cfdiRelacionado As New ComprobanteCfdiRelacionados
                cfdiRelacionado.TipoRelacion = vRecibo.TipoRelacion.Trim()
                Dim Lcfdi As New List(Of ComprobanteCfdiRelacionadosCfdiRelacionado)
                Using cn1 As New System.Data.SqlClient.SqlConnection(StringConection)
                    Try
                        Using cmd1 As New System.Data.SqlClient.SqlCommand
                            With cmd1
                                .CommandType = CommandType.Text
                                ' Reads every UUID linked to this movement; the id is passed as a
                                ' parameter rather than concatenated into the SQL.
                                .CommandText = "SELECT UUID   FROM NOMINA_MovimientosCFDiRelacionados   where idNominaMovimiento = @idRecibo  "
                                .Parameters.AddWithValue("@idRecibo", vRecibo.idNominaMovimiento)
                                .Connection = cn1
                                If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                                Using dr = .ExecuteReader
                                    While dr.Read
                                        Dim cfdiDatos = New ComprobanteCfdiRelacionadosCfdiRelacionado
                                        cfdiDatos.UUID = dr("UUID")
                                        Lcfdi.Add(cfdiDatos)
                                    End While
                                End Using
                            End With
                        End Using
                    Catch ex As Exception
                        ' Rethrowing keeps the original exception for the outer catch, while the
                        ' Finally still closes the connection.
                        Throw
                    Finally
                        If cn1.State = ConnectionState.Open Then cn1.Close()
                    End Try
                End Using
                ' When no rows come back, the node is still attached, with an empty
                ' CfdiRelacionado array.
                cfdiRelacionado.CfdiRelacionado = Lcfdi.ToArray()
                Com.CfdiRelacionados = cfdiRelacionado
            End If
            '********************************************************************************
            Emisor = New ComprobanteEmisor
            Emisor.Rfc = DatosEmpresa.RFC
            If DatosEmpresa.Nombre.Trim <> "" Then
                ' Periods are stripped from the name, e.g. "Foo S.A. de C.V." becomes "Foo SA de
                ' CV"; a blank company name leaves Nombre unset.
                Emisor.Nombre = DatosEmpresa.Nombre.Replace(".", "")
            End If

            Emisor.RegimenFiscal = DatosEmpresa.ClaveRegimenFiscal
            Com.Emisor = Emisor

            Receptor = New ComprobanteReceptor
            ' The employee name gets the same period stripping as the issuer name.
            Receptor.Nombre = vRecibo.NombreEmpleado.Replace(".", "")
            Receptor.Rfc = vRecibo.RFC
            Receptor.UsoCFDI = "P01"

            Com.Receptor = Receptor

            '*******************************************************************************************************************

            '********************************************************************************************************************
            Con = New List(Of ComprobanteConcepto)
            ' A single concept carries the whole gross amount: quantity 1, ValorUnitario and
            ' Importe equal to TC, and the deductions as its Descuento. This mirrors the header,
            ' so SubTotal minus Descuento equals Total (5200 − 800 = 4400).
            Concepto1 = New ComprobanteConcepto


            Concepto1.Cantidad = 1
            Concepto1.ClaveProdServ = "84111505"
            Concepto1.ClaveUnidad = "ACT"
            Concepto1.Descripcion = "Pago de nómina"


            ' Same rule as the header: a zero deduction leaves the concept's Descuento attribute
            ' out.
            If TD <> 0 Then
                Concepto1.Descuento = Format(TD, "0.00")
                Concepto1.DescuentoSpecified = True
            Else
                Concepto1.DescuentoSpecified = False
            End If

            Concepto1.Importe = Format(TC, "0.00")
            Concepto1.ValorUnitario = Format(TC, "0.00")

            Con.Add(Concepto1)


            Com.Conceptos = Con.ToArray

            '******************************************************************************************************************
            LNodos = New List(Of ComprobanteComplemento)

            ' An empty complement element is added; nothing in this method fills it.
            vComple = New ComprobanteComplemento

            LNodos.Add(vComple)

            Com.Complemento = LNodos.ToArray

            '********************************************************************************************************

            Try
                Dim ns As New XmlSerializerNamespaces()
                ns.Add("cfdi", "http://www.sat.gob.mx/cfd/3")
                ns.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")

                ' The serializer is built for Comprobante and given the cfdi and xsi prefixes, so
                ' the root is written as cfdi:Comprobante.
                Dim s As New XmlSerializer(GetType(Comprobante))
                ' StreamWriter(path) creates the file or overwrites an existing one at RutaXML,
                ' writing UTF-8 by default.
                Using writer As New StreamWriter(vRecibo.RutaXML)
                    s.Serialize(writer, Com, ns)
                    writer.Close()
                End Using

                Return True
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Return False
            End Try

        Catch ex As Exception
            ' Reached for errors before serialization, e.g. a failed related-UUID query; no file
            ' is written in that case.
            MessageBox.Show(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Loads one receipt via SPNominaRecibo. If there is no row, a TDatosRecibo is still returned
    ''' with every field left at its default. Any error while reading is passed on to the caller
    ''' instead of returning a partially filled receipt.
    ''' </summary>
    Private Function DameDatosRecibo(idRecibo As String) As TDatosRecibo
        ' Created before the query so that a procedure returning no rows still yields a receipt
        ' with default field values.
        Dim vRecibo As New TDatosRecibo
        Using cn As New System.Data.SqlClient.SqlConnection(StringConection)
            Try
                Using cmd As New System.Data.SqlClient.SqlCommand
                    With cmd
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of 0 lets the procedure run without any time limit.
                        .CommandTimeout = 0
                        .CommandText = "SPNominaRecibo"
                        .Parameters.AddWithValue("@idNominaMovimiento", idRecibo)
                        .Connection = cn
                        .Connection.Open()
                        Using dr As SqlClient.SqlDataReader = .ExecuteReader
                            ' Only the first row is read; any further rows returned by the
                            ' procedure are ignored.
                            dr.Read()
                            If dr.HasRows Then
                                vRecibo.Antiguedad = dr("Antiguedad")
                                vRecibo.Calle = dr("Calle")
                                vRecibo.Certificado = dr("Certificado")
                                vRecibo.CLABE = dr("CLABE")
                                vRecibo.ClaveBanco = dr("ClaveBanco")
                                vRecibo.ClaveRiesgoPuesto = dr("ClaveRiesgoPuesto")
                                vRecibo.ClaveTipoRegimen = dr("ClaveTipoRegimen")
                                vRecibo.CodigoPostal = dr("CodigoPostal")
                                vRecibo.Colonia = dr("Colonia")
                                vRecibo.CURP = dr("CURP")
                                vRecibo.Departamento = dr("Departamento")
                                vRecibo.eMail = dr("eMail")
                                vRecibo.Estado = dr("Estado")
                                vRecibo.Estatus = dr("Estatus")
                                vRecibo.Fecha = dr("Fecha")
                                vRecibo.FechaFinalPago = dr("FechaFinalPago")
                                vRecibo.FechaInicialPago = dr("FechaInicialPago")
                                vRecibo.FechaInicioRelLaboral = dr("FechaInicioRelLaboral")
                                vRecibo.FechaPago = dr("FechaPago")
                                vRecibo.FechaSAT = dr("FechaSAT")
                                vRecibo.Folio = dr("Folio")
                                vRecibo.idEmpleado = dr("idEmpleado")
                                vRecibo.idEmpresa = dr("idEmpresa")
                                vRecibo.idNomina = dr("idNomina")
                                vRecibo.idNominaMovimiento = dr("idNominaMovimiento")
                                vRecibo.idPlantillaRecibo = dr("idPlantillaRecibo")
                                vRecibo.ISR = dr("ISR")
                                vRecibo.LlavePrivada = dr("LlavePrivada")
                                vRecibo.Localidad = dr("Localidad")
                                vRecibo.Municipio = dr("Municipio")
                                vRecibo.Neto = dr("Neto")
                                vRecibo.NombreEmpleado = dr("NombreEmpleado")
                                vRecibo.NumDiasPagados = dr("NumDiasPagados")
                                vRecibo.NumeroEmpleado = dr("NumeroEmpleado")
                                vRecibo.NumeroExterior = dr("NumeroExterior")
                                vRecibo.NumeroInterior = dr("NumeroInterior")
                                vRecibo.NumSeguridadSocial = dr("NumSeguridadSocial")
                                vRecibo.Pais = dr("Pais")
                                vRecibo.PeriodicidadPago = dr("PeriodicidadPago")
                                vRecibo.Puesto = dr("Puesto")
                                vRecibo.RFC = dr("RFC")
                                vRecibo.RutaCertificado = dr("RutaCertificado")
                                ' Column name and property name differ here, so renaming either
                                ' side must keep this mapping in step.
                                vRecibo.SalarioBaseCotApor = dr("SalarioBaseCotAport")
                                vRecibo.SalarioDiarioIntegrado = dr("SalarioDiarioIntegrado")
                                vRecibo.Serie = dr("Serie")
                                vRecibo.SerieCertificado = dr("SerieCertificado")
                                vRecibo.TipoContrato = dr("TipoContrato")
                                vRecibo.TipoJornada = dr("TipoJornada")
                                vRecibo.TotalDeducciones = dr("TotalDeducciones")
                                vRecibo.TotalHorasExtra = dr("TotalHorasExtra")
                                vRecibo.TotalIncapacidad = dr("TotalIncapacidad")
                                vRecibo.TotalPercepciones = dr("TotalPercepciones")
                                vRecibo.TotalOtroPago = dr("TotalOtroPago")
                                vRecibo.TotalSueldos = dr("TotalSueldos")
                                vRecibo.TotalSeparacionIndemnizacion = dr("TotalSeparacionIndemnizacion")
                                vRecibo.TotalJubilacionPensionRetiro = dr("TotalJubilacionPensionRetiro")
                                vRecibo.RutaXML = dr("RutaXML")
                                vRecibo.UUID = dr("UUID")
                                vRecibo.Sindicalizado = dr("Sindicalizado")
                                vRecibo.RfcPatronOrigen = dr("RfcPatronOrigen")
                                vRecibo.ClaveEntFed = dr("ClaveEntFed")
                                vRecibo.idOrigenRecurso = dr("idOrigenRecurso")
                                vRecibo.MontoRecursoPropio = dr("MontoRecursoPropio")
                                vRecibo.RegistroPatronal = dr("RegistroPatronal")
                                vRecibo.TipoRelacion = dr("TipoRelacion")
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ' Rethrown unchanged; the Finally below still closes the connection before the
                ' exception leaves the method.
                Throw
            Finally
                If cn.State = ConnectionState.Open Then cn.Close()
            End Try
        End Using
        Return vRecibo
    End Function

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        ' Counts only highlighted grid rows; the loop below indexes SelectedRows from 0 to that
        ' count minus one.
        Dim NumReg As Integer = dgRecibos.Rows.GetRowCount(DataGridViewElementStates.Selected)
        If NumReg > 0 Then
            Dim i As Integer = 0
            For i = 0 To NumReg - 1
                ' A row is processed only if it is both selected and has its clSeleccionar box
                ' ticked; an empty cell converts to False.
                If CBool(dgRecibos.SelectedRows(i).Cells("clSeleccionar").Value) = True Then

                    Dim RutaXml As String = ""
                    RutaXml = dgRecibos.SelectedRows(i).Cells("RutaXML").Value

                    Dim rutaPdf As String = ""
                    ' The file extension is replaced whatever its case, e.g. "recibos\A1.xml"
                    ' or "recibos\A1.XML" becomes "recibos\A1.pdf".
                    rutaPdf = Path.ChangeExtension(RutaXml, ".pdf")

                    Dim UUID As String = ""
                    UUID = dgRecibos.SelectedRows(i).Cells("UUID").Value

                    ' An existing PDF is simply opened with the shell's associated program, and
                    ' the rest of the work for that row is skipped.
                    If File.Exists(rutaPdf) Then
                        System.Diagnostics.Process.Start(rutaPdf)
                        Continue For
                    End If

                    ' In VB a Nothing string compares equal to "", so rows whose UUID cell is
                    ' empty or unset are skipped, with no regeneration and no print.
                    If UUID <> "" Then

                        Dim FechaPago As String = ""
                        FechaPago = dgRecibos.SelectedRows(i).Cells("FechaPago").Value

                        Dim idNominaMovimiento As String = ""
                        idNominaMovimiento = dgRecibos.SelectedRows(i).Cells("idNominaMovimiento").Value

                        Dim total As String = ""
                        total = dgRecibos.SelectedRows(i).Cells("Neto").Value

                        Dim receptorRfc As String = ""
                        receptorRfc = dgRecibos.SelectedRows(i).Cells("RFC").Value

                        Dim SelloDigital As String = ""
                        SelloDigital = dgRecibos.SelectedRows(i).Cells("SelloDigital").Value

                        ' Keeps only the last 8 characters of the seal for the image, e.g. a
                        ' 344-character seal is cut to its final 8; shorter seals are kept whole.
                        If SelloDigital.Length > 8 Then
                            SelloDigital = Strings.Right(SelloDigital, 8)
                        End If

                        Dim strMesActual As String
                        ' FechaPago must be text that CDate can parse as a date, or this line
                        ' throws.
                        strMesActual = fnMesActual(CDate(FechaPago))


                        Dim rutaCadenaOriginal As String
                        ' The XSLT path is built by plain concatenation, so RutaAplicacion must
                        ' already end with a path separator.
                        rutaCadenaOriginal = RutaAplicacion & "cadenaoriginal_TFD_1_1.xslt"

                        Dim strCadenaoriginal_TFD As String
                        ' The TFD original string is produced by applying that XSLT to the
                        ' receipt's stamped XML at RutaXml.
                        strCadenaoriginal_TFD = GeneraCadenaOriginalTFD(RutaXml, rutaCadenaOriginal)

                        Using cn As New System.Data.SqlClient.SqlConnection(StringConection)
                            cn.Open()
                            Using cmd = cn.CreateCommand
                                Try
                                    With cmd
                                        .Connection = cn
                                        .CommandType = CommandType.Text
                                        .CommandText = "Update NOMINA_Movimientos " & _
                                        "Set CadenaOriginalTFD = @CadenaOriginalTFD " & _
                                        "Where idNominaMovimiento = @idNominaMovimiento"
                                        ' If() turns a Nothing result into an empty string, so the
                                        ' column is set to "" rather than given a null parameter.
                                        .Parameters.AddWithValue("@CadenaOriginalTFD", If(strCadenaoriginal_TFD, ""))
                                        .Parameters.AddWithValue("@idNominaMovimiento", idNominaMovimiento)
                                        .ExecuteNonQuery()
                                    End With
                                    'Generar imagen
                                    generaImagenEncoder(receptorRfc, total, UUID, SelloDigital)
                                    'Guarda QR en tabla 
                                    Call guardaarchivoEnBD(imagen, idNominaMovimiento)
                                Catch ex As Exception
                                    ' Errors from the update, the image generation or the database
                                    ' save are only shown here. The loop then still goes on to
                                    ' open the print form for this row.
                                    ClassDatos.datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                                Finally
                                    If cn.State = ConnectionState.Open Then cn.Close()
                                End Try
                            End Using
                        End Using


                        ' The print form gets the movement id and the PDF path derived from the
                        ' XML path.
                        Dim f As New frmImprimirReciboNomina33(idNominaMovimiento, rutaPdf)
                        f.StartPosition = FormStartPosition.CenterScreen
                        f.ShowDialog()
                        f.Dispose()
                        f = Nothing
                        GC.Collect()
                    End If

                End If
            Next
        End If
    End Sub

End Class
