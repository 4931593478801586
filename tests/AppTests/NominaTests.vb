Imports System.Data.SqlClient
Imports jalviTo
Imports Xunit

''' <summary>
''' Payroll: employees, payrolls, receipt templates, the time clock and the payroll reports, payroll
''' receipts (frmRecibosNomina33) and withholdings (frmRetenciones) stamped through the stand-ins,
''' and the rules they rest on.
''' </summary>
<Collection("Programa")>
Public Class NominaTests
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

    Private Function Leer(ByVal sql As String, ParamArray valores As Object()) As Object
        Dim parametros As New List(Of SqlParameter)
        For i As Integer = 0 To valores.Length - 1
            parametros.Add(New SqlParameter("@p" & i, valores(i)))
        Next
        Return programa.Valor(sql, parametros.ToArray())
    End Function

    Private Function Id(ByVal sql As String, ParamArray valores As Object()) As Integer
        Return CInt(Leer(sql & "; SELECT CAST(SCOPE_IDENTITY() AS int)", valores))
    End Function

    ''' <summary>The SAT and address catalog rows an employee needs, which a new install lacks.</summary>
    Private Sub SembrarCatalogos()
        Leer("IF NOT EXISTS (SELECT 1 FROM NOMINA_TipoRegimen WHERE ClaveTipoRegimen = '09') INSERT INTO NOMINA_TipoRegimen (ClaveTipoRegimen, TipoRegimen) VALUES ('09','Asimilados Honorarios')")
        Leer("IF NOT EXISTS (SELECT 1 FROM NOMINA_TipoContrato WHERE ClaveTipoContrato = '99') INSERT INTO NOMINA_TipoContrato (ClaveTipoContrato, TipoContrato) VALUES ('99','Otro contrato')")
        Leer("IF NOT EXISTS (SELECT 1 FROM Paises WHERE ClavePais = 'MEX') INSERT INTO Paises (ClavePais, Pais) VALUES ('MEX','México')")
        Leer("IF NOT EXISTS (SELECT 1 FROM Estados WHERE ClaveEstado = 'JAL') INSERT INTO Estados (Descripcion, ClavePais, ClaveEstado, Estado) VALUES ('Jalisco','MEX','JAL','Jalisco')")
    End Sub

    ''' <summary>An employee under regime 09 (fees), which takes no social security data, filled as a user does.</summary>
    Private Shared Sub LlenarEmpleado(ByVal f As frmEmpleados, ByVal numero As String, ByVal rfc As String)
        f.txtNumeroEmpleado.Text = numero
        f.txtNombreEmpleado.Text = "Empleado " & numero
        f.txtRFC.Text = rfc
        f.txtCURP.Text = "GAXX800101HJCRRN09"
        SeleccionarTexto(f.cbTipoRegimen, "09 ")
        SeleccionarTexto(f.cbTipoContrato, "99 ")
        f.cbPais.SelectedValue = "MEX"
        f.cbEstado.SelectedValue = "JAL"
        f.cbClaveEntFed.SelectedValue = "JAL"
        f.cbEstatus.SelectedIndex = f.cbEstatus.Items.Count - 1
        f.cbPlantillaRecibo.SelectedIndex = f.cbPlantillaRecibo.Items.Count - 1
        f.cbSindicalizado.SelectedIndex = f.cbSindicalizado.Items.Count - 1
    End Sub

    Private Shared Sub SeleccionarTexto(ByVal combo As ComboBox, ByVal inicio As String)
        For i As Integer = 0 To combo.Items.Count - 1
            If combo.GetItemText(combo.Items(i)).StartsWith(inicio) Then combo.SelectedIndex = i
        Next
    End Sub

    Private Shared Sub SeleccionarValor(ByVal combo As ComboBox, ByVal valor As Integer)
        combo.SelectedIndex = Enumerable.Range(0, combo.Items.Count).First(Function(i) CStr(combo.Items(i)(combo.ValueMember)) = CStr(valor))
    End Sub

    <Fact>
    Public Sub UnEmpleadoSeGuardaYSuNumeroNoSeRepite()
        SembrarCatalogos()
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Using f As New frmEmpleados
            f.Show()
            Application.DoEvents()
            LlenarEmpleado(f, "N" & n, "GAXX800101" & n.Substring(0, 3))
            Dialogos.Cerrando(Sub() f.btnGuardar.PerformClick())
            Assert.Equal(1, CInt(Leer("SELECT COUNT(*) FROM Empleados WHERE NumeroEmpleado = @p0 AND idEmpresa = 1", "N" & n)))
        End Using
        Using f As New frmEmpleados
            f.Show()
            Application.DoEvents()
            LlenarEmpleado(f, "N" & n, "GOXX800101" & n.Substring(0, 3))
            Dim mensajes = Dialogos.Cerrando(Sub() f.btnGuardar.PerformClick())
            Assert.Contains(mensajes, Function(m) m.StartsWith(DatosEmpresa.Nombre))
            Assert.Equal(1, CInt(Leer("SELECT COUNT(*) FROM Empleados WHERE NumeroEmpleado = @p0 AND idEmpresa = 1", "N" & n)))
            f.txtRFC.Text = "GAXX80010"
            mensajes = Dialogos.Cerrando(Sub() f.btnGuardar.PerformClick())
            Assert.Contains(mensajes, Function(m) m.StartsWith("ERROR"))
        End Using
    End Sub

    <Fact>
    Public Sub UnNombreConApostrofeSeGuardaTalCualAunqueElPrimerIntentoFalle()
        SembrarCatalogos()
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Using f As New frmEmpleados
            f.Show()
            Application.DoEvents()
            LlenarEmpleado(f, "A" & n, "OAXX800101" & n.Substring(0, 3))
            Dialogos.Cerrando(Sub() f.btnGuardar.PerformClick())
        End Using
        Using f As New frmEmpleados
            f.Show()
            Application.DoEvents()
            ' The number is taken, so the save is refused; the user gives another and saves again.
            LlenarEmpleado(f, "A" & n, "ONXX800101" & n.Substring(0, 3))
            f.txtNombreEmpleado.Text = "O'Neil " & n
            Dialogos.Cerrando(Sub() f.btnGuardar.PerformClick())
            f.txtNumeroEmpleado.Text = "B" & n
            Dialogos.Cerrando(Sub() f.btnGuardar.PerformClick())
        End Using
        Assert.Equal("O'Neil " & n, CStr(Leer("SELECT NombreEmpleado FROM Empleados WHERE NumeroEmpleado = @p0 AND idEmpresa = 1", "B" & n)))
    End Sub

    <Fact>
    Public Sub LimpiarDejaElEmpleadoNuevoConSusListasEnBlanco()
        SembrarCatalogos()
        Using f As New frmEmpleados
            f.Show()
            Application.DoEvents()
            LlenarEmpleado(f, "L1", "LAXX800101AAA")
            f.btnLimpiar.PerformClick()
            Assert.Equal("", f.txtNumeroEmpleado.Text)
            Assert.StartsWith("..", f.cbTipoRegimen.Text)
            Assert.Equal("0", f.cbPais.SelectedValue)
            Assert.Equal("0.00", f.txtPrecioSalarioBaseCotApor.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LaChecadaDeEntradaSeRegistraUnaVezAlDia()
        Using f As New frmChecador
            f.Show()
            Application.DoEvents()
            Assert.True(f.btnEntradaOficina.Enabled)
            Assert.False(f.btnSalidaComer.Enabled)
            Dialogos.Cerrando(Sub() f.btnEntradaOficina.PerformClick())
        End Using
        Using f As New frmChecador
            f.Show()
            Application.DoEvents()
            Assert.False(f.btnEntradaOficina.Enabled)
            Assert.NotEqual("", f.lblEntradaOficina.Text)
            Assert.True(f.btnSalidaComer.Enabled)
        End Using
        Assert.Equal(1, CInt(Leer("SELECT COUNT(*) FROM Checador WHERE idUsuario = @p0 AND TipoOperacion = 'EO' AND Fecha >= @p1", idUsuario, Today)))
    End Sub

    <Fact>
    Public Sub ElReporteDelChecadorDaLosMinutosDeCadaTurnoDelPeriodo()
        ' A day of the user's clock-ins: office in 09:00, out to lunch 13:30, back 14:30, out 18:00.
        For Each checada In {({"EO", "2031-05-06 09:00"}), ({"SC", "2031-05-06 13:30"}), ({"EC", "2031-05-06 14:30"}), ({"SO", "2031-05-06 18:00"})}
            Leer("INSERT INTO checador (idUsuario, tipooperacion, Fecha) VALUES (@p0, @p1, @p2)", idUsuario, checada(0), Date.Parse(checada(1), Globalization.CultureInfo.InvariantCulture))
        Next
        Dim pdf As String = IO.Path.Combine(IO.Path.GetTempPath(), "checador-" & Guid.NewGuid().ToString("N") & ".pdf")
        Dim tiempos As String() = Nothing
        ' Opened as its menu item does (a dialog); a period without dates is refused, then the period is printed.
        FacturacionTests.Mensajes(Sub() Call New frmImprimirChecador().ShowDialog(),
            enDialogo:=Sub(d)
                           Dim f As frmImprimirChecador = CType(d, frmImprimirChecador)
                           f.txtFechaInicial.Text = ""
                           Assert.Equal({"Capture las fechas del periodo."}, FacturacionTests.Mensajes(Sub() f.btnImprimir.PerformClick()))
                           f.txtFechaInicial.Text = "01/05/2031"
                           f.txtFechaFinal.Text = "31/05/2031"
                           f.btnImprimir.PerformClick()
                           Dim fila As DataGridViewRow = f.crReporteChecador.Controls.OfType(Of DataGridView)().First().Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("Fecha").Value) = "06/05/2031")
                           tiempos = {CStr(fila.Cells("TiempoManana").Value), CStr(fila.Cells("TiempoTarde").Value)}
                           CType(f.crReporteChecador.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument).Export(New CrystalDecisions.Shared.ExportOptions With {
                               .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile,
                               .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat,
                               .DestinationOptions = New CrystalDecisions.Shared.DiskFileDestinationOptions With {.DiskFileName = pdf}})
                       End Sub)
        Assert.Equal({"270", "210"}, tiempos)
        Assert.StartsWith("%PDF", IO.File.ReadAllText(pdf))
        IO.File.Delete(pdf)
    End Sub

    <Fact>
    Public Sub UnaNominaSeGuardaConLosDiasDelPeriodoYNoAlReves()
        Dim periodicidad As Integer = CInt(Leer("INSERT INTO NOMINA_PeriodicidadPago (ClavePeriodicidadPago, PeriodicidadPago) VALUES ('04', @p0); SELECT CAST(SCOPE_IDENTITY() AS int)", "Quincenal " & Guid.NewGuid().ToString("N")))
        Dim descripcion As String = "Quincena " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim fechas = Sub(f As frmDatosNomina33, inicial As String, final As String)
                         f.txtFechaInicialPago.Text = inicial
                         f.txtFechaFinalPago.Text = final
                         Dim salir = GetType(frmDatosNomina33).GetMethod("txtFechaInicialPago_Leave", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                         Dialogos.Cerrando(Sub()
                                               salir.Invoke(f, {f.txtFechaInicialPago, EventArgs.Empty})
                                               salir.Invoke(f, {f.txtFechaFinalPago, EventArgs.Empty})
                                           End Sub)
                     End Sub
        Using f As New frmDatosNomina33
            Assert.Empty(Dialogos.Cerrando(Sub()
                                               f.Show()
                                               Application.DoEvents()
                                               f.txtDescripcion.Text = descripcion
                                               f.cbTipoNomina.SelectedValue = "O"
                                               f.cbPeriodicidadPago.SelectedValue = periodicidad
                                           End Sub))
            fechas(f, "15/12/2026", "01/12/2026")
            Dim mensajes = Dialogos.Cerrando(Sub() f.btnGuardar.PerformClick())
            Assert.NotEmpty(mensajes)
            Assert.Equal(0, CInt(Leer("SELECT COUNT(*) FROM NOMINA WHERE Descripcion = @p0", descripcion)))

            fechas(f, "01/12/2026", "15/12/2026")
            Assert.Equal("15", f.txtNumDiasPagados.Text)
            Assert.Equal("15/12/2026", f.txtFechaPago.Text)
            Dialogos.Cerrando(Sub() f.btnGuardar.PerformClick())
        End Using
        Assert.Equal(15, CInt(Leer("SELECT NumDiasPagados FROM NOMINA WHERE Descripcion = @p0 AND idTipoNomina = 'O'", descripcion)))
        Assert.Equal(New Date(2026, 12, 15), CDate(Leer("SELECT FechaPago FROM NOMINA WHERE Descripcion = @p0", descripcion)))
    End Sub

    <Fact>
    Public Sub UnaPlantillaSumaSusPercepcionesYDeduccionesYSeGuarda()
        Leer("IF NOT EXISTS (SELECT 1 FROM NOMINA_TipoPercepcion WHERE ClaveTipoPercepcion = '001') INSERT INTO NOMINA_TipoPercepcion (ClaveTipoPercepcion, ClavePercepcion, TipoPercepcion) VALUES ('001','001','Sueldos, Salarios')")
        Leer("IF NOT EXISTS (SELECT 1 FROM NOMINA_TipoDeduccion WHERE ClaveTipoDeduccion = '002') INSERT INTO NOMINA_TipoDeduccion (ClaveTipoDeduccion, ClaveDeduccion, TipoDeduccion) VALUES ('002','002','ISR')")
        Dim nombre As String = "Plantilla " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using f As New frmPlantillaRecibos
            f.Show()
            Application.DoEvents()
            f.txtNombrePlantilla.Text = nombre
            Dim sinPercepciones = Dialogos.Cerrando(Sub() f.btnGuardar.PerformClick())
            Assert.NotEmpty(sinPercepciones)
            Assert.Equal(0, CInt(Leer("SELECT COUNT(*) FROM NOMINA_PlantillaRecibos WHERE NombrePlantilla = @p0", nombre)))

            Dialogos.Cerrando(Sub()
                                  f.txtTipoPercepcion.Text = "001"
                                  ComprasInventariosTests.Tecla(f, "txtClavePercepcion_KeyPress", ChrW(13))
                                  f.txtImporteGravadoPercepcion.Text = "1000"
                                  f.txtImporteExentoPercepcion.Text = "200"
                                  f.btnAgregarPercepciones.PerformClick()
                                  f.txtTipoDeduccion.Text = "002"
                                  ComprasInventariosTests.Tecla(f, "txtTipoDeduccion_KeyPress", ChrW(13))
                                  f.txtImporteGravadoDeduccion.Text = "150"
                                  f.btnAgregarDeducciones.PerformClick()
                              End Sub)
            Assert.Equal(Format(1200, "c"), f.txtTotalPercepciones.Text)
            Assert.Equal(Format(150, "c"), f.txtTotalISR.Text)
            Assert.Equal(Format(1050, "c"), f.txtNetoCobrar.Text)
            Dialogos.Cerrando(Sub() f.btnGuardar.PerformClick())
        End Using
        Dim id As Integer = CInt(Leer("SELECT idPlantillaRecibo FROM NOMINA_PlantillaRecibos WHERE NombrePlantilla = @p0", nombre))
        Assert.Equal(1000.0, CDbl(Leer("SELECT ImporteGravadoPercepcion FROM NOMINA_PlantillaReciboPercepcion WHERE idPlantillaRecibo = @p0 AND ClavePercepcion = '001'", id)))
        Assert.Equal("002", CStr(Leer("SELECT TipoDeduccion FROM NOMINA_PlantillaReciboDeduccion WHERE idPlantillaRecibo = @p0", id)))
    End Sub

    <Fact>
    Public Sub ElReporteDeRecibosPorFechaDePagoMuestraLosRecibosDelPeriodo()
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim idEmpleado As Integer = CInt(Leer("INSERT INTO Empleados (idEmpresa, NumeroEmpleado, NombreEmpleado, RFC, CURP) VALUES (1, @p0, @p1, @p2, 'GAXX800101HJCRRN09'); SELECT CAST(SCOPE_IDENTITY() AS int)", "R" & n, "Recibo " & n, "RAXX800101" & n.Substring(0, 3)))
        Dim idNomina As Integer = CInt(Leer("INSERT INTO NOMINA (idEmpresa, Descripcion, FechaInicialPago, FechaFinalPago, FechaPago, NumDiasPagados, idTipoNomina) VALUES (1, @p0, '20310301', '20310315', '20310315', 15, 'O'); SELECT CAST(SCOPE_IDENTITY() AS int)", "Quincena " & n))
        ' A receipt row as frmRecibosNomina33 saves it.
        Leer("INSERT INTO NOMINA_Movimientos (idNomina, idEmpleado, idEmpresa, Estatus, Fecha, NETO, TotalPercepciones, TotalDeducciones, ISR, TotalOtroPago, TotalIncapacidad, TotalHorasExtra, Serie, Folio) VALUES (@p0, @p1, 1, 'A', GETDATE(), 1050, 1200, 150, 150, 0, 0, 0, 'N', 1)", idNomina, idEmpleado)
        Using f As New frmReporteNominaFechaPago
            f.Show()
            Application.DoEvents()
            f.txtFechaInicialPago.Text = "01/03/2031"
            f.txtFechaFinalPago.Text = "31/03/2031"
            Assert.Empty(Dialogos.Cerrando(Sub() f.btnBuscar.PerformClick()))
            Dim fila As DataGridViewRow = Assert.Single(f.dgRecibos.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells("NumeroEmpleado").Value) = "R" & n)
            Assert.Equal(1050.0, CDbl(fila.Cells("Neto").Value))
            ' Leaving the start box while the end date is still being typed searches nothing and says nothing.
            f.txtFechaFinalPago.Text = "3"
            Assert.Empty(Dialogos.Cerrando(Sub() FacturacionTests.Manejador(f, "txtFechaInicial_Leave", EventArgs.Empty, f.txtFechaInicialPago)))
        End Using
        Dim pdf As String = IO.Path.Combine(IO.Path.GetTempPath(), "recibos-" & n & ".pdf")
        Using impresion As New frmImprimirReporteNominaFechaPago("20310301", "20310331")
            Assert.Empty(Dialogos.Cerrando(Sub()
                                               impresion.Show()
                                               Application.DoEvents()
                                           End Sub))
            Dim reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = impresion.crRecibosFechaPago.ReportSource
            reporte.Export(New CrystalDecisions.Shared.ExportOptions With {
                .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile,
                .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat,
                .DestinationOptions = New CrystalDecisions.Shared.DiskFileDestinationOptions With {.DiskFileName = pdf}})
        End Using
        Assert.StartsWith("%PDF", IO.File.ReadAllText(pdf))
        IO.File.Delete(pdf)
    End Sub

    ' ---- payroll receipts and withholdings: stamped, printed and mailed through the stand-ins ----

    ''' <summary>The company, its CSD, the stamping stand-in and an SMTP stand-in that keeps mail in a folder, as FacturacionTests starts them.</summary>
    Private Function Servidores(ByVal correo As String) As Process()
        Dim fac As New FacturacionTests(programa)
        ' The issuer's regime and postal code; a files folder of this test's own.
        Leer("UPDATE Empresa SET ClaveRegimenFiscal = '601', CodigoPostal = '45079', RutaArchivosNomina = @p0 WHERE idEmpresa = 1", IO.Path.Combine(IO.Path.GetTempPath(), "jalvito-recibos-" & Guid.NewGuid().ToString("N")) & "/")
        Dim puerto As Integer = Programa.PuertoLibre()
        Dim smtp As String = Reflection.CustomAttributeExtensions.GetCustomAttributes(Of Reflection.AssemblyMetadataAttribute)(GetType(NominaTests).Assembly).First(Function(a) a.Key = "SmtpStandIn").Value
        Dim servidorCorreo As Process = Process.Start(New ProcessStartInfo("dotnet", $"""{smtp}"" {puerto} ""{correo}""") With {.UseShellExecute = False})
        Programa.EsperarPuerto(puerto, servidorCorreo)
        Leer("DELETE FROM EmpresaMail WHERE idEmpresa = 1; INSERT INTO EmpresaMail (idEmpresa, DireccionCorreo, SMTPHost, SMTPPort, Usuario, Contrasena, HabilitarSSL, Mensaje) VALUES (1, 'nomina@empresa.example', '127.0.0.1', @p0, 'u', 'c', 0, 'Su recibo')", CStr(puerto))
        fac.CertificadoDePrueba()
        Return {fac.IniciarTimbrado(), servidorCorreo}
    End Function

    Private Sub Detener(ByVal servidores As Process())
        For Each p As Process In servidores
            p.Kill()
        Next
        Leer("DELETE FROM EmpresaMail WHERE idEmpresa = 1")
        fnDatosEmpresa(1)
    End Sub

    <Fact>
    Public Sub UnReciboDeNominaSeArmaTimbraImprimeEnviaCancelaYSeSustituye()
        SembrarCatalogos()
        Leer("IF NOT EXISTS (SELECT 1 FROM NOMINA_TipoPercepcion WHERE ClaveTipoPercepcion = '001') INSERT INTO NOMINA_TipoPercepcion (ClaveTipoPercepcion, ClavePercepcion, TipoPercepcion) VALUES ('001','001','Sueldos, Salarios')")
        Leer("IF NOT EXISTS (SELECT 1 FROM NOMINA_TipoDeduccion WHERE ClaveTipoDeduccion = '002') INSERT INTO NOMINA_TipoDeduccion (ClaveTipoDeduccion, ClaveDeduccion, TipoDeduccion) VALUES ('002','002','ISR')")
        Leer("IF NOT EXISTS (SELECT 1 FROM NOMINA_TipoOtroPago WHERE ClaveTipoOtroPago = '002') INSERT INTO NOMINA_TipoOtroPago (ClaveTipoOtroPago, TipoOtroPago) VALUES ('002','Subsidio para el empleo')")
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim correo As String = IO.Path.Combine(IO.Path.GetTempPath(), "jalvito-nomina-" & n)
        Dim procesos As Process() = Servidores(correo)
        Try
            ' The company's postal code as loaded without its leading zero (Detener reloads the company).
            DatosEmpresa.CodigoPostal = "6600"
            ' The employee's template (1000 taxed + 200 exempt wages, 150 income tax), the employee and the run.
            Dim plantilla As Integer = Id("INSERT INTO NOMINA_PlantillaRecibos (NombrePlantilla, idEmpresa) VALUES (@p0, 1)", "Plantilla " & n)
            Leer("INSERT INTO NOMINA_PlantillaReciboPercepcion (idPlantillaRecibo, TipoPercepcion, ClavePercepcion, ConceptoPercepcion, ImporteGravadoPercepcion, ImporteExentoPercepcion) VALUES (@p0, '001', '001', 'Sueldos, Salarios', 1000, 200)", plantilla)
            Leer("INSERT INTO NOMINA_PlantillaReciboDeduccion (idPlantillaRecibo, TipoDeduccion, ClaveDeduccion, ConceptoDeduccion, ImporteGravadoDeduccion, ImporteExentoDeduccion) VALUES (@p0, '002', '002', 'ISR', 150, 0)", plantilla)
            Dim regimen As Integer = CInt(Leer("SELECT MIN(idTipoRegimen) FROM NOMINA_TipoRegimen WHERE ClaveTipoRegimen = '09'"))
            Dim contrato As Integer = CInt(Leer("SELECT MIN(idTipoContrato) FROM NOMINA_TipoContrato WHERE ClaveTipoContrato = '99'"))
            Dim empleado As Integer = Id("INSERT INTO Empleados (idEmpresa, NumeroEmpleado, NombreEmpleado, RFC, CURP, eMail, idPlantillaRecibo, idTipoRegimen, idTipoContrato, ClaveEntFed, Sindicalizado, Estatus) VALUES (1, @p0, @p1, @p5, 'GAXX800101HJCRRN09', 'empleado@correo.example', @p2, @p3, @p4, 'JAL', '0', 'A')",
                                         "E" & n, "Empleado " & n, plantilla, regimen, contrato, "EAXX800101" & n.Substring(0, 3))
            Leer("IF NOT EXISTS (SELECT 1 FROM NOMINA_PeriodicidadPago WHERE ClavePeriodicidadPago = '02') INSERT INTO NOMINA_PeriodicidadPago (ClavePeriodicidadPago, PeriodicidadPago) VALUES ('02', 'Semanal')")
            Dim periodicidad As Integer = CInt(Leer("SELECT MIN(idPeriodicidadPago) FROM NOMINA_PeriodicidadPago WHERE ClavePeriodicidadPago = '02'"))
            Dim nomina As Integer = Id("INSERT INTO NOMINA (idEmpresa, Descripcion, FechaInicialPago, FechaFinalPago, FechaPago, NumDiasPagados, idTipoNomina, idPeriodicidadPago) VALUES (1, @p0, '20261201', '20261215', '20261215', 15, 'O', @p1)", "Quincena " & n, periodicidad)
            Leer("INSERT INTO NOMINA_DetalleEmpleados (idNomina, idEmpleado) VALUES (@p0, @p1)", nomina, empleado)
            Dim sustituta As Integer = Id("INSERT INTO NOMINA (idEmpresa, Descripcion, FechaInicialPago, FechaFinalPago, FechaPago, NumDiasPagados, idTipoNomina, idPeriodicidadPago) VALUES (1, @p0, '20261201', '20261215', '20261215', 15, 'O', @p1)", "Sustituye " & n, periodicidad)
            Leer("INSERT INTO NOMINA_DetalleEmpleados (idNomina, idEmpleado) VALUES (@p0, @p1)", sustituta, empleado)
            Leer("IF NOT EXISTS (SELECT 1 FROM CatalogoTipoRelacion WHERE ClaveTipoRelacion = '04') INSERT INTO CatalogoTipoRelacion (ClaveTipoRelacion, TipoRelacion) VALUES ('04', 'Sustitución de los CFDI previos')")
            Dim tipo As Integer = Id("INSERT INTO TipoDocumento (TipoDocumento, TipoComprobante, esCFD) VALUES (@p0, 'nomina', 1)", "NOMINA " & n)
            Leer("INSERT INTO EmpresaFolios (idEmpresa, idTipoDocumento, Serie, FolioInicial, UltimoFolioUsado, Estatus) VALUES (1, @p0, 'N', 1, 40, 'A')", tipo)

            ' Opened from its menu item; the run's receipt is made from the employee's template in the editor.
            Dim f As frmRecibosNomina33 = jalviTo.My.MyProject.Forms.frmRecibosNomina33
            f.Show()
            Application.DoEvents()
            Try
                SeleccionarValor(f.cbNomina, nomina)
                SeleccionarValor(f.cbTipoDocumento, tipo)
                f.btnBuscar.PerformClick()
                Assert.Equal(1, f.dgRecibos.RowCount)
                Dim guardado As List(Of String) = Nothing
                ' In the editor the employment subsidy (other payment 002: 50 paid, 60 caused) is added through its Otros pagos dialog.
                FacturacionTests.Mensajes(Sub() FacturacionTests.Manejador(f, "dgRecibos_CellContentClick", New DataGridViewCellEventArgs(f.dgRecibos.Columns("clEditar").Index, 0), f.dgRecibos),
                                          enDialogo:=Sub(d)
                                                         Dim editor As frmEditarRecibosNomina33 = CType(d, frmEditarRecibosNomina33)
                                                         FacturacionTests.Mensajes(Sub() editor.btnOtrosPagos.PerformClick(),
                                                             enDialogo:=Sub(o)
                                                                            Dim otros As frmOtrosPagos33 = CType(o, frmOtrosPagos33)
                                                                            otros.txtTipoOtroPago.Text = "002"
                                                                            ComprasInventariosTests.Tecla(otros, "txtTipoOtroPago_KeyPress", ChrW(13))
                                                                            otros.txtImporteOtroPago.Text = "50"
                                                                            otros.txtSubsidioCausado.Text = "60"
                                                                            otros.btnAgregarOtroPago.PerformClick()
                                                                            otros.btnGuardar.PerformClick()
                                                                        End Sub)
                                                         guardado = FacturacionTests.Mensajes(Sub() editor.btnGuardar.PerformClick())
                                                     End Sub)
                Assert.Equal({"Información guardada correctamente."}, guardado)
                Dim recibo As Integer = CInt(f.dgRecibos.Rows(0).Cells("idNominaMovimiento").Value)
                Assert.Equal(1100D, CDec(Leer("SELECT NETO FROM NOMINA_Movimientos WHERE idNominaMovimiento = @p0", recibo)))
                Assert.Equal("1,100.00", f.txtNeto.Text)

                ' Stamped: the next folio of the series, the UUID in the database and the nomina12 complement with its totals in the XML.
                f.dgRecibos.Rows(0).Cells("clSeleccionar").Value = True
                Dim mensajes = FacturacionTests.Mensajes(Sub() f.btnTimbrar.PerformClick())
                Dim uuid As String = CStr(Leer("SELECT UUID FROM NOMINA_Movimientos WHERE idNominaMovimiento = @p0", recibo))
                Assert.True(uuid <> "", String.Join(" | ", mensajes))
                ' The private key written for the seal is not left in the program folder.
                Assert.False(IO.File.Exists(RutaAplicacion & "pkey.key.pem"))
                Assert.Equal(41, CInt(Leer("SELECT Folio FROM NOMINA_Movimientos WHERE idNominaMovimiento = @p0", recibo)))
                Dim rutaXml As String = CStr(Leer("SELECT RutaXML FROM NOMINA_Movimientos WHERE idNominaMovimiento = @p0", recibo)).Replace("\", "/")
                Dim xml As New Xml.XmlDocument()
                xml.Load(rutaXml)
                Dim nom As Xml.XmlElement = CType(xml.GetElementsByTagName("Nomina", "http://www.sat.gob.mx/nomina12")(0), Xml.XmlElement)
                Dim importe = Function(e As Xml.XmlElement, atributo As String) Decimal.Parse(e.GetAttribute(atributo), Globalization.CultureInfo.InvariantCulture)
                Assert.Equal(1200D, importe(nom, "TotalPercepciones"))
                Assert.Equal(150D, importe(nom, "TotalDeducciones"))
                Assert.Equal(150D, importe(CType(nom.GetElementsByTagName("Deducciones", "http://www.sat.gob.mx/nomina12")(0), Xml.XmlElement), "TotalImpuestosRetenidos"))
                Assert.Equal(50D, importe(nom, "TotalOtrosPagos"))
                Assert.Equal(60D, importe(CType(nom.GetElementsByTagName("SubsidioAlEmpleo", "http://www.sat.gob.mx/nomina12")(0), Xml.XmlElement), "SubsidioCausado"))
                Assert.Equal(1100D, importe(xml.DocumentElement, "Total"))
                Assert.Equal("06600", xml.DocumentElement.GetAttribute("LugarExpedicion"))
                Assert.Equal(uuid, CType(xml.GetElementsByTagName("TimbreFiscalDigital", "http://www.sat.gob.mx/TimbreFiscalDigital")(0), Xml.XmlElement).GetAttribute("UUID"))

                ' Printed to PDF beside the XML, then mailed to the employee with both files.
                f.dgRecibos.Rows(0).Cells("clSeleccionar").Value = True
                f.dgRecibos.Rows(0).Selected = True
                mensajes = FacturacionTests.Mensajes(Sub() f.btnImprimir.PerformClick())
                Assert.True(IO.File.Exists(rutaXml.Replace(".xml", ".pdf")), String.Join(" | ", mensajes))
                mensajes = FacturacionTests.Mensajes(Sub() f.btnMail.PerformClick())
                Dim eml As String = IO.File.ReadAllText(IO.Directory.GetFiles(correo, "*.eml").Single())
                Assert.Contains("empleado@correo.example", eml)
                Assert.Contains(".pdf", eml)

                ' Cancelled: the provider takes the request; the next click finds it cancelled at the SAT, marks it and drops its PDF.
                Dim cancelar = Sub() FacturacionTests.Manejador(f, "dgRecibos_CellContentClick", New DataGridViewCellEventArgs(f.dgRecibos.Columns("clCancelar").Index, 0), f.dgRecibos)
                mensajes = FacturacionTests.Mensajes(cancelar)
                mensajes.AddRange(FacturacionTests.Mensajes(cancelar))
                Assert.True("C" = CStr(Leer("SELECT Estatus FROM NOMINA_Movimientos WHERE idNominaMovimiento = @p0", recibo)), String.Join(" | ", mensajes))
                Assert.False(IO.File.Exists(rutaXml.Replace(".xml", ".pdf")))

                ' The employee's receipts (as frmEmpleados' grid opens them) and the period's cancelled receipts list it.
                Using r As New frmReporteRecibosEmpleado(empleado, "Empleado " & n)
                    r.Show()
                    Application.DoEvents()
                    r.dtpFechaInicial.Value = New Date(2026, 12, 1)
                    r.dtpFechaFinal.Value = New Date(2026, 12, 31)
                    Assert.Empty(FacturacionTests.Mensajes(Sub() r.btnBuscar.PerformClick()))
                    Assert.Equal(41, CInt(Assert.Single(r.dgMovimientos.Rows.Cast(Of DataGridViewRow)()).Cells("Folio").Value))
                End Using
                Using c As New frmReporteNominaCanceladosFechaPago
                    c.Show()
                    Application.DoEvents()
                    c.txtFechaInicialPago.Text = "01/12/2026"
                    c.txtFechaFinalPago.Text = "31/12/2026"
                    Assert.Empty(FacturacionTests.Mensajes(Sub() c.btnBuscar.PerformClick()))
                    Assert.Single(c.dgRecibos.Rows.Cast(Of DataGridViewRow)(), Function(fila) CStr(fila.Cells("NumeroEmpleado").Value) = "E" & n)
                End Using

                ' Its substitute in another run relates the cancelled receipt (type 04) through the editor's CFDi Rel. dialog, and the stamped XML carries it.
                SeleccionarValor(f.cbNomina, sustituta)
                f.btnBuscar.PerformClick()
                FacturacionTests.Mensajes(Sub() FacturacionTests.Manejador(f, "dgRecibos_CellContentClick", New DataGridViewCellEventArgs(f.dgRecibos.Columns("clEditar").Index, 0), f.dgRecibos),
                                          enDialogo:=Sub(d)
                                                         Dim editor As frmEditarRecibosNomina33 = CType(d, frmEditarRecibosNomina33)
                                                         FacturacionTests.Mensajes(Sub() editor.btnCFDiRelacionados.PerformClick(),
                                                             enDialogo:=Sub(r)
                                                                            Dim relacion As frmNominaCFDiRelacionados33 = CType(r, frmNominaCFDiRelacionados33)
                                                                            relacion.cbTipoRelacion.SelectedValue = "04"
                                                                            relacion.txtFolio.Text = uuid.Substring(0, 8)
                                                                            FacturacionTests.Manejador(relacion, "txtFolio_Enter", EventArgs.Empty)
                                                                            FacturacionTests.Manejador(relacion, "dgFacturas_CellContentClick", New DataGridViewCellEventArgs(0, 0), relacion.dgFacturas)
                                                                            relacion.btnAgregar.PerformClick()
                                                                            relacion.btnGuardar.PerformClick()
                                                                        End Sub)
                                                         guardado = FacturacionTests.Mensajes(Sub() editor.btnGuardar.PerformClick())
                                                     End Sub)
                Assert.Equal({"Información guardada correctamente."}, guardado)
                f.dgRecibos.Rows(0).Cells("clSeleccionar").Value = True
                mensajes = FacturacionTests.Mensajes(Sub() f.btnTimbrar.PerformClick())
                Dim nuevo As Integer = CInt(f.dgRecibos.Rows(0).Cells("idNominaMovimiento").Value)
                xml.Load(CStr(Leer("SELECT RutaXML FROM NOMINA_Movimientos WHERE idNominaMovimiento = @p0", nuevo)).Replace("\", "/"))
                Dim relacionados As Xml.XmlElement = CType(xml.GetElementsByTagName("CfdiRelacionados", "http://www.sat.gob.mx/cfd/3")(0), Xml.XmlElement)
                Assert.True(relacionados IsNot Nothing, String.Join(" | ", mensajes))
                Assert.Equal("04", relacionados.GetAttribute("TipoRelacion"))
                Assert.Equal(uuid, CType(relacionados.FirstChild, Xml.XmlElement).GetAttribute("UUID"))
            Finally
                f.Close()
            End Try
        Finally
            Detener(procesos)
        End Try
    End Sub

    ''' <summary>frmRetenciones opened from its menu item and filled as a user does: receiver, period, totals and one withheld tax (1000 of ISR on 10000).</summary>
    Private Sub LlenarRetencion(ByVal f As frmRetenciones, ByVal rfc As String)
        Leer("IF NOT EXISTS (SELECT 1 FROM RET_CatalogoRetencion WHERE ClaveRetencion = '01') INSERT INTO RET_CatalogoRetencion (ClaveRetencion, DescripcionRetencion) VALUES ('01', 'Servicios profesionales')")
        f.Show()
        Application.DoEvents()
        f.btnLimpiar.PerformClick()
        f.cbClaveRetencion.SelectedValue = "01"
        f.txtRFCReceptor.Text = rfc
        f.txtRazonSocial.Text = "Receptor " & rfc
        f.cbMesInicial.SelectedIndex = 0
        f.cbMesFinal.SelectedIndex = 11
        f.txtMontoTotalOperacion.Text = "10000"
        f.txtMontoTotGravado.Text = "10000"
        f.txtMontoTotExcento.Text = "0"
        f.txtMontoTotRetenido.Text = "1000"
        f.txtBaseRet.Text = "10000"
        f.cbImpuesto.SelectedValue = "01"
        f.txtMontoRetenido.Text = "1000"
        f.cbTipoPagoRetenido.SelectedValue = 0
        f.btnAgregarImpuesto.PerformClick()
    End Sub

    <Fact>
    Public Sub UnaRetencionSeGuardaTimbraImprimeSeBuscaEnviaYCancela()
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim correo As String = IO.Path.Combine(IO.Path.GetTempPath(), "jalvito-retencion-" & n)
        Dim procesos As Process() = Servidores(correo)
        Dim rfc As String = "RET" & "010101" & n.Substring(0, 3)
        Dim f As frmRetenciones = jalviTo.My.MyProject.Forms.frmRetenciones
        Try
            LlenarRetencion(f, rfc)
            Dim mensajes = FacturacionTests.Mensajes(Sub() f.btnGuardar.PerformClick())
            Dim id As Integer = CInt(f.txtidCFDiRetencion.Text)
            Assert.Equal(1000D, CDec(Leer("SELECT MontoTotalRetenido FROM RET_CFDIRetencion WHERE idCFDIRetencion = @p0", id)))
            Assert.Equal(1000D, CDec(Leer("SELECT montoRetenido FROM RET_CFDiRetencionDetalle WHERE idCFDiRetencion = @p0", id)))

            ' Sealed and stamped: the stand-in's UUID in the database and in the XML.
            mensajes = FacturacionTests.Mensajes(Sub() f.btnTimbrar.PerformClick())
            Dim uuid As String = CStr(Leer("SELECT UUID FROM RET_CFDIRetencion WHERE idCFDIRetencion = @p0", id))
            Assert.True(uuid <> "", String.Join(" | ", mensajes))
            Dim xml As New Xml.XmlDocument()
            xml.Load(f.txtRutaXML.Text.Replace("\", "/"))
            Assert.NotEqual("", xml.DocumentElement.GetAttribute("Sello"))
            Assert.Equal(uuid, CType(xml.GetElementsByTagName("TimbreFiscalDigital", "http://www.sat.gob.mx/TimbreFiscalDigital")(0), Xml.XmlElement).GetAttribute("UUID"))

            ' Printed to PDF beside the XML.
            mensajes = FacturacionTests.Mensajes(Sub() f.btnImprimir.PerformClick())
            Assert.True(IO.File.Exists(f.txtRutaXML.Text.Replace(".xml", ".pdf").Replace("\", "/")), String.Join(" | ", mensajes))

            ' Found again by its receiver's RFC in frmBuscarRetencion and loaded back, stamped, into the form.
            FacturacionTests.Mensajes(Sub() f.btnBuscar.PerformClick(),
                                      enDialogo:=Sub(b)
                                                     Dim busqueda As frmBuscarRetencion = CType(b, frmBuscarRetencion)
                                                     busqueda.txtRFCReceptor.Text = rfc
                                                     busqueda.btnBuscar.PerformClick()
                                                     Assert.Equal(1, busqueda.dgRetenciones.RowCount)
                                                     FacturacionTests.Manejador(busqueda, "dgRetenciones_CellClick", New DataGridViewCellEventArgs(3, 0), busqueda.dgRetenciones)
                                                     busqueda.btnCerrar.PerformClick()
                                                 End Sub)
            Assert.Equal(CStr(id), f.txtidCFDiRetencion.Text)
            Assert.Equal(uuid, f.txtUUID.Text)
            Assert.Equal(1, f.dgDetalleImpuestosRetenidos.RowCount)
            Assert.False(f.btnTimbrar.Enabled)

            ' Mailed with its XML and PDF through the dialog its Mail button opens, then cancelled at the provider.
            Dim enviado As List(Of String) = Nothing
            FacturacionTests.Mensajes(Sub() f.btnMail.PerformClick(),
                                      enDialogo:=Sub(d)
                                                     Dim mail As frmMailCotizaciones = CType(d, frmMailCotizaciones)
                                                     mail.txtEmail.Text = "receptor@correo.example"
                                                     enviado = FacturacionTests.Mensajes(Sub() mail.btnEnviar.PerformClick())
                                                 End Sub)
            Assert.Contains("Correo enviado con exito.", enviado)
            Dim eml As String = IO.File.ReadAllText(IO.Directory.GetFiles(correo, "*.eml").Single())
            Assert.Contains("receptor@correo.example", eml)
            Assert.Contains(".pdf", eml)
            mensajes = FacturacionTests.Mensajes(Sub() f.btnCancelar.PerformClick())
            Assert.True("C" = CStr(Leer("SELECT Estatus FROM RET_CFDIRetencion WHERE idCFDIRetencion = @p0", id)), String.Join(" | ", mensajes))
        Finally
            f.HuboCambios = False
            f.Close()
            Detener(procesos)
        End Try
    End Sub

    <Fact>
    Public Sub LasReglasDelReciboSubcontratacionPercepcionesTimbradoYEliminacion()
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        ' An employee with no template, so the receipt starts empty.
        Dim empleado As Integer = Id("INSERT INTO Empleados (idEmpresa, NumeroEmpleado, NombreEmpleado, RFC, CURP, Estatus) VALUES (1, @p0, @p1, @p2, 'GAXX800101HJCRRN09', 'A')", "S" & n, "Sin plantilla " & n, "SAXX800101" & n.Substring(0, 3))
        Dim nomina As Integer = Id("INSERT INTO NOMINA (idEmpresa, Descripcion, FechaInicialPago, FechaFinalPago, FechaPago, NumDiasPagados, idTipoNomina) VALUES (1, @p0, '20261201', '20261215', '20261215', 15, 'O')", "Quincena " & n)
        Leer("INSERT INTO NOMINA_DetalleEmpleados (idNomina, idEmpleado) VALUES (@p0, @p1)", nomina, empleado)
        Dim f As frmRecibosNomina33 = jalviTo.My.MyProject.Forms.frmRecibosNomina33
        f.Show()
        Application.DoEvents()
        Try
            SeleccionarValor(f.cbNomina, nomina)
            f.btnBuscar.PerformClick()
            Dim recibo As Integer = CInt(f.dgRecibos.Rows(0).Cells("idNominaMovimiento").Value)
            Dim editar = Sub() FacturacionTests.Manejador(f, "dgRecibos_CellContentClick", New DataGridViewCellEventArgs(f.dgRecibos.Columns("clEditar").Index, 0), f.dgRecibos)
            ' In the editor, the subcontracting dialog takes a share of 1 to 100 and saves its rows; the receipt itself, with no perceptions, is refused.
            Dim guardado As List(Of String) = Nothing, porcentaje As List(Of String) = Nothing
            FacturacionTests.Mensajes(editar, enDialogo:=Sub(d)
                                                             Dim editor As frmEditarRecibosNomina33 = CType(d, frmEditarRecibosNomina33)
                                                             FacturacionTests.Mensajes(Sub() editor.btnSubcontratacion.PerformClick(),
                                                                 enDialogo:=Sub(sc)
                                                                                Dim sub33 As frmSubcontratacion33 = CType(sc, frmSubcontratacion33)
                                                                                sub33.txtRFCLabora.Text = "SUB0101019A1"
                                                                                sub33.txtPorcentajeTiempo.Text = "150"
                                                                                porcentaje = FacturacionTests.Mensajes(Sub() sub33.btnAgregarSubcontratacion.PerformClick())
                                                                                sub33.txtPorcentajeTiempo.Text = ""
                                                                                porcentaje.AddRange(FacturacionTests.Mensajes(Sub() sub33.btnAgregarSubcontratacion.PerformClick()))
                                                                                sub33.txtPorcentajeTiempo.Text = "60"
                                                                                sub33.btnAgregarSubcontratacion.PerformClick()
                                                                                sub33.btnGuardar.PerformClick()
                                                                            End Sub)
                                                             guardado = FacturacionTests.Mensajes(Sub() editor.btnGuardar.PerformClick())
                                                         End Sub)
            Assert.Equal({"Debe ser entre 0 y 100.", "Debe ser entre 0 y 100."}, porcentaje)
            Assert.Equal(60, CInt(Leer("SELECT PorcentajeTiempo FROM NOMINA_MovimientosSubcontratacion WHERE idNominaMovimiento = @p0 AND RFCLabora = 'SUB0101019A1'", recibo)))
            Assert.Equal({"Debe agregar al menos una percepción."}, guardado)
            Assert.Equal(0, CInt(Leer("SELECT COUNT(*) FROM NOMINA_MovimientosPercepciones WHERE idNominaMovimiento = @p0", recibo)))

            ' Once stamped, the receipt is read-only and the editor does not open.
            Leer("UPDATE NOMINA_Movimientos SET UUID = @p1 WHERE idNominaMovimiento = @p0", recibo, Guid.NewGuid().ToString().ToUpper())
            f.btnBuscar.PerformClick()
            Assert.True(f.dgRecibos.Rows(0).ReadOnly)
            Assert.Equal({"Recibo ya está timbrado. No se puede editar."}, FacturacionTests.Mensajes(editar))

            ' An unstamped receipt is deleted on the user's yes (the search then makes the employee's receipt anew).
            Leer("UPDATE NOMINA_Movimientos SET UUID = '' WHERE idNominaMovimiento = @p0", recibo)
            f.btnBuscar.PerformClick()
            FacturacionTests.Mensajes(Sub() FacturacionTests.Manejador(f, "dgRecibos_CellContentClick", New DataGridViewCellEventArgs(f.dgRecibos.Columns("clCancelar").Index, 0), f.dgRecibos), boton:="Yes")
            Assert.Equal(0, CInt(Leer("SELECT COUNT(*) FROM NOMINA_Movimientos WHERE idNominaMovimiento = @p0", recibo)))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub UnClicEnLaCabeceraDeUnaFilaDePercepcionesSeIgnora()
        Using editor As New frmEditarRecibosNomina33("0")
            FacturacionTests.Mensajes(Sub() editor.Show())
            Assert.Empty(FacturacionTests.Mensajes(Sub() FacturacionTests.Manejador(editor, "dgDetallePercepcion_CellClick", New DataGridViewCellEventArgs(-1, 0), editor.dgDetallePercepcion)))
        End Using
    End Sub

    <Fact>
    Public Sub UnaRetencionDeDividendosLlevaSuComplementoAlXML()
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim procesos As Process() = Servidores(IO.Path.Combine(IO.Path.GetTempPath(), "jalvito-dividendos-" & n))
        Leer("IF NOT EXISTS (SELECT 1 FROM RET_CatalogoTipoDividendo WHERE ClaveTipoDividendo = '01') INSERT INTO RET_CatalogoTipoDividendo (ClaveTipoDividendo, DescripcionTipoDividendo) VALUES ('01', 'Proviene de CUFIN')")
        Dim f As frmRetenciones = jalviTo.My.MyProject.Forms.frmRetenciones
        Try
            LlenarRetencion(f, "DIV010101" & n.Substring(0, 3))
            ' The dividends complement, chosen in its combo, is filled in the dialog it opens.
            FacturacionTests.Mensajes(Sub() f.cbComplemento.SelectedIndex = 1,
                                      enDialogo:=Sub(d)
                                                     Dim dividendos As frmComplementoDividendos = CType(d, frmComplementoDividendos)
                                                     dividendos.cbCveTipDivOUtil.SelectedValue = "01"
                                                     dividendos.txtMontISRAcredRetMexico.Text = "300"
                                                     dividendos.txtMontISRAcredRetExtranjero.Text = "0"
                                                     dividendos.btnGuardar.PerformClick()
                                                 End Sub)
            FacturacionTests.Mensajes(Sub() f.btnGuardar.PerformClick())
            Dim id As Integer = CInt(f.txtidCFDiRetencion.Text)
            Assert.Equal(300D, CDec(Leer("SELECT MontISRAcredRetMexico FROM RET_ComplementoDividendos WHERE idCFDIRetencion = @p0", id)))
            Dim mensajes = FacturacionTests.Mensajes(Sub() f.btnTimbrar.PerformClick())
            Dim xml As New Xml.XmlDocument()
            xml.Load(f.txtRutaXML.Text.Replace("\", "/"))
            Dim divid As Xml.XmlElement = CType(xml.GetElementsByTagName("DividOUtil", "http://www.sat.gob.mx/esquemas/retencionpago/1/dividendos")(0), Xml.XmlElement)
            Assert.True(divid IsNot Nothing, String.Join(" | ", mensajes))
            Assert.Equal(300D, Decimal.Parse(divid.GetAttribute("MontISRAcredRetMexico"), Globalization.CultureInfo.InvariantCulture))
            Assert.NotEqual("", CStr(Leer("SELECT UUID FROM RET_CFDIRetencion WHERE idCFDIRetencion = @p0", id)))
        Finally
            f.HuboCambios = False
            f.Close()
            Detener(procesos)
        End Try
    End Sub

    <Fact>
    Public Sub UnComplementoDeDividendosSinElISRAcreditableLoPide()
        Using dividendos As New frmComplementoDividendos
            dividendos.Show()
            Application.DoEvents()
            dividendos.txtMontISRAcredRetMexico.Text = "300"
            Assert.Equal({"Debe capturar los montos de ISR acreditable retenido"}, FacturacionTests.Mensajes(Sub() dividendos.btnGuardar.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub UnaRetencionPideRFCValidoYElMontoYTipoDePagoDeCadaImpuesto()
        Dim f As frmRetenciones = jalviTo.My.MyProject.Forms.frmRetenciones
        Try
            LlenarRetencion(f, "")
            f.dgDetalleImpuestosRetenidos.Rows.Clear()
            f.txtMontoRetenido.Text = ""
            Assert.Equal({"El Monto Retenido es Obligatorio"}, FacturacionTests.Mensajes(Sub() f.btnAgregarImpuesto.PerformClick()))
            f.txtMontoRetenido.Text = "50"
            Assert.Equal({"El Tipo de Pago Retenido es Obligatorio"}, FacturacionTests.Mensajes(Sub() f.btnAgregarImpuesto.PerformClick()))
            Assert.Equal(0, f.dgDetalleImpuestosRetenidos.RowCount)

            Dim rfc As String = "XYZ01010"
            f.txtRFCReceptor.Text = rfc
            Assert.Equal({"Teclee un RFC valido"}, FacturacionTests.Mensajes(Sub() f.btnGuardar.PerformClick()))
            Assert.Equal(0, CInt(Leer("SELECT COUNT(*) FROM RET_CFDIRetencion WHERE RFCReceptor = @p0", rfc)))
        Finally
            f.HuboCambios = False
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LosEmpleadosDeUnaNominaSeAgreganYSeQuitanSalvoConReciboTimbrado()
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim nomina As Integer = Id("INSERT INTO NOMINA (idEmpresa, Descripcion, FechaInicialPago, FechaFinalPago, FechaPago, NumDiasPagados, idTipoNomina) VALUES (1, @p0, '20261201', '20261215', '20261215', 15, 'O')", "Quincena " & n)
        Dim empleados As Integer() = {"A", "B"}.Select(Function(l) Id("INSERT INTO Empleados (idEmpresa, NumeroEmpleado, NombreEmpleado, RFC, Estatus) VALUES (1, @p0, @p1, @p2, 'A')", l & n, "Empleado " & l & n, l & "AXX800101" & n.Substring(0, 3))).ToArray()
        Dim marcar = Sub(grid As DataGridView, idEmpleado As Integer)
                         grid.ClearSelection()
                         grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells("idEmpleado").Value) = idEmpleado).Selected = True
                     End Sub
        ' Opened with the run's id and name, as the Empleados column of frmDatosNomina33 does.
        Using f As New frmNominaDetalleEmpleados33(nomina, "Quincena " & n)
            f.Show()
            Application.DoEvents()
            For Each idEmpleado As Integer In empleados
                marcar(f.grdDisponibles, idEmpleado)
                f.Button5.PerformClick()
            Next
            Assert.Equal(2, f.grdAgregados.RowCount)
            Assert.Equal(2, CInt(Leer("SELECT COUNT(*) FROM NOMINA_DetalleEmpleados WHERE idNomina = @p0", nomina)))

            ' The first has a stamped receipt in this run and stays; the second leaves the run.
            Leer("INSERT INTO NOMINA_Movimientos (idNomina, idEmpleado, idEmpresa, Estatus, UUID) VALUES (@p0, @p1, 1, 'A', @p2)", nomina, empleados(0), Guid.NewGuid().ToString().ToUpper())
            marcar(f.grdAgregados, empleados(0))
            Assert.Equal({"No se puede quitar ese empleado porque tiene recibo timbrado en esta nómina."}, FacturacionTests.Mensajes(Sub() f.Button6.PerformClick()))
            marcar(f.grdAgregados, empleados(1))
            f.Button6.PerformClick()
        End Using
        Assert.Equal(empleados(0), CInt(Leer("SELECT idEmpleado FROM NOMINA_DetalleEmpleados WHERE idNomina = @p0", nomina)))
    End Sub

    <Fact>
    Public Sub LosReportesDeRetencionesSeparanLasVigentesDeLasCanceladas()
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim folio = Function(estatus As String) Id("INSERT INTO RET_CFDIRetencion (idEmpresa, FolioInterno, FechaExpedicion, FechaCancelacion, ClaveRetencion, RFCReceptor, NombreReceptor, MontoTotalOperacion, MontoTotalRetenido, Estatus) " &
                                                   "VALUES (1, 1, '20310610', @p2, 1, @p0, @p1, 5000, 500, @p3)", "REP010101" & n.Substring(0, 3), "Receptor " & estatus & n, If(estatus = "C", CObj(New Date(2031, 6, 12)), DBNull.Value), estatus)
        Dim vigente As Integer = folio("A"), cancelada As Integer = folio("C")
        Dim listados = Function(f As Form, grid As DataGridView, inicial As DateTimePicker, final As DateTimePicker, boton As Button) As Integer()
                           f.Show()
                           Application.DoEvents()
                           inicial.Value = New Date(2031, 6, 1)
                           final.Value = New Date(2031, 6, 30)
                           Assert.Empty(FacturacionTests.Mensajes(Sub() boton.PerformClick()))
                           Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CInt(r.Cells("idCFDIRetencion").Value)).ToArray()
                       End Function
        Using f As New frmReporteRetencionesPeriodo
            Dim ids As Integer() = listados(f, f.dgFacturas, f.dtpFechaInicial, f.dtpFechaFinal, f.btnBuscar)
            Assert.Contains(vigente, ids)
            Assert.DoesNotContain(cancelada, ids)
            ' Printed for the period searched.
            Dim filas As Integer = 0
            FacturacionTests.Mensajes(Sub() f.btnImprimir.PerformClick(),
                                      enDialogo:=Sub(d) filas = d.Controls.OfType(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)().Single().Controls.OfType(Of DataGridView)().First().RowCount)
            Assert.Equal(ids.Length, filas)
        End Using
        Using f As New frmReporteRetencionesCanceladasPeriodo
            Dim ids As Integer() = listados(f, f.dgFacturas, f.dtpFechaInicial, f.dtpFechaFinal, f.btnBuscar)
            Assert.Contains(cancelada, ids)
            Assert.DoesNotContain(vigente, ids)
        End Using
    End Sub

End Class
