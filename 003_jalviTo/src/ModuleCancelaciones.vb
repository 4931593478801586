Imports System.IO
Imports System.Net
Imports System.Xml
Imports jalviTo.com.talbezo.timbradodcs

''' <summary>
''' Cancellation of stamped CFDI through the stamping provider's web service (FacturacionRALNEZO),
''' the SAT status query the forms read before cancelling (ServiceCall), and the stamp counter.
''' The provider answers CancelarCFDI and CancelarRetencion with {message, status code}: the SAT
''' codes 201 (request accepted) and 202 (already cancelled) mean the UUID is cancelled or on its
''' way; DescargarAcuseCancelacion answers {acuse XML} or {error message}.
''' </summary>
Module ModuleCancelaciones

    Private Const UsuarioServicio As String = "<SERVICE_USER>"
    Private Const ContraseñaServicio As String = "<SERVICE_PASSWORD>"

    ''' <summary>
    ''' Asks the SAT status service (the ConsultaCFDIService setting) about one CFDI and returns
    ''' its SOAP reply, in which the forms read EsCancelable, CodigoEstatus, Estado and
    ''' EstatusCancelacion.
    ''' </summary>
    Public Function ServiceCall(ByVal rfcEmisor As String, ByVal rfcReceptor As String, ByVal total As String, ByVal uuid As String) As XmlDocument
        Dim expresion As String = "?re=" & rfcEmisor & "&rr=" & rfcReceptor & "&tt=" & total & "&id=" & uuid
        Dim sobre As String = "<s:Envelope xmlns:s=""http://schemas.xmlsoap.org/soap/envelope/""><s:Body>" &
                              "<Consulta xmlns=""http://tempuri.org/""><expresionImpresa>" & System.Security.SecurityElement.Escape(expresion) &
                              "</expresionImpresa></Consulta></s:Body></s:Envelope>"
        Dim peticion As HttpWebRequest = CType(WebRequest.Create(My.Settings.ConsultaCFDIService), HttpWebRequest)
        peticion.Method = "POST"
        peticion.ContentType = "text/xml; charset=utf-8"
        peticion.Headers.Add("SOAPAction", "http://tempuri.org/IConsultaCFDIService/Consulta")
        Dim cuerpo() As Byte = System.Text.Encoding.UTF8.GetBytes(sobre)
        Using flujo As Stream = peticion.GetRequestStream()
            flujo.Write(cuerpo, 0, cuerpo.Length)
        End Using
        Dim respuesta As New XmlDocument()
        Using contestacion As WebResponse = peticion.GetResponse()
            respuesta.Load(contestacion.GetResponseStream())
        End Using
        Return respuesta
    End Function

    ''' <summary>
    ''' Sends the cancellation of a stamped invoice (its XML at rutaXML) with the company's CSD.
    ''' True when the provider accepted it; otherwise its message is shown and False returned.
    ''' </summary>
    Public Function CancelacionRALNEZO(ByVal rfcReceptor As String, ByVal uuid As String, ByVal rutaXML As String) As Boolean
        Try
            Dim documento As New XmlDocument()
            documento.Load(rutaXML)
            Dim total As Double = Val(documento.DocumentElement.GetAttribute("Total"))
            Dim cer() As Byte = File.ReadAllBytes(DatosEmpresaCertificado.RutaCertificado)
            Dim key() As Byte = File.ReadAllBytes(DatosEmpresaCertificado.RutaLlavePrivada)
            Dim servicio As New FacturacionRALNEZO()
            Dim respuesta() As String = servicio.CancelarCFDI(UsuarioServicio, ContraseñaServicio, 1, 1, DatosEmpresa.RFC, rfcReceptor, uuid, total,
                                                              Pem("CERTIFICATE", cer), Pem("ENCRYPTED PRIVATE KEY", key),
                                                              Convert.ToBase64String(cer), Convert.ToBase64String(key), DatosEmpresaCertificado.Contrasea,
                                                              RfcPac(documento), documento.OuterXml)
            Return Aceptada(respuesta)
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The same as CancelacionRALNEZO for a CFDI of retentions.
    ''' </summary>
    Public Function CancelacionRetencionRALNEZO(ByVal rfcReceptor As String, ByVal uuid As String, ByVal rutaXML As String) As Boolean
        Try
            Dim documento As New XmlDocument()
            documento.Load(rutaXML)
            Dim servicio As New FacturacionRALNEZO()
            Dim respuesta() As String = servicio.CancelarRetencion(UsuarioServicio, ContraseñaServicio, 1, 1, DatosEmpresa.RFC, rfcReceptor, uuid,
                                                                   Pem("CERTIFICATE", File.ReadAllBytes(DatosEmpresaCertificado.RutaCertificado)),
                                                                   Pem("ENCRYPTED PRIVATE KEY", File.ReadAllBytes(DatosEmpresaCertificado.RutaLlavePrivada)),
                                                                   RfcPac(documento))
            Return Aceptada(respuesta)
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Downloads the cancellation acknowledgement of uuid and keeps it beside the invoice's XML,
    ''' as its name with "_Acuse" (A1.xml gives A1_Acuse.xml). A provider message is shown.
    ''' </summary>
    Public Sub AcuseCancelacionRALNEZO(ByVal fecha As String, ByVal rutaXML As String, ByVal uuid As String)
        Try
            Dim servicio As New FacturacionRALNEZO()
            Dim respuesta() As String = servicio.DescargarAcuseCancelacion(uuid, DatosEmpresa.RFC)
            Dim acuse As New XmlDocument()
            Try
                acuse.LoadXml(respuesta(0))
            Catch ex As XmlException
                ShowErrorMessage(respuesta(0), DatosEmpresa.Nombre)
                Return
            End Try
            Dim rutaAcuse As String = Path.Combine(Path.GetDirectoryName(rutaXML), Path.GetFileNameWithoutExtension(rutaXML) & "_Acuse.xml")
            acuse.Save(rutaAcuse)
            ShowMessage("Acuse de cancelación guardado en " & rutaAcuse, DatosEmpresa.Nombre)
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' Records a cancellation that needs the receiver's acceptance as pending ('P'), to follow
    ''' from the list of requested cancellations.
    ''' </summary>
    Public Sub CancelableConAceptacion(ByVal idFactura As String)
        Try
            Using cn As New SqlClient.SqlConnection(StringConection)
                Using cmd As New SqlClient.SqlCommand("INSERT INTO PendienteCancelacionEmitidas (idFactura, FechaEnvio, Estatus) VALUES (@idFactura, GETDATE(), 'P')", cn)
                    cmd.Parameters.AddWithValue("@idFactura", idFactura)
                    cn.Open()
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            ShowMessage("El receptor debe aceptar la cancelación. Consulte su estatus en las solicitudes de cancelación emitidas.", DatosEmpresa.Nombre)
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' Takes one stamp from the company's stamp balance at the provider (idSYBERIA). A failure is
    ''' not shown: the stamping it follows already succeeded.
    ''' </summary>
    Public Sub DescuentaTimbre(ByVal idSYBERIA As String)
        Try
            Dim servicio As New FacturacionRALNEZO()
            servicio.Syberia_Timbres_Descontar(UsuarioServicio, ContraseñaServicio, 1, CInt(Val(idSYBERIA)), 1)
        Catch ex As Exception
        End Try
    End Sub

    Private Function Aceptada(ByVal respuesta() As String) As Boolean
        If respuesta IsNot Nothing AndAlso respuesta.Length > 1 AndAlso (respuesta(1) = "201" OrElse respuesta(1) = "202") Then Return True
        ShowErrorMessage(If(respuesta Is Nothing OrElse respuesta.Length = 0, "Sin respuesta del servicio de cancelación.", respuesta(0)), DatosEmpresa.Nombre)
        Return False
    End Function

    ''' <summary>
    ''' The RFC of the provider that stamped the document (RfcProvCertif of its timbre).
    ''' </summary>
    Private Function RfcPac(ByVal documento As XmlDocument) As String
        Dim timbre As XmlNodeList = documento.GetElementsByTagName("TimbreFiscalDigital", "http://www.sat.gob.mx/TimbreFiscalDigital")
        If timbre.Count = 0 Then Return ""
        Return CType(timbre(0), XmlElement).GetAttribute("RfcProvCertif")
    End Function

    ''' <summary>
    ''' The DER bytes of the .cer or .key as PEM text.
    ''' </summary>
    Private Function Pem(ByVal etiqueta As String, ByVal der() As Byte) As String
        Return "-----BEGIN " & etiqueta & "-----" & vbLf & Convert.ToBase64String(der, Base64FormattingOptions.InsertLineBreaks).Replace(vbCrLf, vbLf) & vbLf & "-----END " & etiqueta & "-----" & vbLf
    End Function

End Module
