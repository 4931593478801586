''' <summary>
''' Charts daily sales for one month, filtered by the chosen year, month and commission agent, and
''' shows the month's total and daily average. On load, the pickers are limited to year and month,
''' the agent list is filled, and a search runs at once. btnBuscar_Click resets the shared Total,
''' Dias and Promedio fields before each call to Graficar. Graficar then adds to those fields while
''' it reads the stored procedure's rows, so the reset keeps repeated searches from piling up.
''' </summary>
Public Class GraficaVentasDiaria

    Dim Anio, MEs
    Dim Empresa As Object = DatosEmpresa.idEmpresa
    Dim Comisionista As Object = 0
    Dim Total As Object = 0
    Dim Promedio As Double
    Dim Dias As Object = 0
    Private Sub GraficaVentasDiaria_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both pickers still hold full dates. The custom formats with up-down buttons only show
        ' and step the year or month, and later code reads only Year and Month.
        dtAnio.Format = DateTimePickerFormat.Custom
        dtAnio.CustomFormat = "yyyy"
        dtAnio.ShowUpDown = True
        dtMes.Format = DateTimePickerFormat.Custom
        dtMes.CustomFormat = "MM"
        dtMes.ShowUpDown = True
        Call FillComisionista(cbComisionista)
        dtAnio.Value = Now
        ' Runs the first search, so the chart is filled before any click.
        btnBuscar_Click(btnBuscar, EventArgs.Empty)

    End Sub


    Private Sub Graficar(ByVal Anio As Integer, ByVal Mes As Integer, ByVal Empresa As Integer, ByVal Comisionista As Integer)
        GraficaVentasDiarias.Series(0).Points.Clear()
        GraficaVentasDiarias.ChartAreas(0).Area3DStyle.Enable3D = True
        GraficaVentasDiarias.Series(0).Points.AddY(0)
        GraficaVentasDiarias.Series(0).Label = "#VAL{C}"
        GraficaVentasDiarias.ChartAreas(0).AxisY.LabelStyle.Format = "{C}"
        Using con As New SqlClient.SqlConnection(StringConection)
            con.Open()
            Dim com As New SqlClient.SqlCommand("SPGraficasVentasDiarias", con)
            com.CommandType = CommandType.StoredProcedure
            ' A timeout of 0 lets the procedure run with no time limit.
            com.CommandTimeout = 0
            com.Parameters.AddWithValue("@Anno", Anio)
            com.Parameters.AddWithValue("@Mes", Mes)
            com.Parameters.AddWithValue("@idEmpresa", Empresa)
            com.Parameters.AddWithValue("@idComisionista", Comisionista)
            com.ExecuteNonQuery()
            Using DatosR As SqlClient.SqlDataReader = com.ExecuteReader
                Dim dia As Object
                Dim total2 As Double
                While DatosR.Read
                    dia = DatosR.Item("Dia")
                    total2 = DatosR.Item("Total")
                    GraficaVentasDiarias.Series(0).Points.AddXY("Día " & DatosR.Item("Dia"), DatosR.Item("Total"))
                    Dias = Dias + 1
                    Total = Total + total2
                End While
                ' The average is the summed Total divided by the rows read. For example, rows of
                ' 100, 200 and 300 give 600 and 200. With no rows, it is 0 instead of a division
                ' by zero.
                If Dias > 0 Then Promedio = Total / Dias Else Promedio = 0
                tot.Text = "Total :  " & Format(Total, "$ #,##0.00")
                Prom.Text = "Promedio Diario :  " & Format(Promedio, "$ #,##0.00")
            End Using
            GraficaVentasDiarias.Invalidate()
        End Using
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Total = 0
        Dias = 0
        Promedio = 0
        ' SelectedValue is passed as the agent id and is converted to Integer by Graficar's
        ' parameter.
        Comisionista = cbComisionista.SelectedValue
        Anio = dtAnio.Value.Year
        MEs = dtMes.Value.Month
        Graficar(Anio, MEs, Empresa, Comisionista)
    End Sub

    Private Sub tot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tot.Click

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
