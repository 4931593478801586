' Shows a 3D pie chart of sales totals grouped by product type for the chosen year, month and
' company. On load, the two pickers are set to show only the year and the month of the current
' date, and the search handler runs once. The search handler resets the shared running total,
' reads both pickers and calls Graficar. Graficar clears the chart, runs a stored procedure and
' adds one slice per returned row while adding each row's total to the label below the chart.
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D

Public Class GraficaVentasAgrupadas
    Dim Anio, MEs As Object
    ''' <summary>
    ''' Read once when the form is created, so every search uses this same company.
    ''' </summary>
    Dim Empresa As Object = ModuleGenerales.DatosEmpresa.idEmpresa
    ''' <summary>
    ''' Running sum filled by Graficar; btnBuscar_Click sets it back to zero so earlier searches are
    ''' not added in.
    ''' </summary>
    Dim Total As Object = 0
    Private Sub GraficaVentasAgrupadas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtAnio.Format = DateTimePickerFormat.Custom
        dtAnio.CustomFormat = "yyyy"
        dtAnio.ShowUpDown = True
        dtMes.Format = DateTimePickerFormat.Custom
        dtMes.CustomFormat = "MM"
        dtMes.ShowUpDown = True
        dtAnio.Value = Now
        dtMes.Value = Now
        ' Calling the handler directly draws the current month as soon as the form opens.
        btnBuscar_Click(btnBuscar, EventArgs.Empty)

    End Sub
    
    Private Sub Graficar(ByVal Anio As Integer, ByVal Mes As Integer, ByVal Empresa As Integer)
        ' Points and series are removed so each search starts from an empty chart.
        If Me.GraficaVentaAgrupada.Series.Count > 0 Then
            Me.GraficaVentaAgrupada.Series(0).Points.Clear()
        End If
        Me.GraficaVentaAgrupada.Series.Clear()

        Me.GraficaVentaAgrupada.ChartAreas(0).Area3DStyle.Enable3D = True
        Me.GraficaVentaAgrupada.ChartAreas(0).AxisY.LabelStyle.Format = "{C}"

        Using CN As New SqlConnection(StringConection)

            CN.Open()

            Dim CMM As New SqlCommand("SPGraficasVentasFamilia", CN)
            CMM.CommandType = CommandType.StoredProcedure
            ' A timeout of zero lets the procedure run with no time limit.
            CMM.CommandTimeout = 0
            CMM.Parameters.AddWithValue("@Anno", Anio)
            CMM.Parameters.AddWithValue("@Mes", Mes)
            CMM.Parameters.AddWithValue("@idEmpresa", Empresa)
            CMM.ExecuteNonQuery()
            Using DR As SqlDataReader = CMM.ExecuteReader
                Try
                    While DR.Read

                        Dim ValorN As Object
                        Dim Valor As Double
                        Dim Serie As String

                        Valor = DR("Total")
                        Serie = DR("TipoProducto")

                        ' Becomes the slice's X value, which the legend shows through #VALX; a row
                        ' "A" with total 1234.5 gives "A = $ 1,234.50".
                        ValorN = DR("TipoProducto") + " = " + Format(Valor, "$ #,##0.00")
                        ' Each row adds a series named after its product type, but the slice and
                        ' label settings all go to Series(0).
                        With Me.GraficaVentaAgrupada.Series.Add(Serie)
                            .ChartType = DataVisualization.Charting.SeriesChartType.Pie
                        End With

                        Me.GraficaVentaAgrupada.Series(0)("PieLabelStyle") = "Outside"
                        Me.GraficaVentaAgrupada.Legends(0).Docking = DataVisualization.Charting.Docking.Bottom
                        Me.GraficaVentaAgrupada.Legends(0).Alignment = StringAlignment.Center
                        Me.GraficaVentaAgrupada.Series(0).IsValueShownAsLabel = True
                        Me.GraficaVentaAgrupada.Series(0).Label = "#VAL{C}"
                        Me.GraficaVentaAgrupada.Series(0).LegendText = "#VALX"
                        Me.GraficaVentaAgrupada.Series(0).Points.AddXY(ValorN, DR("Total"))
                        Total += Valor
                    End While

                    ' With no rows, Total stays 0 and the label reads "Total =  $ 0.00".
                    tot.Text = "Total =  " & Format(Total, "$ #,##0.00")
                Finally
                    DR.Close()
                End Try

            End Using
            Me.GraficaVentaAgrupada.Invalidate()
        End Using
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Total = 0
        Anio = dtAnio.Value.Year
        MEs = dtMes.Value.Month
        Call Graficar(Anio, MEs, Empresa)
    End Sub
    
#Region "Botones"
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
#End Region
    
End Class
