Imports System.Data.SqlClient
Imports System.Xml

Partial Module ModuleGenerales

#Region "Facturación CFDI 3.3"

    ''' <summary>1 cuando la factura en pantalla es una factura global (público en general).</summary>
    Public esFacturaGlobal As Integer = 0

    ''' <summary>Importe máximo que un comprobante puede tener (facturas, aduana, notaría); 0 sin límite.</summary>
    Public LimiteMaximo As Double = 0

    ''' <summary>Tasas de impuestos de la empresa (EmpresaImpuestos); fnCargarDatosEmpresaImpuestos las lee.</summary>
    Public DatosEmpresaImpuestos As New TEmpresaImpuestos

    ''' <summary>Lee las tasas de la empresa en DatosEmpresaImpuestos; sin renglón quedan en 0.</summary>
    Public Sub fnCargarDatosEmpresaImpuestos(ByVal idEmpresa As Object)
        Dim vImpuestos As New TEmpresaImpuestos With {.idEmpresa = CStr(idEmpresa), .IVA = "0", .RetencionISR = "0", .RetencionIVA = "0", .ISSH = "0", .IMCD = "0"}
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT isnull(IVA,0) as IVA, isnull(RetencionISR,0) as RetencionISR, isnull(RetencionIVA,0) as RetencionIVA, isnull(ISSH,0) as ISSH, isnull(IMCD,0) as IMCD FROM EmpresaImpuestos WHERE idEmpresa = @idEmpresa", cn)
                cmd.Parameters.AddWithValue("@idEmpresa", Val(idEmpresa))
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    If dr.Read() Then
                        vImpuestos.IVA = CDbl(dr("IVA")) : vImpuestos.RetencionISR = CDbl(dr("RetencionISR")) : vImpuestos.RetencionIVA = CDbl(dr("RetencionIVA"))
                        vImpuestos.ISSH = CDbl(dr("ISSH")) : vImpuestos.IMCD = CDbl(dr("IMCD"))
                    End If
                End Using
            End Using
        End Using
        DatosEmpresaImpuestos = vImpuestos
    End Sub

    ''' <summary>Carpeta de los ZIP de comprobantes del periodo, junto a los XML de la empresa.</summary>
    Public ReadOnly Property RutaArchivosZIP As String
        Get
            Return RutaArchivos & "ArchivosZIP\"
        End Get
    End Property

    ''' <summary>Servidor de archivos de la nube donde se copian los XML y PDF (BaseDatosNube = "1").</summary>
    Private Const ServidorArchivosNube As String = "ftp://archivos.example:82"

    ''' <summary>
    ''' La ventana que abrió un diálogo: la última abierta (sin contar al diálogo) que tiene el
    ''' miembro indicado. Los diálogos de captura le regresan ahí lo capturado.
    ''' </summary>
    Public Function fnFormaQueAbre(ByVal Dialogo As Form, ByVal Miembro As String) As Object
        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
            Dim vForma As Form = Application.OpenForms(i)
            If vForma Is Dialogo Then Continue For
            If vForma.GetType().GetMember(Miembro, Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase).Length > 0 Then Return vForma
        Next
        Return Nothing
    End Function

    ''' <summary>El valor de un campo o propiedad de la ventana, aunque no sea público (sus controles son Friend).</summary>
    Public Function fnValorMiembro(ByVal Forma As Object, ByVal Miembro As String) As Object
        Const vAlcance As Reflection.BindingFlags = Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase
        Dim vPropiedad As Reflection.PropertyInfo = Forma.GetType().GetProperty(Miembro, vAlcance)
        If vPropiedad IsNot Nothing Then Return vPropiedad.GetValue(Forma, Nothing)
        Dim vCampo As Reflection.FieldInfo = Forma.GetType().GetField(Miembro, vAlcance)
        If vCampo IsNot Nothing Then Return vCampo.GetValue(Forma)
        Return Nothing
    End Function

    ''' <summary>True si el tipo de documento es un CFD que se timbra (TipoDocumento.esCFD = 1).</summary>
    Public Function fnVerificarSiEsCFD(ByVal idTipoDocumento As Object) As Boolean
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT isnull(esCFD,0) FROM TipoDocumento WHERE idTipoDocumento = @idTipoDocumento", cn)
                cmd.Parameters.AddWithValue("@idTipoDocumento", Val(idTipoDocumento))
                cn.Open()
                Return CInt(If(cmd.ExecuteScalar(), 0)) = 1
            End Using
        End Using
    End Function

    ''' <summary>True si la empresa es gasolinera (Empresa.esGas = 1).</summary>
    Public Function fnVerificarSiEsGAS(ByVal idEmpresa As Object) As Boolean
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT isnull(esGas,0) FROM Empresa WHERE idEmpresa = @idEmpresa", cn)
                cmd.Parameters.AddWithValue("@idEmpresa", Val(idEmpresa))
                cn.Open()
                Return CInt(If(cmd.ExecuteScalar(), 0)) = 1
            End Using
        End Using
    End Function

    ''' <summary>Copia un archivo al servidor de archivos de la nube; rutaRemota sin unidad ("/carpeta/archivo.pdf").</summary>
    Public Sub EnviarArchivoFTP(ByVal rutaLocal As String, ByVal rutaRemota As String)
        Try
            My.Computer.Network.UploadFile(rutaLocal, ServidorArchivosNube & rutaRemota, "<USUARIO_FTP>", "<PASSWORD_FTP>", False, 100000)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Quita los nodos cfdi:Complemento del comprobante.</summary>
    Public Sub QuitarComplemento(ByVal xmlFile As String)
        Dim xmlDoc As New XmlDocument()
        xmlDoc.Load(xmlFile)
        Dim nsmgr As New XmlNamespaceManager(xmlDoc.NameTable)
        nsmgr.AddNamespace("cfdi", "http://www.sat.gob.mx/cfd/3")
        For Each node As XmlNode In xmlDoc.DocumentElement.SelectNodes("/cfdi:Comprobante/cfdi:Complemento", nsmgr)
            xmlDoc.DocumentElement.RemoveChild(node)
        Next
        xmlDoc.Save(xmlFile)
    End Sub

    ''' <summary>Agrega un cfdi:Complemento vacío al final del comprobante si no tiene uno.</summary>
    Public Sub AgregarComplemento(ByVal xmlFile As String)
        Dim xmlDoc As New XmlDocument()
        xmlDoc.Load(xmlFile)
        If xmlDoc.GetElementsByTagName("cfdi:Complemento").Count > 0 Then Return
        xmlDoc.DocumentElement.AppendChild(xmlDoc.CreateElement("cfdi", "Complemento", "http://www.sat.gob.mx/cfd/3"))
        xmlDoc.Save(xmlFile)
    End Sub

    ''' <summary>
    ''' Importe con letra en inglés (ContaConfiguracion.CantidadLetrasIngles = "1"):
    ''' 1250.5, "USD", "DOLLARS" da "One Thousand Two Hundred Fifty DOLLARS 50/100 USD".
    ''' </summary>
    Public Function SpellNumber(ByVal Importe As Object, ByVal Abreviatura As String, ByVal Descripcion As String) As String
        Dim vImporte As Decimal = Math.Round(CDec(Val(CStr(Importe).Replace(",", ""))), 2)
        Dim vEnteros As Long = CLng(Math.Floor(vImporte))
        Dim vCentavos As Integer = CInt((vImporte - vEnteros) * 100)
        Return (fnNumeroIngles(vEnteros) & " " & Descripcion & " " & vCentavos.ToString("00") & "/100 " & Abreviatura).Trim
    End Function

    Private Function fnNumeroIngles(ByVal n As Long) As String
        Dim unidades() As String = {"Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Dim decenas() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}
        If n < 20 Then Return unidades(n)
        If n < 100 Then Return (decenas(n \ 10) & If(n Mod 10 > 0, "-" & unidades(n Mod 10), ""))
        If n < 1000 Then Return unidades(n \ 100) & " Hundred" & If(n Mod 100 > 0, " " & fnNumeroIngles(n Mod 100), "")
        For Each vEscala As KeyValuePair(Of Long, String) In {New KeyValuePair(Of Long, String)(1000000000L, "Billion"), New KeyValuePair(Of Long, String)(1000000L, "Million"), New KeyValuePair(Of Long, String)(1000L, "Thousand")}
            If n >= vEscala.Key Then Return fnNumeroIngles(n \ vEscala.Key) & " " & vEscala.Value & If(n Mod vEscala.Key > 0, " " & fnNumeroIngles(n Mod vEscala.Key), "")
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Llena las cajas txt+Campo de una pantalla de complemento: del renglón guardado en la tabla
    ''' cuando hay factura y tabla, si no de los datos que la factura en captura guarda en memoria.
    ''' </summary>
    Public Sub CargarComplemento(ByVal Pantalla As Form, ByVal Tabla As String, ByVal Campos() As String, ByVal idFactura As String, ByVal MiembroDatos As String)
        If Tabla <> "" And Val(idFactura) <> 0 Then
            Using cn As New SqlConnection(StringConection)
                Using cmd As New SqlCommand("SELECT " & String.Join(",", Campos) & " FROM " & Tabla & " WHERE idFactura = @idFactura", cn)
                    cmd.Parameters.AddWithValue("@idFactura", Val(idFactura))
                    cn.Open()
                    Using dr As SqlDataReader = cmd.ExecuteReader()
                        If dr.Read() Then
                            For Each vCampo As String In Campos
                                Pantalla.Controls("txt" & vCampo).Text = If(IsDBNull(dr(vCampo)), "", CStr(dr(vCampo)))
                            Next
                            Exit Sub
                        End If
                    End Using
                End Using
            End Using
        End If
        Dim vFactura As Object = fnFormaQueAbre(Pantalla, MiembroDatos)
        If vFactura Is Nothing Then Exit Sub
        Dim vDatos As Object = fnValorMiembro(vFactura, MiembroDatos)
        For Each vCampo As String In Campos
            Pantalla.Controls("txt" & vCampo).Text = CStr(If(fnValorMiembro(vDatos, vCampo), ""))
        Next
    End Sub

    ''' <summary>
    ''' Guarda las cajas txt+Campo: reemplaza el renglón de la factura en la tabla (si hay factura
    ''' y tabla) y deja los datos en la factura en captura para el XML.
    ''' </summary>
    Public Sub GuardarComplemento(ByVal Pantalla As Form, ByVal Tabla As String, ByVal Campos() As String, ByVal idFactura As String, ByVal MiembroDatos As String)
        If Tabla <> "" And Val(idFactura) <> 0 Then
            Using cn As New SqlConnection(StringConection)
                cn.Open()
                Using tr As SqlTransaction = cn.BeginTransaction()
                    Using cmd As New SqlCommand("DELETE FROM " & Tabla & " WHERE idFactura = @idFactura", cn, tr)
                        cmd.Parameters.AddWithValue("@idFactura", CInt(Val(idFactura)))
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "INSERT INTO " & Tabla & " (idFactura," & String.Join(",", Campos) & ") VALUES (@idFactura,@" & String.Join(",@", Campos) & ")"
                        For Each vCampo As String In Campos
                            cmd.Parameters.AddWithValue("@" & vCampo, Pantalla.Controls("txt" & vCampo).Text)
                        Next
                        cmd.ExecuteNonQuery()
                    End Using
                    tr.Commit()
                End Using
            End Using
        End If
        Dim vFactura As Object = fnFormaQueAbre(Pantalla, MiembroDatos)
        If vFactura Is Nothing Then Exit Sub
        Dim vDatos As Object = fnValorMiembro(vFactura, MiembroDatos)
        For Each vCampo As String In Campos
            vDatos.GetType().GetProperty(vCampo).SetValue(vDatos, Pantalla.Controls("txt" & vCampo).Text, Nothing)
        Next
    End Sub

    ''' <summary>
    ''' Agrega al comprobante la addenda de talleres de una aseguradora: un elemento por dato del
    ''' comprobante y uno por cada caja o lista capturada en la pantalla (con el nombre del control).
    ''' </summary>
    Public Sub EscribirAddendaTalleres(ByVal ArchivoXML As String, ByVal NombreAddenda As String, ByVal DatosComprobante As Dictionary(Of String, String), ByVal Capturas As IEnumerable(Of Control))
        Dim xDoc As New XmlDocument
        xDoc.XmlResolver = Nothing
        xDoc.Load(ArchivoXML)
        Dim addenda As XmlElement = xDoc.CreateElement("cfdi", "Addenda", "http://www.sat.gob.mx/cfd/3")
        Dim raiz As XmlElement = xDoc.CreateElement(NombreAddenda)
        addenda.AppendChild(raiz)
        Dim comprobante As XmlElement = xDoc.CreateElement("Comprobante")
        For Each vDato As KeyValuePair(Of String, String) In DatosComprobante
            comprobante.SetAttribute(vDato.Key, If(vDato.Value, ""))
        Next
        raiz.AppendChild(comprobante)
        For Each vControl As Control In Capturas
            Dim nodo As XmlElement = xDoc.CreateElement(vControl.Name)
            nodo.InnerText = vControl.Text
            raiz.AppendChild(nodo)
        Next
        xDoc.DocumentElement.AppendChild(addenda)
        xDoc.Save(ArchivoXML)
    End Sub

#End Region

End Module
