Imports System.Data.SqlClient
Imports jalviTo
Imports Xunit

''' <summary>
''' Payroll (area NOM): employees, payrolls, receipt templates, the time clock and the payroll reports,
''' and the rules they rest on. Payroll receipts themselves (frmRecibosNomina33, stamping) and
''' withholdings (frmRetenciones) are not in the build yet.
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
    Public Sub LaChecadaDeEntradaSeRegistraUnaVezAlDiaYSeImprime()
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

        Dim pdf As String = IO.Path.Combine(IO.Path.GetTempPath(), "checador-" & Guid.NewGuid().ToString("N") & ".pdf")
        Using f As New frmImprimirChecador
            f.Show()
            Application.DoEvents()
            f.btnImprimir.PerformClick()
            Dim reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = f.crReporteChecador.ReportSource
            Dim opciones As New CrystalDecisions.Shared.ExportOptions With {
                .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile,
                .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat,
                .DestinationOptions = New CrystalDecisions.Shared.DiskFileDestinationOptions With {.DiskFileName = pdf}}
            reporte.Export(opciones)
        End Using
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
        Dim idEmpleado As Integer = CInt(Leer("INSERT INTO Empleados (idEmpresa, NumeroEmpleado, NombreEmpleado, RFC, CURP) VALUES (1, @p0, @p1, 'GAXX800101AB1', 'GAXX800101HJCRRN09'); SELECT CAST(SCOPE_IDENTITY() AS int)", "R" & n, "Recibo " & n))
        Dim idNomina As Integer = CInt(Leer("INSERT INTO NOMINA (idEmpresa, Descripcion, FechaInicialPago, FechaFinalPago, FechaPago, NumDiasPagados, idTipoNomina) VALUES (1, @p0, '20310301', '20310315', '20310315', 15, 'O'); SELECT CAST(SCOPE_IDENTITY() AS int)", "Quincena " & n))
        ' The receipt as frmRecibosNomina33 makes it (that form is not in the build yet).
        Leer("INSERT INTO NOMINA_Movimientos (idNomina, idEmpleado, idEmpresa, Estatus, Fecha, NETO, TotalPercepciones, TotalDeducciones, ISR, TotalOtroPago, TotalIncapacidad, TotalHorasExtra, Serie, Folio) VALUES (@p0, @p1, 1, 'A', GETDATE(), 1050, 1200, 150, 150, 0, 0, 0, 'N', 1)", idNomina, idEmpleado)
        Using f As New frmReporteNominaFechaPago
            f.Show()
            Application.DoEvents()
            f.txtFechaInicialPago.Text = "01/03/2031"
            f.txtFechaFinalPago.Text = "31/03/2031"
            Assert.Empty(Dialogos.Cerrando(Sub() f.btnBuscar.PerformClick()))
            Dim fila As DataGridViewRow = Assert.Single(f.dgRecibos.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells("NumeroEmpleado").Value) = "R" & n)
            Assert.Equal(1050.0, CDbl(fila.Cells("Neto").Value))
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

End Class
