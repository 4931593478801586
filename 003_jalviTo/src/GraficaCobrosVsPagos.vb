' Charts collections made, receivables, payments made and payables for one company over a date
' range, and shows collections minus payments under the chart. On load the range runs from the
' first of the current month to now, and the search handler is called directly so the chart
' appears without a click. Each search resets the total, turns both dates into text and passes
' them to the charting routine, which runs a stored procedure and adds four points for each
' returned row.
Imports System.Data.SqlClient

Public Class GraficaCobrosVsPagos

    Dim Anio, Anio2 As String
    ''' <summary>
    ''' Read once when the form instance is created, so every search on this form uses that company
    ''' id.
    ''' </summary>
    Dim Empresa = DatosEmpresa.idEmpresa
    Dim Total = 0

    Private Sub GraficaCobrosVsPagos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtAnio.Value = DateSerial(Year(Now), Month(Now), 1)
        dtanio2.Value = Now

        btnBuscar_Click(btnBuscar, EventArgs.Empty)
    End Sub

    Private Sub Graficar(Anio As String, Anio2 As String, Empresa As Integer)
        GraficaCobrosPagos.Series(0).Points.Clear()
        GraficaCobrosPagos.ChartAreas(0).Area3DStyle.Enable3D = True
        ' This zero point is added before the query runs, so the series holds it ahead of the four
        ' labelled points.
        GraficaCobrosPagos.Series(0).Points.AddY(0.0)
        GraficaCobrosPagos.Series(0).Label = "#VAL{C}"
        GraficaCobrosPagos.ChartAreas(0).AxisY.LabelStyle.Format = "{C}"

        Using Conexion = New SqlConnection(StringConection)
            Conexion.Open()
            Dim Comando As New SqlCommand("SPGraficasCobrosVSPagos", Conexion)
            Comando.CommandType = CommandType.StoredProcedure
            Comando.CommandTimeout = 0
            Comando.Parameters.AddWithValue("@FechaInicial", Anio)
            Comando.Parameters.AddWithValue("@FechaFinal", Anio2)
            Comando.Parameters.AddWithValue("@idEmpresa", Empresa)

            Comando.ExecuteNonQuery()

            Using Lector = Comando.ExecuteReader
                While Lector.Read

                    GraficaCobrosPagos.Series(0).Points.AddXY("Cobros Realizados", Lector("CobrosRealizados"))
                    GraficaCobrosPagos.Series(0).Points.AddXY("Cuentas por Cobrar", Lector("CuentasPorCobrar"))
                    GraficaCobrosPagos.Series(0).Points.AddXY("Pagos Realizados", Lector("PagosRealizados"))
                    GraficaCobrosPagos.Series(0).Points.AddXY("Cuentas por Pagar", Lector("CuentasPorPagar"))

                    ' Total is overwritten on each row, so only the last row reaches the label:
                    ' collections of 1500 and payments of 400 give 1100. With no rows it stays at
                    ' the 0 set by the search handler.
                    Total = Lector("CobrosRealizados") - Lector("PagosRealizados")

                End While

                ' Formats 1100 as "$ 1,100.00".
                tot.Text = "Cobros - Pagos =  " & Format(Total, "$ #,##0.00")
            End Using

            GraficaCobrosPagos.Invalidate()
        End Using

    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Total = 0
        ' Gives eight digits with no separators, year then month then day, which is the text sent
        ' as @FechaInicial.
        Anio = dtAnio.Value.ToString("yyyyMMdd")
        Anio2 = dtanio2.Value.ToString("yyyyMMdd")
        Graficar(Anio, Anio2, Empresa)
    End Sub

    Private Sub btnCerrar_Click_1(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
