' Charts one company's purchase totals for a chosen year and month as a pie, with one slice per
' product type returned by a stored procedure. On load, the two pickers become year-only and
' month-only spin controls set to today, and a search runs at once. Each search zeroes the shared
' running total, reads the pickers and rebuilds the chart, adding each slice amount to the total
' label.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.SqlClient

Public Class GraficaComprasAgrupadas

    Dim Anio, MEs As Object
    ''' <summary>
    ''' Read once when the form is created, so every search uses the same company.
    ''' </summary>
    Dim Empresa As Object = DatosEmpresa.idEmpresa
    ''' <summary>
    ''' Graficar adds to this without resetting it, so btnBuscar_Click must zero it first or totals
    ''' from earlier searches would carry over.
    ''' </summary>
    Dim Total As Object = 0


    Private Sub GraficaComprasAgrupadas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtAnio.Format = DateTimePickerFormat.Custom
        dtAnio.CustomFormat = "yyyy"
        dtAnio.ShowUpDown = True

        dtMes.Format = DateTimePickerFormat.Custom
        dtMes.CustomFormat = "MM"
        dtMes.ShowUpDown = True
        dtAnio.Value = Now
        dtMes.Value = Now

        btnBuscar_Click(btnBuscar, EventArgs.Empty)


    End Sub

    Private Sub Graficar(Anio As Integer, Mes As Integer, Empresa As Integer)


        If Me.graficaCompraAgrupadas.Series.Count > 0 Then
            Me.graficaCompraAgrupadas.Series(0).Points.Clear()
        End If
        ' Each row below adds a named series, but all points and label settings go to Series(0),
        ' the series created by the first row.
        Me.graficaCompraAgrupadas.Series.Clear()
        Me.graficaCompraAgrupadas.ChartAreas(0).Area3DStyle.Enable3D = True
        Me.graficaCompraAgrupadas.ChartAreas(0).AxisY.LabelStyle.Format = "{C}"



        Using cx As New SqlClient.SqlConnection(StringConection)
            cx.Open()
            Dim comm As New SqlClient.SqlCommand("SPGraficasComprasFamilia", cx)
            comm.CommandType = CommandType.StoredProcedure

            ' A timeout of zero makes the command wait with no limit.
            comm.CommandTimeout = 0
            comm.Parameters.AddWithValue("@Anno", Anio)
            comm.Parameters.AddWithValue("@Mes", Mes)
            comm.Parameters.AddWithValue("@idEmpresa", Empresa)

            comm.ExecuteNonQuery()
            Using dr As SqlDataReader = comm.ExecuteReader
                Dim name As String
                Dim monto As Double
                Dim MatPoint As Object
                Try
                    While dr.Read
                        monto = dr("Total")
                        name = dr("TipoProducto")
                        ' For a row with total 1234.5 the slice's X text becomes "<type> = $
                        ' 1,234.50", which the legend shows through #VALX.
                        MatPoint = dr("TipoProducto") + " = " + Format(monto, "$ #,##0.00")
                        Dim serie As System.Windows.Forms.DataVisualization.Charting.Series = graficaCompraAgrupadas.Series.Add(name)
                        serie.ChartType = SeriesChartType.Pie
                        Me.graficaCompraAgrupadas.Series(0)("PieLabelStyle") = "Outside"
                        Me.graficaCompraAgrupadas.Legends(0).Docking = Docking.Bottom
                        Me.graficaCompraAgrupadas.Legends(0).Alignment = Drawing.StringAlignment.Center
                        Me.graficaCompraAgrupadas.Series(0).IsValueShownAsLabel = True
                        Me.graficaCompraAgrupadas.Series(0).Label = "#VAL{C}"
                        Me.graficaCompraAgrupadas.Series(0).LegendText = "#VALX"

                        Me.graficaCompraAgrupadas.Series(0).Points.AddXY(MatPoint, dr("Total"))
                        Total += monto
                    End While
                    ' Set only after every row has been read, so with no rows it shows "$ 0.00".
                    tot.Text = "Total =  " + Format(Total, "$ #,##0.00")
                Finally
                    dr.Close()
                End Try
            End Using
            Me.graficaCompraAgrupadas.Invalidate()
        End Using
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Total = 0
        Anio = Me.dtAnio.Value.Year
        MEs = Me.dtMes.Value.Month

        Graficar(Anio, MEs, Empresa)

    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
