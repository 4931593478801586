Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports jalviTo
Imports Xunit

''' <summary>
''' The industry modules (issue 12): the works' document types, the dental work orders, the annual
''' rents' policies and the notary's data.
''' </summary>
<Collection("Programa")>
Public Class VerticalesTests

    Private ReadOnly programa As Programa

    Public Sub New(ByVal programa As Programa)
        Me.programa = programa
    End Sub

    ''' <summary>Runs as the program does after frmPrincipal's Load: dates are read as es-MX (dd/mm/yyyy).</summary>
    Private Shared Sub ComoElPrograma(ByVal accion As Action)
        Dim cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-MX")
        Try
            accion()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
    End Sub

    <Fact>
    Public Sub ObraDocumentTypeIsSavedRenamedAndDeleted()
        Dim tipo As String = CatalogosTests.Unico("OT")
        Using catalogo As New frmObraTipoDocumento
            catalogo.Show()
            Application.DoEvents()
            Assert.Contains("no puede ser blanco", String.Join("|", Mensajes.Atendiendo(Sub() catalogo.btnGuardar.PerformClick())))
            catalogo.txtObraTipoDocumento.Text = tipo
            Assert.Empty(Mensajes.Atendiendo(Sub() catalogo.btnGuardar.PerformClick()))
            Dim id As Integer = CInt(programa.Valor("SELECT idObraTipoDocumento FROM ObraTipoDocumento WHERE ObraTipoDocumento = @t", New SqlParameter("@t", tipo)))

            Elegir(catalogo.dgObraTipoDocumento, "ObraTipoDocumento", tipo)
            catalogo.txtObraTipoDocumento.Text = tipo & "X"
            Mensajes.Atendiendo(Sub() catalogo.btnGuardar.PerformClick())
            Assert.Equal(tipo & "X", programa.Valor("SELECT ObraTipoDocumento FROM ObraTipoDocumento WHERE idObraTipoDocumento = @id", New SqlParameter("@id", id)))

            catalogo.txtObraTipoDocumento.Text = tipo & "X"
            catalogo.btnBuscar.PerformClick()
            Elegir(catalogo.dgObraTipoDocumento, "ObraTipoDocumento", tipo & "X")
            Mensajes.Atendiendo(Sub() catalogo.btnEliminar.PerformClick(), "Yes")
            Assert.Equal(0, CInt(programa.Valor("SELECT COUNT(*) FROM ObraTipoDocumento WHERE idObraTipoDocumento = @id", New SqlParameter("@id", id))))
            catalogo.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DentalOrderNeedsItsClientAndIsSavedForTheCompany()
        ComoElPrograma(AddressOf DentalOrderNeedsItsClientAndIsSavedForTheCompanyCuerpo)
    End Sub

    Private Sub DentalOrderNeedsItsClientAndIsSavedForTheCompanyCuerpo()
        Dim cliente As Integer = NuevoCliente()
        Dim orden As String = CatalogosTests.Unico("DO")
        Using ordenes As New frmDentalOrdenesTrabajo
            ordenes.Show()
            Application.DoEvents()
            ordenes.txtNumeroOrdenTrabajo.Text = orden
            ordenes.txtNombrePaciente.Text = "Paciente " & orden
            ordenes.txtTipoTrabajo.Text = "Corona"
            ordenes.cbCliente.SelectedIndex = -1
            Assert.NotEmpty(Mensajes.Atendiendo(Sub() ordenes.btnGuardar.PerformClick()))
            Assert.Equal(0, CInt(programa.Valor("SELECT COUNT(*) FROM DentalOrdenTrabajo WHERE NumeroOrdenTrabajo = @o", New SqlParameter("@o", orden))))

            ordenes.cbCliente.SelectedValue = cliente
            ordenes.txtNumeroUnidades.Text = "3"
            Assert.Empty(Mensajes.Atendiendo(Sub() ordenes.btnGuardar.PerformClick()))
            Assert.Equal(cliente, CInt(programa.Valor("SELECT idCliente FROM DentalOrdenTrabajo WHERE NumeroOrdenTrabajo = @o AND idEmpresa = @e",
                                                       New SqlParameter("@o", orden), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)))))
            Assert.Equal(3, CInt(programa.Valor("SELECT NumeroUnidades FROM DentalOrdenTrabajo WHERE NumeroOrdenTrabajo = @o", New SqlParameter("@o", orden))))
            Assert.Equal(Date.Today, CDate(programa.Valor("SELECT FechaInicio FROM DentalOrdenTrabajo WHERE NumeroOrdenTrabajo = @o", New SqlParameter("@o", orden))).Date)
            ordenes.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PolicyIsSavedForTheInvoiceOfItsFolioPrintedAndCancelled()
        ComoElPrograma(AddressOf PolicyIsSavedForTheInvoiceOfItsFolioPrintedAndCancelledCuerpo)
    End Sub

    Private Sub PolicyIsSavedForTheInvoiceOfItsFolioPrintedAndCancelledCuerpo()
        Dim serie As String = CatalogosTests.Unico("R").Substring(0, 6)
        Dim numero As Integer = New Random().Next(100000, 999999)
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("INSERT INTO Facturas (idEmpresa, idCliente, Serie, Folio, Estatus) VALUES (@e, @c, @s, 7, 'A')", cn)
                cmd.Parameters.AddWithValue("@e", CInt(DatosEmpresa.idEmpresa))
                cmd.Parameters.AddWithValue("@c", NuevoCliente())
                cmd.Parameters.AddWithValue("@s", serie)
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Using renta As New frmRentaAnual
            renta.Show()
            Application.DoEvents()
            renta.txtSerie.Text = serie
            renta.txtFolio.Text = "8"
            renta.txtNumero.Text = CStr(numero)
            renta.txtFechaInicio.Text = "01/01/2026"
            renta.txtFechaFin.Text = "31/12/2026"
            Assert.Contains("No existe la factura", String.Join("|", Mensajes.Atendiendo(Sub() renta.btnGuardar.PerformClick())))

            renta.txtFolio.Text = "7"
            renta.txtFechaFin.Text = "01/01/2025"
            Assert.Contains("posterior a la de inicio", String.Join("|", Mensajes.Atendiendo(Sub() renta.btnGuardar.PerformClick())))
            Assert.Equal(0, CInt(programa.Valor("SELECT COUNT(*) FROM Polizas WHERE Numero = @n", New SqlParameter("@n", numero))))

            renta.txtFechaFin.Text = "31/12/2026"
            Assert.Contains("Póliza guardada.", String.Join("|", Mensajes.Atendiendo(Sub() renta.btnGuardar.PerformClick())))
            Dim id As Integer = CInt(renta.txtidPoliza.Text)
            Assert.Equal(New Date(2026, 12, 31), CDate(programa.Valor("SELECT FechaFin FROM Polizas WHERE idPoliza = @id", New SqlParameter("@id", id))).Date)
            Assert.Equal(serie, programa.Valor("SELECT F.Serie FROM Polizas P INNER JOIN Facturas F ON F.idFactura = P.idFactura WHERE P.idPoliza = @id", New SqlParameter("@id", id)))

            Dim pdf As String = CStr(programa.Valor("SELECT RutaPDF FROM Polizas WHERE idPoliza = @id", New SqlParameter("@id", id)))
            Mensajes.Atendiendo(Sub() renta.btnImprimir.PerformClick())
            Assert.True(File.Exists(pdf.Replace("\", "/")) OrElse File.Exists(pdf), pdf)

            Mensajes.Atendiendo(Sub() renta.btnEliminar.PerformClick(), "Yes")
            Assert.Equal("C", programa.Valor("SELECT Estatus FROM Polizas WHERE idPoliza = @id", New SqlParameter("@id", id)))
            renta.Close()
        End Using
    End Sub

    <Fact>
    Public Sub NotaryDataAreRequiredSavedAndLoadedAgainForTheCompany()
        Dim curp As String = CatalogosTests.Unico("CURP").PadRight(18, "X"c)
        Using notario As New frmDatosNotario
            notario.Show()
            Application.DoEvents()
            notario.txtNumNotaria.Text = "12"
            notario.txtEntidadFederativa.Text = "Jalisco"
            notario.txtAdscripcion.Text = "Guadalajara"
            notario.txtCURP.Text = ""
            Assert.Contains("Capture el número de notaría", String.Join("|", Mensajes.Atendiendo(Sub() notario.btnGuardar.PerformClick())))
            notario.txtCURP.Text = curp
            Assert.Contains("Datos del notario guardados.", String.Join("|", Mensajes.Atendiendo(Sub() notario.btnGuardar.PerformClick())))
        End Using
        Using notario As New frmDatosNotario
            notario.Show()
            Application.DoEvents()
            Assert.Equal(curp, notario.txtCURP.Text)
            notario.txtNumNotaria.Text = "15"
            Mensajes.Atendiendo(Sub() notario.btnGuardar.PerformClick())
        End Using
        Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM NOTARIA_DatosNotario WHERE idEmpresa = @e", New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)))))
        Assert.Equal(15, CInt(programa.Valor("SELECT NumNotaria FROM NOTARIA_DatosNotario WHERE idEmpresa = @e", New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)))))
    End Sub

    <Fact>
    Public Sub TransportUnitsGlassProcessesAndOtherWorkDocumentsAreSaved()
        Dim clave As String = CatalogosTests.Unico("V")
        Using unidades As New frmTransporteUnidades
            unidades.Show()
            Application.DoEvents()
            unidades.txtUnidad.Text = clave
            Assert.Empty(Mensajes.Atendiendo(Sub() unidades.btnGuardar.PerformClick()))
            unidades.Close()
        End Using
        Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM TransportistaUnidades WHERE Unidad = @c", New SqlParameter("@c", clave))))

        Using procesos As New frmProcesoTempladora
            procesos.Show()
            Application.DoEvents()
            procesos.txtClaveProcesoTempladora.Text = clave
            procesos.txtColor.Text = CStr(Color.Teal.ToArgb())
            Assert.Equal(Color.Teal.ToArgb(), procesos.txtColor.BackColor.ToArgb())
            Assert.Empty(Mensajes.Atendiendo(Sub() procesos.btnGuardar.PerformClick()))
            procesos.Close()
        End Using
        Assert.Equal(Color.Teal.ToArgb(), CInt(programa.Valor("SELECT Color FROM ProcesoTempladora WHERE ClaveProcesoTempladora = @c", New SqlParameter("@c", clave))))

        Using otros As New frmObraTipoOtroDocumento
            otros.Show()
            Application.DoEvents()
            otros.txtObraTipoOtroDocumento.Text = clave
            Assert.Empty(Mensajes.Atendiendo(Sub() otros.btnGuardar.PerformClick()))
            otros.Close()
        End Using
        Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM ObraTipoOtroDocumento WHERE ObraTipoOtroDocumento = @c", New SqlParameter("@c", clave))))
    End Sub

    <Fact>
    Public Sub TransportOperatorIsSavedAndRefusedTwice()
        Dim nombre As String = CatalogosTests.Unico("Operador ")
        Using operadores As New frmTransporteOperadores
            operadores.Show()
            Application.DoEvents()
            operadores.txtNombre.Text = nombre
            operadores.cbEstatus.SelectedValue = "A"
            Assert.Empty(Mensajes.Atendiendo(Sub() operadores.btnGuardar.PerformClick()))
            operadores.txtNombre.Text = nombre
            operadores.cbEstatus.SelectedValue = "A"
            Assert.Contains("Operador existe.", String.Join("|", Mensajes.Atendiendo(Sub() operadores.btnGuardar.PerformClick())))
            operadores.Close()
        End Using
        Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM TransportistaOperadores WHERE Nombre = @n", New SqlParameter("@n", nombre))))
    End Sub

    <Fact>
    Public Sub GymReportListsTheMembersDueInThePeriodOnly()
        ComoElPrograma(AddressOf GymReportListsTheMembersDueInThePeriodOnlyCuerpo)
    End Sub

    Private Sub GymReportListsTheMembersDueInThePeriodOnlyCuerpo()
        Dim dentro As Integer = NuevoCliente()
        Dim fuera As Integer = NuevoCliente()
        programa.Valor("UPDATE Cliente SET FechaProximoPago = @f WHERE idCliente = @id", New SqlParameter("@f", Date.Today.AddDays(3)), New SqlParameter("@id", dentro))
        programa.Valor("UPDATE Cliente SET FechaProximoPago = @f WHERE idCliente = @id", New SqlParameter("@f", Date.Today.AddDays(40)), New SqlParameter("@id", fuera))
        Using reporte As New frmReporteGYMProximosVencer
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.Show()))
            reporte.dtpFechaInicial.Value = Date.Today
            reporte.dtpFechaFinal.Value = Date.Today.AddDays(7)
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
            Dim ids As List(Of Integer) = reporte.dgCotizaciones.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CInt(r.Cells("idCliente").Value)).ToList()
            Assert.Contains(dentro, ids)
            Assert.DoesNotContain(fuera, ids)
            reporte.Close()
        End Using
    End Sub

    ''' <summary>A client of the signed-in company, with a name of its own.</summary>
    Private Function NuevoCliente() As Integer
        Dim nombre As String = CatalogosTests.Unico("Cliente ")
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("INSERT INTO Cliente (idEmpresa, Nombre) VALUES (@e, @n); SELECT SCOPE_IDENTITY()", cn)
                cmd.Parameters.AddWithValue("@e", CInt(DatosEmpresa.idEmpresa))
                cmd.Parameters.AddWithValue("@n", nombre)
                cn.Open()
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    ''' <summary>Clicks the grid row whose column holds the value, as a user picks a row.</summary>
    Friend Shared Sub Elegir(ByVal grid As DataGridView, ByVal columna As String, ByVal valor As String)
        Dim fila As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(columna).Value) = valor)
        grid.CurrentCell = fila.Cells(columna)
        fila.Selected = True
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).
            Invoke(grid, {New DataGridViewCellEventArgs(fila.Cells(columna).ColumnIndex, fila.Index)})
    End Sub

End Class
