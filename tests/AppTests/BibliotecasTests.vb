Imports System.Data.SqlClient
Imports System.IO
Imports System.IO.Compression
Imports System.Reflection
Imports jalviTo
Imports Xunit

''' <summary>
''' The outside libraries as the program's own forms call them: the barcode it draws, the
''' zip of a period's invoices, the export of a report grid to Excel and the import of a sheet into
''' an invoice, each on input the test makes.
''' </summary>
<Collection("Programa")>
Public Class BibliotecasTests
    Implements IDisposable

    Private ReadOnly programa As Programa
    Private ReadOnly cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
    Private ReadOnly exportar As String = DatosUsuario.ExportarExcel

    Public Sub New(ByVal programa As Programa)
        Me.programa = programa
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-MX")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Threading.Thread.CurrentThread.CurrentCulture = cultura
        DatosUsuario.ExportarExcel = exportar
    End Sub

    <Fact>
    Public Sub SizeAndColourLabelsStoreABarcodeThatReadsBackAsTheCode()
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim idProducto As Integer = Id("INSERT INTO Productos (idEmpresa, Producto, Identificador, Precio, Estatus) VALUES (1, @p0, @p1, 10, 'A')", "Playera " & n, "TC" & n)
        Dim idTalla As Integer = Id("INSERT INTO ProductosTallaColor (idProducto, Codigo, ExistenciaTallaColor, idAlmacen) VALUES (@p0, @p1, 2, 1)", idProducto, "75" & n)

        Using frm As New frmBuscaTallasColores
            frm.Show()
            Application.DoEvents()
            frm.txtIdentificador.Text = "TC" & n
            Assert.Empty(Dialogos.Cerrando(Sub() frm.btnBuscar.PerformClick()))
            Assert.Equal(1, frm.dgTallasColores.RowCount)
            Assert.Equal({"frmImprimirCodigoBarrasTallasColores"}, Ventanas(Sub() frm.btnImprimir.PerformClick()))
        End Using

        Dim imagen As Byte() = CType(Leer("SELECT CodigoBarras FROM ProductosTallaColor WHERE idProductoTallaColor = @p0", idTalla), Byte())
        Using ms As New MemoryStream(imagen), dibujo As New Bitmap(ms)
            Dim lector As New ZXing.BarcodeReader()
            lector.Options.PossibleFormats = {ZXing.BarcodeFormat.CODE_128}
            lector.Options.TryHarder = True
            Dim leido As ZXing.Result = lector.Decode(dibujo)
            Assert.NotNull(leido)
            Assert.Equal("75" & n, leido.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ThePeriodsInvoicesAreZippedWithTheirFilesOnly()
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "jalvito-zip-" & Guid.NewGuid().ToString("N")) & "/"
        Directory.CreateDirectory(carpeta)
        Dim xml As String = carpeta & "F1.xml"
        File.WriteAllText(xml, "<cfdi/>")
        File.WriteAllText(carpeta & "F1.pdf", "%PDF-1.4")
        Dim rutaArchivosAntes As String = RutaArchivos
        RutaArchivos = carpeta
        Try
            Dim idConArchivo As Integer = Venta(#2/3/1982#, 116, xml)
            Venta(#2/20/1982#, 50, carpeta & "NoExiste.xml")
            Using frm As New frmReporteCFDiPeriodo
                Dialogos.Cerrando(Sub()
                                      frm.Show()
                                      Application.DoEvents()
                                  End Sub)
                frm.dtpFechaInicial.Value = #2/1/1982#
                frm.dtpFechaFinal.Value = #2/28/1982#
                Assert.Empty(Mensajes.Atendiendo(Sub() frm.btnBuscar.PerformClick()))
                Assert.Equal(2, frm.dgFacturas.RowCount)
                ' After the zip is written the mail form opens with it.
                Assert.Equal({"frmMailZIP"}, Ventanas(Sub() frm.btnZIP.PerformClick()))
            End Using
            Dim zip As String = Assert.Single(Directory.GetFiles(carpeta & "ArchivosZIP", "Facturas_del_*1982*.zip"))
            Using archivo As ZipArchive = ZipFile.OpenRead(zip)
                Assert.Equal({"F1.pdf", "F1.xml"}, archivo.Entries.Select(Function(e) e.Name).OrderBy(Function(x) x))
                Using lector As New StreamReader(archivo.Entries.First(Function(e) e.Name = "F1.xml").Open())
                    Assert.Equal("<cfdi/>", lector.ReadToEnd())
                End Using
            End Using
        Finally
            RutaArchivos = rutaArchivosAntes
            Directory.Delete(carpeta, True)
        End Try
    End Sub

    <Fact>
    Public Sub ProfitReportIsExportedToAnExcelWorkbookWithItsFigures()
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim idProducto As Integer = Id("INSERT INTO Productos (idEmpresa, Producto, Identificador, Precio, PrecioCompra, Estatus) VALUES (1, @p0, @p1, 100, 40, 'A')", "Silla " & n, "SI" & n)
        Dim idFactura As Integer = Venta(#4/10/1981#, 348, Nothing)
        Leer("INSERT INTO FacturasDetalle (idFactura, idProducto, Cantidad, PrecioFinal, PorcientoIVA, SubTotalConDescuentoDetalle) VALUES (@p0, @p1, 3, 100, 0.16, 300)", idFactura, idProducto)
        Dim libro As String = Path.Combine(Path.GetTempPath(), "utilidad-" & n & ".xls")
        ' Export is offered only to a user with the Excel permission.
        DatosUsuario.ExportarExcel = "1"

        Using frm As New frmReporteEspecialUtilidad
            frm.Show()
            Application.DoEvents()
            frm.dtpFechaInicial.Value = #4/1/1981#
            frm.dtpFechaFinal.Value = #4/30/1981#
            Assert.Empty(Dialogos.Cerrando(Sub() frm.btnBuscar.PerformClick()))
            Dim fila As DataGridViewRow = Assert.Single(frm.dgFacturas.Rows.Cast(Of DataGridViewRow)())
            Assert.Equal(180D, CDec(fila.Cells("UtilidadBruta").Value))
            Assert.Empty(ConArchivo(Sub() frm.btnExport.PerformClick(), libro))
        End Using

        Using archivo As New FileStream(libro, FileMode.Open, FileAccess.Read)
            Dim hoja As NPOI.SS.UserModel.ISheet = New NPOI.HSSF.UserModel.HSSFWorkbook(archivo).GetSheetAt(0)
            Dim encabezados As List(Of String) = hoja.GetRow(0).Cells.Select(Function(c) c.StringCellValue).ToList()
            Dim valor = Function(titulo As String) hoja.GetRow(1).Cells.First(Function(c) c.ColumnIndex = hoja.GetRow(0).Cells.First(Function(h) h.StringCellValue = titulo).ColumnIndex)
            Assert.Equal("Silla " & n, valor("Producto").StringCellValue)
            Assert.Equal(3.0, valor("Cantidad").NumericCellValue)
            Assert.Equal(120.0, valor("Costo Extendido").NumericCellValue)
            Assert.Equal(180.0, valor("Utilidad Bruta").NumericCellValue)
            ' The hidden date columns are left out.
            Assert.DoesNotContain("FechaInicial", encabezados)
            Assert.Equal(2, hoja.PhysicalNumberOfRows)
        End Using
        File.Delete(libro)
    End Sub

    <Fact>
    Public Sub InvoiceImportsTheUnbilledSalesOfASheetAsLines()
        Dim d As FacturacionTests.Datos = New FacturacionTests(programa).Sembrar()
        ' The defaults row (general public client, generic sales concept), as the other areas' tests make it; no screen writes it.
        Leer("IF NOT EXISTS (SELECT 1 FROM Predeterminados) BEGIN INSERT INTO Cliente (Nombre, RFC, idEmpresa, Estatus) VALUES ('Público en general', 'XAXX010101000', 1, 'A'); " &
             "INSERT INTO Predeterminados (idCliente) VALUES (SCOPE_IDENTITY()) END")
        Leer("UPDATE Predeterminados SET VENTAS = @p0 WHERE VENTAS IS NULL", d.idProducto)
        Dim n As String = d.Identificador
        Dim libro As String = Path.Combine(Path.GetTempPath(), "ventas-" & n & ".xlsx")
        Using nuevo As New NPOI.XSSF.UserModel.XSSFWorkbook(), archivo As New FileStream(libro, FileMode.Create)
            Dim hoja = nuevo.CreateSheet("Ventas")
            Dim filas As Object()() = {New Object() {"Folio", "Total", "Facturado", "IVA"},
                                       New Object() {"N1" & n, 116, 0, 1},
                                       New Object() {"N2" & n, 80, 1, 1},
                                       New Object() {"N3" & n, 50, 0, 0}}
            For r As Integer = 0 To filas.Length - 1
                Dim fila = hoja.CreateRow(r)
                For c As Integer = 0 To 3
                    If TypeOf filas(r)(c) Is String Then fila.CreateCell(c).SetCellValue(CStr(filas(r)(c))) Else fila.CreateCell(c).SetCellValue(CDbl(filas(r)(c)))
                Next
            Next
            nuevo.Write(archivo)
        End Using

        Using frm As New frmFactura33
            frm.Show()
            Application.DoEvents()
            ' Ctrl+X asks for the workbook; billed rows are left out.
            Assert.Empty(ConArchivo(Sub() FacturacionTests.Manejador(frm, "frmFactura_KeyUp", New KeyEventArgs(Keys.Control Or Keys.X)), libro))
            Assert.Equal({"N1" & n, "N3" & n}, frm.dgDetalle.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)))
            Assert.Equal(166D, CDec(frm.txtTotal.Text.Replace("$", "").Replace(",", "")))
        End Using
        File.Delete(libro)
    End Sub

    <Fact>
    Public Sub PrintingAStampedInvoiceShowsAQRThatReadsBackAsItsVerificationAddress()
        Dim d As FacturacionTests.Datos = New FacturacionTests(programa).Sembrar()
        Dim uuid As String = Guid.NewGuid().ToString().ToUpper()
        Dim xml As String = Path.Combine(Path.GetTempPath(), "qr-" & d.Identificador & ".xml")
        File.WriteAllText(xml, "<cfdi:Comprobante xmlns:cfdi=""http://www.sat.gob.mx/cfd/3""/>")
        Dim idFactura As Integer = Id("INSERT INTO Facturas (idEmpresa, idTipoDocumento, idCliente, Fecha, Serie, Folio, SubTotalAntesDescuento, SubTotalConDescuento, ImporteIVA, Total, Estatus, UUID, SelloDigital, RutaXML, idFormaPago, idMetodoPago, UsoCFDi, idMoneda) " &
                                      "SELECT 1, @p0, idCliente, GETDATE(), 'F', 7, 200, 200, 32, 232, 'A', @p1, 'SELLO+DEL+EMISOR/TERMINA=ABCD1234', @p2, '01', 'PUE', 'G03', 1 FROM Cliente WHERE RFC = @p3",
                                      d.idTipoDocumento, uuid, xml, d.RFC)
        ' The program's folder ends with its separator when it runs as jalviTo.exe; the test host's does not.
        RutaAplicacion = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/"

        ' The invoice is opened as a user does: Buscar, the invoice found by its UUID, double click.
        Dim imagen As Byte() = Nothing
        Dim frm As frmFactura33 = jalviTo.My.MyProject.Forms.frmFactura33
        Try
            frm.Show()
            Application.DoEvents()
            FacturacionTests.Mensajes(Sub() frm.btnBuscar.PerformClick(), enDialogo:=
                Sub(f)
                    Dim buscar As frmBuscarFactura33 = CType(f, frmBuscarFactura33)
                    buscar.txtUUID.Text = uuid
                    buscar.btnBuscar.PerformClick()
                    buscar.dgFacturas.CurrentCell = buscar.dgFacturas.Rows(0).Cells("Folio")
                    FacturacionTests.Manejador(buscar, "dgFacturas_CellDoubleClick", New DataGridViewCellEventArgs(0, 0), buscar.dgFacturas)
                End Sub)
            Assert.Equal(CStr(idFactura), frm.txtidFactura.Text)
            ' Imprimir stores the QR for the print form (SPFactura's CodigoBarras) while it shows, and clears it after.
            FacturacionTests.Mensajes(Sub() frm.btnImprimir.PerformClick(), enDialogo:=
                Sub(f)
                    If TypeOf f Is frmImprimirFactura33 Then imagen = CType(Leer("SELECT Codigobarras FROM Facturas WHERE idFactura = @p0", idFactura), Byte())
                End Sub)
            Assert.Equal(DBNull.Value, Leer("SELECT Codigobarras FROM Facturas WHERE idFactura = @p0", idFactura))
        Finally
            frm.Close()
            File.Delete(xml)
            File.Delete(Path.ChangeExtension(xml, ".pdf"))
        End Try

        Assert.NotNull(imagen)
        Using ms As New MemoryStream(imagen), dibujo As New Bitmap(ms)
            Dim lector As New ZXing.BarcodeReader()
            lector.Options.PossibleFormats = {ZXing.BarcodeFormat.QR_CODE}
            ' The image is the symbol alone; ZXing's finder search misses about 1 in 200 such symbols.
            lector.Options.PureBarcode = True
            Dim leido As ZXing.Result = lector.Decode(dibujo)
            Assert.NotNull(leido)
            Assert.Equal("https://verificacfdi.facturaelectronica.sat.gob.mx/default.aspx?&id=" & uuid & "&re=" & DatosEmpresa.RFC & "&rr=" & d.RFC & "&tt=232.00&fe=ABCD1234", leido.Text)
        End Using
    End Sub

    ' ---- data and dialogs ----

    Private Function Leer(ByVal sql As String, ParamArray valores As Object()) As Object
        Return programa.Valor(sql, valores.Select(Function(v, i) New SqlParameter("@p" & i, If(v, DBNull.Value))).ToArray())
    End Function

    Private Function Id(ByVal sql As String, ParamArray valores As Object()) As Integer
        Return CInt(Leer(sql & "; SELECT CAST(SCOPE_IDENTITY() AS int)", valores))
    End Function

    ''' <summary>An active sale of the signed-in user with a folio, as the period reports list them.</summary>
    Private Function Venta(ByVal fecha As Date, ByVal total As Decimal, ByVal rutaXML As String) As Integer
        Return Id("INSERT INTO Facturas (idEmpresa, Fecha, Folio, Serie, Total, SubTotalConDescuento, Estatus, idUsuario, RutaXML) VALUES (1, @p0, 1, 'Z', @p1, @p1, 'A', @p2, @p3)",
                  fecha, total, idUsuario, rutaXML)
    End Function

    ''' <summary>Runs an action and returns the type names of the windows (not message boxes) it opens, closing each.</summary>
    Private Shared Function Ventanas(ByVal accion As Action) As List(Of String)
        Dim nombres As New List(Of String)
        Mensajes.Atendiendo(accion, ventana:=Sub(f) nombres.Add(f.GetType().Name))
        Return nombres
    End Function

    ''' <summary>
    ''' Runs an action that asks for a file: the file dialog gets the path and its Open/Save button, as a
    ''' user types it; every other dialog is closed and its message returned.
    ''' </summary>
    Private Shared Function ConArchivo(ByVal accion As Action, ByVal ruta As String) As List(Of String)
        Dim antes As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim textos As New List(Of String)
        Using t As New Timer() With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If antes.Contains(f) OrElse Not f.Modal Then Continue For
                                       antes.Add(f)
                                       Dim dueño As Object = f.GetType().GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic)?.GetValue(f)
                                       If TypeOf dueño Is FileDialog Then
                                           Dim campo = Function(nombre As String) GetType(FileDialog).GetField(nombre, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dueño)
                                           CType(campo("fileNameComboBox"), ComboBox).Text = ruta
                                           CType(campo("openSaveButton"), Button).PerformClick()
                                       Else
                                           Dim mensaje As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                           textos.Add(f.Text & ": " & If(mensaje Is Nothing, f.GetType().Name, CStr(mensaje.GetValue(f))))
                                           f.Close()
                                       End If
                                   Next
                               End Sub
            t.Start()
            accion()
            t.Stop()
        End Using
        Return textos
    End Function

End Class
