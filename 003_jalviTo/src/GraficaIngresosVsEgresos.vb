''' <summary>
''' Draws a yearly chart comparing monthly sales and monthly purchases for the current company, and
''' shows the difference between them. The search handler resets the running totals and reads the
''' year from the picker. It then fills series 0 from the monthly sales procedure and series 1 from
''' the monthly purchases procedure. Each fill loop adds every row's amount to a class-level total,
''' so the net figure is correct only after both fills finish. Loading the form runs the same search
''' for the current year.
''' </summary>
Public Class GraficaIngresosVsEgresos
#Region "Variables"

    Dim Anio
    ''' <summary>
    ''' Read from DatosEmpresa when the form is created, so every search uses that same company.
    ''' </summary>
    Dim Empresa = DatosEmpresa.idEmpresa
    ''' <summary>
    ''' Reset to 0 on every search and sent as the commission agent id to the sales procedure.
    ''' </summary>
    Dim Comisionista = 0
    ''' <summary>
    ''' Running sums added to by the plotting loops; the search handler zeroes them first, otherwise
    ''' a second search would add onto the previous year's amounts.
    ''' </summary>
    Dim TotalIngresos = 0
    Dim TotalEgresos = 0
    Dim Total = 0
#End Region

#Region "Eventos"
    Private Sub IngresosVsEgresos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shows only the year in an up-down spinner, since searching reads only Value.Year.
        dtAnio.Format = DateTimePickerFormat.Custom
        dtAnio.CustomFormat = "yyyy"
        dtAnio.ShowUpDown = True
        dtAnio.Value = Now
        ' Calls the click handler directly so the chart shows the current year as soon as the form
        ' opens.
        btnBuscar_Click(btnBuscar, EventArgs.Empty)
    End Sub
#End Region

#Region "Procedimientos"
    ''' <summary>
    ''' Plots monthly purchases into series 1 and adds each month's amount to TotalEgresos; it never
    ''' resets that total itself.
    ''' </summary>
    Private Sub Graficar2(ByVal Anio As Integer, Empresa As Integer)
        'Vaciamos los puntos en el grafico
        IngresosEgresos.Series(1).Points.Clear()
        ' The series starts with one point at zero, placed ahead of the month points.
        IngresosEgresos.Series(1).Points.AddY(0)

        'Setiamos etiquetas y formato
        IngresosEgresos.Series(1).Label = "#VAL{C}"
        ' Currency format for both the point labels and the Y axis; Graficar sets the same axis
        ' format.
        IngresosEgresos.ChartAreas(0).AxisY.LabelStyle.Format = "{C}"

        Using cn As New SqlClient.SqlConnection(StringConection)
            cn.Open()
            Dim cmd As New SqlClient.SqlCommand("SPGraficasComprasMensuales", cn)
            With cmd
                .CommandType = CommandType.StoredProcedure
                ' A timeout of 0 lets the purchases procedure run with no time limit.
                .CommandTimeout = 0
                .Parameters.AddWithValue("@Anno", Anio)
                .Parameters.AddWithValue("@idEmpresa", Empresa)
                .ExecuteNonQuery()
            End With

            Using dr As SqlClient.SqlDataReader = cmd.ExecuteReader
                While dr.Read
                    ' Mes is Object so the same variable can hold the month number and then its
                    ' Spanish name; a number outside 1 to 12 is plotted unchanged.
                    Dim Mes As Object = dr.Item("Mes")
                    Dim Total As Double

                    Total = dr.Item("Total")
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
                    ' The X value is the month name; for example, a row with Mes 3 and Total 250
                    ' adds the point ("Marzo", 250) and adds 250 to TotalEgresos.
                    IngresosEgresos.Series(1).Points.AddXY(Mes, dr.Item("Total"))
                    TotalEgresos = TotalEgresos + Total
                End While
            End Using
            IngresosEgresos.Invalidate()
        End Using
    End Sub
    ''' <summary>
    ''' Same steps as Graficar2, but for monthly sales in series 0, also filtered by commission
    ''' agent, and feeding TotalIngresos.
    ''' </summary>
    Private Sub Graficar(ByVal Anio As Integer, Empresa As Integer, Comisionista As Integer)
        'Vaciamos los puntos en el grafico
        IngresosEgresos.Series(0).Points.Clear()
        IngresosEgresos.Series(0).Points.AddY(0)

        'Setiamos etiquetas y formato
        IngresosEgresos.Series(0).Label = "#VAL{C}"
        IngresosEgresos.ChartAreas(0).AxisY.LabelStyle.Format = "{C}"

        Using cn As New SqlClient.SqlConnection(StringConection)
            cn.Open()
            Dim cmd As New SqlClient.SqlCommand("SPGraficasVentasMensuales", cn)
            With cmd
                .CommandType = CommandType.StoredProcedure
                .Parameters.AddWithValue("@Anno", Anio)
                .Parameters.AddWithValue("@idEmpresa", Empresa)
                .Parameters.AddWithValue("@idComisionista", Comisionista)
                .ExecuteNonQuery()
            End With

            Using dr As SqlClient.SqlDataReader = cmd.ExecuteReader
                While dr.Read
                    Dim Mes As Object = dr.Item("Mes")
                    Dim Total As Double
                    Total = dr.Item("Total")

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
                    IngresosEgresos.Series(0).Points.AddXY(Mes, dr.Item("Total"))
                    TotalIngresos = TotalIngresos + Total
                End While
            End Using
            IngresosEgresos.Invalidate()
        End Using
    End Sub
#End Region

#Region "Buscar"
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        ' Totals are zeroed first because both plotting methods only add to them.
        Total = 0
        TotalEgresos = 0
        TotalIngresos = 0
        Comisionista = 0
        Anio = dtAnio.Value.Year
        Graficar(Anio, Empresa, Comisionista)
        Graficar2(Anio, Empresa)
        ' Must run after both fills; for example, sales of 1500 and purchases of 400 display
        ' "Ingresos - Egresos =  $ 1,100.00".
        Total = TotalIngresos - TotalEgresos
        tot.Text = "Ingresos - Egresos =  " + Format(Total, "$ #,##0.00")
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
#End Region
End Class
