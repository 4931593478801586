Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Xml
Imports jalviTo
Imports Xunit

''' <summary>
''' Area FAC (core): the CFDI 3.3 invoice of frmFactura33 saved, sealed with a CSD the test makes
''' (openssl), stamped and cancelled through the stamping stand-in, printed and mailed.
''' </summary>
<Collection("Programa")>
Public Class FacturacionTests
    Implements IDisposable

    Private ReadOnly programa As Programa
    Private ReadOnly cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub New(ByVal programa As Programa)
        Me.programa = programa
        ' The program's start (frmPrincipal) works in es-MX: dates are read as dd/MM/yyyy.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-MX")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Threading.Thread.CurrentThread.CurrentCulture = cultura
    End Sub

    <Fact>
    Public Sub InvoiceIsSavedStampedPrintedMailedAndCancelled()
        Dim d As Datos = Sembrar()
        Dim correo As String = Path.Combine(Path.GetTempPath(), "jalvito-correo-" & Guid.NewGuid().ToString("N"))
        Dim puertoCorreo As Integer = Programa.PuertoLibre()
        Dim smtp As String = GetType(FacturacionTests).Assembly.GetCustomAttributes(Of AssemblyMetadataAttribute)().First(Function(a) a.Key = "SmtpStandIn").Value
        Dim cancela As String = DatosUsuario.CancelarFacturas
        Using timbrado As Process = IniciarTimbrado(), servidorCorreo As Process = Process.Start(New ProcessStartInfo("dotnet", $"""{smtp}"" {puertoCorreo} ""{correo}""") With {.UseShellExecute = False})
            Try
                Programa.EsperarPuerto(puertoCorreo, servidorCorreo)
                Leer("DELETE FROM EmpresaMail WHERE idEmpresa = 1; INSERT INTO EmpresaMail (idEmpresa, DireccionCorreo, SMTPHost, SMTPPort, Usuario, Contrasena, HabilitarSSL, Mensaje) VALUES (1, 'facturas@empresa.example', '127.0.0.1', @p0, 'u', 'c', 0, 'Su factura')", CStr(puertoCorreo))
                CertificadoDePrueba()
                DatosUsuario.CancelarFacturas = "1"
                Using frm As frmFactura33 = NuevaFactura(d, 2, 100)
                    Assert.Equal({"Debe guardar el documento antes de timbrarlo."}, Mensajes(Sub() frm.btnTimbrar.PerformClick()))
                    Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
                    Dim idFactura As Integer = CInt(frm.txtidFactura.Text)
                    Assert.Equal(232D, CDec(Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", idFactura)))

                    ' Stamped: the UUID of the stand-in's TimbreFiscalDigital in the XML and the database, then printed.
                    Mensajes(Sub() frm.btnTimbrar.PerformClick())
                    Dim uuid As String = CStr(Leer("SELECT UUID FROM Facturas WHERE idFactura = @p0", idFactura))
                    Assert.Matches("^[0-9A-F-]{36}$", uuid)
                    Dim xml As New XmlDocument()
                    xml.LoadXml(File.ReadAllText(frm.txtRutaXML.Text))
                    Assert.Equal(uuid, CType(xml.GetElementsByTagName("tfd:TimbreFiscalDigital")(0), XmlElement).GetAttribute("UUID"))
                    Assert.Equal(DatosEmpresaCertificado.Serie, xml.DocumentElement.GetAttribute("NoCertificado"))
                    Assert.NotEqual("", xml.DocumentElement.GetAttribute("Sello"))
                    Assert.True(File.Exists(frm.txtRutaXML.Text.Replace(".xml", ".pdf").Replace("\", "/")))

                    ' Mailed with the XML and the PDF, as the Mail button opens it.
                    Using mail As New frmMail33(frm.txtRutaXML.Text, idFactura)
                        mail.Show()
                        Application.DoEvents()
                        mail.txtEmail.Text = "cliente@correo.example"
                        Assert.Equal({"Correo enviado con exito."}, Mensajes(Sub() mail.btnEnviar.PerformClick()))
                    End Using
                    Dim eml As String = File.ReadAllText(Directory.GetFiles(correo, "*.eml").Single())
                    Assert.Contains("cliente@correo.example", eml)
                    Assert.Contains(Path.GetFileName(frm.txtRutaXML.Text).Replace(" ", ""), eml.Replace(" ", "").Replace(vbCrLf & vbTab, ""))
                    Assert.Contains(".pdf", eml)

                    ' Cancelled: a reason is required, then the stand-in acknowledges it.
                    Assert.Contains("Factura NO cancelada. Debe escribir un motivo. Reintente.", Mensajes(Sub() frm.btnEliminar.PerformClick()))
                    frm.btnEliminar.Enabled = True
                    Mensajes(Sub() frm.btnEliminar.PerformClick(), respuesta:="Error en el precio")
                    Assert.Equal("C", Leer("SELECT Estatus FROM Facturas WHERE idFactura = @p0", idFactura))
                    Assert.True(File.Exists(frm.txtRutaXML.Text.Replace(".xml", "_Acuse.xml").Replace("\", "/")))
                End Using
            Finally
                DatosUsuario.CancelarFacturas = cancela
                timbrado.Kill()
                servidorCorreo.Kill()
                Leer("DELETE FROM EmpresaMail WHERE idEmpresa = 1")
                fnDatosEmpresaMail(1)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SaveRefusesPPDWithoutForm99AndAnInvoiceWithoutLines()
        Dim d As Datos = Sembrar()
        Using frm As frmFactura33 = NuevaFactura(d, 1, 50)
            frm.cbFormaPago.SelectedValue = "01"
            frm.cbMetodoPago.SelectedValue = "PPD"
            Assert.Equal({"Cuando se tiene el valor PPD en el campo MetodoPago se debe registrar la clave 99 en el campo FormaPago."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            frm.cbMetodoPago.SelectedValue = "PUE"
            frm.dgDetalle.Rows.Clear()
            Assert.Single(Mensajes(Sub() frm.btnGuardar.PerformClick()), Function(m) m.StartsWith("Debe agregar al comprobante a menos un concepto."))
        End Using
        Assert.Equal(0, CInt(Leer("SELECT COUNT(*) FROM Facturas F JOIN Cliente C ON C.idCliente = F.idCliente WHERE C.RFC = @p0", d.RFC)))
    End Sub

    ' ---- data, servers and dialogs ----

    Friend Class Datos
        Public idTipoDocumento, idProducto As Integer
        Public RFC, Identificador As String
    End Class

    Friend Function Leer(ByVal sql As String, ParamArray valores As Object()) As Object
        Return programa.Valor(sql, valores.Select(Function(v, i) New SqlParameter("@p" & i, v)).ToArray())
    End Function

    Private Function Id(ByVal sql As String, ParamArray valores As Object()) As Integer
        Return CInt(Leer(sql & "; SELECT CAST(SCOPE_IDENTITY() AS int)", valores))
    End Function

    ''' <summary>The SAT catalog rows a new install lacks, made once; then this test's document type, client and product.</summary>
    Friend Function Sembrar() As Datos
        Leer("IF NOT EXISTS (SELECT 1 FROM CONTA_Configuracion WHERE idEmpresa = 1) INSERT INTO CONTA_Configuracion (idEmpresa, CantidadCaracteresBusqueda, PermiteVentaNegativos, SumarProductosIguales, MostrarPreciosConImpuestos) VALUES (1,'3','0','1','0')")
        Leer("IF NOT EXISTS (SELECT 1 FROM EmpresaImpuestos WHERE idEmpresa = 1) INSERT INTO EmpresaImpuestos (idEmpresa, IVA) VALUES (1, 16)")
        Leer("IF NOT EXISTS (SELECT 1 FROM FormaPago33 WHERE ClaveFormaPago = '01') INSERT INTO FormaPago33 (ClaveFormaPago, FormaPago) VALUES ('01','Efectivo')")
        Leer("IF NOT EXISTS (SELECT 1 FROM FormaPago33 WHERE ClaveFormaPago = '99') INSERT INTO FormaPago33 (ClaveFormaPago, FormaPago) VALUES ('99','Por definir')")
        Leer("IF NOT EXISTS (SELECT 1 FROM MetodoPago33 WHERE ClaveMetodoPago = 'PUE') INSERT INTO MetodoPago33 (ClaveMetodoPago, MetodoPago) VALUES ('PUE','Pago en una sola exhibición')")
        Leer("IF NOT EXISTS (SELECT 1 FROM MetodoPago33 WHERE ClaveMetodoPago = 'PPD') INSERT INTO MetodoPago33 (ClaveMetodoPago, MetodoPago) VALUES ('PPD','Pago en parcialidades o diferido')")
        Leer("IF NOT EXISTS (SELECT 1 FROM CatalogoUsoCFDi WHERE ClaveUsoCFDi = 'G03') INSERT INTO CatalogoUsoCFDi (ClaveUsoCFDi, UsoCFDi, PersonaMoral) VALUES ('G03','Gastos en general','1')")
        Leer("IF NOT EXISTS (SELECT 1 FROM CondicionesPago WHERE CondicionesPago = 'CONTADO') INSERT INTO CondicionesPago (CondicionesPago) VALUES ('CONTADO')")
        Leer("IF NOT EXISTS (SELECT 1 FROM UnidadMedida WHERE ClaveUnidadMedida = 'H87') INSERT INTO UnidadMedida (UnidadMedida, ClaveUnidadMedida) VALUES ('Pieza','H87')")
        Leer("UPDATE UnidadMedida SET Estatus = 'A' WHERE ClaveUnidadMedida = 'H87'")
        ' An absolute files folder: Mono's File.Exists misses a relative path written with backslashes.
        Leer("UPDATE Empresa SET ClaveRegimenFiscal = '601', CodigoPostal = '45079', RutaArchivos = @p0 WHERE idEmpresa = 1", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ArchivosXML") & "/")
        fnDatosEmpresa(1)
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim d As New Datos
        d.RFC = "F" & Chr(65 + CInt("&H" & n.Substring(0, 2)) Mod 26) & Chr(65 + CInt("&H" & n.Substring(2, 2)) Mod 26) & "010101" & n.Substring(4, 3)
        d.Identificador = "FAC" & n
        d.idTipoDocumento = Id("INSERT INTO TipoDocumento (TipoDocumento, TipoComprobante, esCFD) VALUES (@p0,'ingreso',1)", "FACTURA " & n)
        Leer("INSERT INTO EmpresaFolios (idEmpresa, idTipoDocumento, Serie, FolioInicial, UltimoFolioUsado, Estatus) VALUES (1,@p0,'F',1,0,'A')", d.idTipoDocumento)
        Id("INSERT INTO Cliente (idEmpresa, Nombre, RFC, CodigoPostal, Estatus, DiasCredito, LimiteCredito) VALUES (1,@p0,@p1,'45079','A',0,0)", "Cliente " & n, d.RFC)
        Dim unidad As Integer = CInt(Leer("SELECT MIN(idUnidadMedida) FROM UnidadMedida WHERE ClaveUnidadMedida = 'H87'"))
        Dim familia As Integer = Id("INSERT INTO TipoProducto (Descripcion, TipoProducto, idEmpresa) VALUES (@p0,@p0,1)", "Familia " & n)
        d.idProducto = Id("INSERT INTO Productos (idEmpresa, Producto, Identificador, Precio, PrecioCompra, Existencia, Maximo, Minimo, idUnidadMedida, AplicaIVA, Estatus, ClaveProdServ, idTipoProducto, Modelo) VALUES (1,@p0,@p1,100,50,1000,0,0,@p2,1,'A','01010101',@p3,'')",
                          "Servicio " & n, d.Identificador, unidad, familia)
        Return d
    End Function

    ''' <summary>A throwaway CSD as the SAT issues it (DER .cer, PKCS#8 encrypted DER .key), saved through frmEmpresaCertificado.</summary>
    Private Sub CertificadoDePrueba()
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "jalvito-csd-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        Dim cer As String = Path.Combine(carpeta, "csd.cer"), key As String = Path.Combine(carpeta, "csd.key")
        Openssl(carpeta, "req -x509 -newkey rsa:2048 -nodes -keyout llave.pem -out cert.pem -days 30 -subj /CN=EMPRESA/x500UniqueIdentifier=AAA010101AAA -set_serial 0x3330303031303030303030333030303233373038")
        Openssl(carpeta, "x509 -in cert.pem -outform DER -out """ & cer & """")
        Openssl(carpeta, "pkcs8 -topk8 -in llave.pem -outform DER -v2 des3 -passout pass:12345678a -out """ & key & """")
        Using frm As New frmEmpresaCertificado
            frm.Show()
            Application.DoEvents()
            frm.txtRutaCertificado.Text = cer
            frm.txtRutaLlavePrivada.Text = key
            frm.txtContrasena.Text = "12345678a"
            Assert.Equal({"Certificado guardado."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
        End Using
    End Sub

    Private Shared Sub Openssl(ByVal carpeta As String, ByVal argumentos As String)
        Using p As Process = Process.Start(New ProcessStartInfo("openssl", argumentos) With {.WorkingDirectory = carpeta, .UseShellExecute = False, .RedirectStandardError = True})
            Dim err As String = p.StandardError.ReadToEnd()
            p.WaitForExit()
            Assert.True(p.ExitCode = 0, err)
        End Using
    End Sub

    ''' <summary>Starts the stamping stand-in, points the program at it and, as the test's own purchase, gives the company stamps.</summary>
    Private Function IniciarTimbrado() As Process
        Dim puerto As Integer = Programa.PuertoLibre()
        Dim dll As String = GetType(FacturacionTests).Assembly.GetCustomAttributes(Of AssemblyMetadataAttribute)().First(Function(a) a.Key = "TimbradoStandIn").Value
        Dim servidor As Process = Process.Start(New ProcessStartInfo("dotnet", $"""{dll}"" {puerto} ""{Path.Combine(Path.GetTempPath(), "jalvito-timbrado-" & Guid.NewGuid().ToString("N"))}""") With {.UseShellExecute = False})
        Programa.EsperarPuerto(puerto, servidor)
        Dim ajustes = jalviTo.My.MySettings.Default
        ajustes("jalviTo_com_talbezo_timbradodcs_FacturacionRALNEZO") = $"http://127.0.0.1:{puerto}/FacturacionRALNEZO.asmx"
        ajustes("jalviTo_com_talbezo_timbradodcs_WSTimbre_ws_generatemd") = $"http://127.0.0.1:{puerto}/WSTimbre.asmx"
        ajustes("jalviTo_com_talbezo_timbradodcs_WSCancelacion_ws_effectcancelation") = $"http://127.0.0.1:{puerto}/WSCancelacion.asmx"
        ajustes("ConsultaCFDIService") = $"http://127.0.0.1:{puerto}/ConsultaCFDIService.svc"
        Dim proveedor As Object = Activator.CreateInstance(GetType(frmFactura33).Assembly.GetType("jalviTo.com.talbezo.timbradodcs.FacturacionRALNEZO"))
        Dim cuenta As Integer = proveedor.Syberia_Timbres_Registrar("u", "c", 1, DatosEmpresa.RFC, "DEMO", "45079", "45079", "10", Format(Now, "yyyy-MM-dd"))
        ActualizaidSYBERIA(CStr(cuenta))
        Leer("INSERT INTO EmpresaTimbres (idEmpresa, FechaCompra, Referencia, Estatus) VALUES (1, GETDATE(), 'prueba', 'A')")
        fnDatosEmpresa(1)
        ' The program's folder ends with its separator when it runs as jalviTo.exe; the test host's does not.
        RutaAplicacion = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/"
        Return servidor
    End Function

    ''' <summary>An invoice of the test's type for its client with one line, filled as a user does, not yet saved.</summary>
    Private Function NuevaFactura(ByVal d As Datos, ByVal cantidad As Integer, ByVal precio As Decimal) As frmFactura33
        Dim frm As New frmFactura33
        frm.Show()
        Application.DoEvents()
        Assert.Empty(Mensajes(Sub()
                                  frm.cbTipoDocumento.SelectedValue = d.idTipoDocumento
                                  Manejador(frm, "cbTipoDocumento_Leave", EventArgs.Empty)
                                  frm.txtCodigoCliente.Text = d.RFC
                                  Manejador(frm, "dgClientes_CellContentClick", New DataGridViewCellEventArgs(0, 0), frm.dgClientes)
                                  frm.cbUsoCfdi.SelectedValue = "G03"
                                  frm.txtIdentificador.Text = d.Identificador
                                  Manejador(frm, "dgProductos_CellContentClick", New DataGridViewCellEventArgs(0, 0), frm.dgProductos)
                                  frm.txtCantidad.Text = CStr(cantidad)
                                  frm.txtPrecio.Text = CStr(precio)
                                  frm.btnAgregar.PerformClick()
                              End Sub))
        frm.cbFormaPago.SelectedValue = "01"
        frm.cbMetodoPago.SelectedValue = "PUE"
        Return frm
    End Function

    ''' <summary>Runs a form's own handler for a user's action on one of its controls.</summary>
    Friend Shared Sub Manejador(ByVal frm As Form, ByVal nombre As String, ByVal e As EventArgs, Optional ByVal control As Object = Nothing)
        frm.GetType().GetMethod(nombre, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(frm, {If(control, frm), e})
    End Sub

    ''' <summary>Runs an action and returns the texts of the message boxes it shows (closing them, or pressing the button given);
    ''' an input box gets the answer given, another dialog is handed to enDialogo, then closed.</summary>
    Friend Shared Function Mensajes(ByVal action As Action, Optional ByVal boton As String = Nothing, Optional ByVal respuesta As String = Nothing, Optional ByVal enDialogo As Action(Of Form) = Nothing) As List(Of String)
        Dim textos As New List(Of String)
        Dim antes As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Using t As New Timer() With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If antes.Contains(f) OrElse Not f.Modal Then Continue For
                                       antes.Add(f)
                                       Dim campo As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       If campo Is Nothing AndAlso enDialogo IsNot Nothing Then enDialogo(f)
                                       textos.Add(If(campo Is Nothing, f.Text, CStr(campo.GetValue(f))))
                                       Dim caja As TextBox = f.Controls.OfType(Of TextBox)().FirstOrDefault()
                                       If respuesta IsNot Nothing AndAlso caja IsNot Nothing Then
                                           caja.Text = respuesta
                                           CType(f.AcceptButton, Button).PerformClick()
                                           Continue For
                                       End If
                                       Dim b As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(x) x.Text.Replace("&", "") = boton)
                                       If b IsNot Nothing Then b.PerformClick() Else f.Close()
                                   Next
                               End Sub
            t.Start()
            action()
            t.Stop()
        End Using
        Return textos
    End Function

End Class
