' Draws a yearly chart comparing monthly sales with monthly collections for the current company,
' and shows a combined total below it. Loading the form sets up a year-only picker and runs the
' same search the button does. Each search resets the shared running totals. Graficar then fills
' series 0 from SPGraficasVentasMensuales, and Graficar2 fills series 1 from
' SPGraficasCobrosMensuales. Graficar must run first, because Graficar2 writes the total label
' from TotalIngresos, which only Graficar adds to.
Imports System.Data.SqlClient
Public Class GraficaVentasVsCobros

    ''' <summary>
    ''' These untyped fields are late-bound Objects; the totals start as boxed Integers and become
    ''' Doubles once a Double row value is added to them.
    ''' </summary>
    Dim Anio
    ''' <summary>
    ''' Read once, when the form instance is created, so every search on this form uses the same
    ''' company.
    ''' </summary>
    Dim Empresa = DatosEmpresa.idEmpresa
    Dim Comisionista = 0
    Dim TotalIngresos = 0
    Dim TotalEgresos = 0
    Dim Total = 0

    Private Sub GraficaVentasVsCobros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtAnio.Format = DateTimePickerFormat.Custom
        dtAnio.CustomFormat = "yyyy"
        dtAnio.ShowUpDown = True
        dtAnio.Value = Now
        ' Calling the click handler directly draws the chart for the current year as soon as the
        ' form opens.
        btnBuscar_Click(btnBuscar, EventArgs.Empty)
    End Sub

    Private Sub Graficar2(Anio As Integer, Empresa As Integer)

        ' Clearing and then adding a single Y of 0 leaves one zero point at the start of the
        ' series, ahead of the monthly rows.
        VentasCobros.Series(1).Points.Clear()
        VentasCobros.Series(1).Points.AddY(0)
        VentasCobros.Series(1).Label = "#VAL{C}"
        VentasCobros.ChartAreas(0).AxisY.LabelStyle.Format = "{C}"

        Using conexion As New SqlConnection(StringConection)
            conexion.Open()

            Dim Consulta As New SqlCommand("SPGraficasCobrosMensuales", conexion)
            Consulta.CommandType = CommandType.StoredProcedure
            ' A timeout of 0 lets the procedure run with no time limit.
            Consulta.CommandTimeout = 0
            Consulta.Parameters.AddWithValue("@Anno", Anio)
            Consulta.Parameters.AddWithValue("@idEmpresa", Empresa)
            Consulta.ExecuteNonQuery()
            Using dr = Consulta.ExecuteReader
                While dr.Read()

                    Dim Mes As Object = dr("Mes")
                    Dim Cobros As Double = dr("TotalCobros")

                    ' Month numbers 1 to 12 become Spanish names for the X axis; any other value
                    ' stays as the raw number.
                    If Mes = 1 Then
                        Mes = "Enero"
                    ElseIf Mes = 2 Then
                        Mes = "Febrero"
                    ElseIf Mes = 3 Then
                        Mes = "Marzo"
                    ElseIf Mes = 4 Then
                        Mes = "Abril"
                    ElseIf Mes = 5 Then
                        Mes = "Mayo"
                    ElseIf Mes = 6 Then
                        Mes = "Junio"
                    ElseIf Mes = 7 Then
                        Mes = "Julio"
                    ElseIf Mes = 8 Then
                        Mes = "Agosto"
                    ElseIf Mes = 9 Then
                        Mes = "Septiembre"
                    ElseIf Mes = 10 Then
                        Mes = "Octubre"
                    ElseIf Mes = 11 Then
                        Mes = "Noviembre"
                    ElseIf Mes = 12 Then
                        Mes = "Diciembre"
                    End If

                    VentasCobros.Series(1).Points.AddXY(Mes, dr("TotalCobros"))
                    ' Collections accumulate across rows, so rows of 800 and 200 leave
                    ' TotalEgresos at 1000.
                    TotalEgresos = TotalEgresos + Cobros
                End While
                ' Adds the sales summed by Graficar to the collections summed here; with sales of
                ' 1500 and collections of 1000, the label reads "Total =  $ 2,500.00".
                Total = TotalIngresos + TotalEgresos
                tot.Text = "Total =  " + Format(Total, "$ #,##0.00")
            End Using
            VentasCobros.Invalidate()
        End Using
    End Sub
    
    Private Sub Graficar(Anio As Integer, Empresa As Integer, Comisionista As Integer)

        VentasCobros.Series(0).Points.Clear()
        VentasCobros.Series(0).Points.AddY(0)
        VentasCobros.Series(0).Label = "#VAL{C}"
        VentasCobros.ChartAreas(0).AxisY.LabelStyle.Format = "{C}"

        Using conexion As New SqlConnection(StringConection)
            conexion.Open()
            Dim Consulta As New SqlCommand("SPGraficasVentasMensuales", conexion)
            Consulta.CommandType = CommandType.StoredProcedure
            Consulta.CommandTimeout = 0
            Consulta.Parameters.AddWithValue("@Anno", Anio)
            Consulta.Parameters.AddWithValue("@idEmpresa", Empresa)
            Consulta.Parameters.AddWithValue("@idComisionista", Comisionista)
            Consulta.ExecuteNonQuery()
            Using dr = Consulta.ExecuteReader
                While dr.Read()

                    Dim Mes As Object = dr("Mes")
                    Dim Ingresos As Double = dr("Total")

                    ' Same month mapping as in Graficar2; unmatched values are kept as numbers.
                    If Mes = 1 Then
                        Mes = "Enero"
                    ElseIf Mes = 2 Then
                        Mes = "Febrero"
                    ElseIf Mes = 3 Then
                        Mes = "Marzo"
                    ElseIf Mes = 4 Then
                        Mes = "Abril"
                    ElseIf Mes = 5 Then
                        Mes = "Mayo"
                    ElseIf Mes = 6 Then
                        Mes = "Junio"
                    ElseIf Mes = 7 Then
                        Mes = "Julio"
                    ElseIf Mes = 8 Then
                        Mes = "Agosto"
                    ElseIf Mes = 9 Then
                        Mes = "Septiembre"
                    ElseIf Mes = 10 Then
                        Mes = "Octubre"
                    ElseIf Mes = 11 Then
                        Mes = "Noviembre"
                    ElseIf Mes = 12 Then
                        Mes = "Diciembre"
                    End If

                    VentasCobros.Series(0).Points.AddXY(Mes, dr("Total"))
                    ' This running sum is not shown here; Graficar2 reads it later to build the
                    ' total label.
                    TotalIngresos = TotalIngresos + Ingresos
                End While
            End Using
            VentasCobros.Invalidate()
        End Using
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click

        ' Zeroing the totals stops a repeated search from adding to the previous run's sums.
        Total = 0
        TotalEgresos = 0
        TotalIngresos = 0
        ' The sales procedure always receives 0 for @idComisionista from this form.
        Comisionista = 0
        ' Only the year part of the picker is used, matching its year-only display.
        Anio = dtAnio.Value.Year
        Graficar(Anio, Empresa, Comisionista)
        Graficar2(Anio, Empresa)

    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
