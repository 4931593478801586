''' <summary>
''' Draws a 3D chart of monthly sales for one year, for the current company and the commission agent
''' picked in the combo box, and shows the year's total below it. On load the form limits the picker
''' to years, fills the agents and runs a search. Each search resets Total, reads the year and agent
''' from the controls, and hands them to Graficar, which adds one point per row from a stored
''' procedure.
''' </summary>
Public Class GraficaVentasMensuales
    Dim Anio, Empresa, Total, Comisionista
    Private Sub GraficaVentasMensuales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        dtAnio.Format = DateTimePickerFormat.Custom
        dtAnio.CustomFormat = "yyyy"
        dtAnio.ShowUpDown = True
        ' This must run before the search below, because btnBuscar_Click reads the combo's
        ' SelectedValue.
        FillComisionista(cbComisionista)
        dtAnio.Value = Now
        btnBuscar_Click(btnBuscar, EventArgs.Empty)
    End Sub
    Sub New()
        Empresa = DatosEmpresa.idEmpresa
        Total = 0
        Comisionista = 0
        InitializeComponent()
    End Sub

    Private Sub Graficar(ByVal Anio As Integer, ByVal Empresa As Integer, ByVal Comisionista As Integer)
        GraficaVentasMensual.Series(0).Points.Clear()
        GraficaVentasMensual.ChartAreas(0).Area3DStyle.Enable3D = True
        ' After clearing, a zero point is added ahead of the monthly points.
        GraficaVentasMensual.Series(0).Points.AddY(0)
        GraficaVentasMensual.Series(0).Label = "#VAL{C}"
        GraficaVentasMensual.ChartAreas(0).AxisY.LabelStyle.Format = "{C}"
        Using Conection As New SqlClient.SqlConnection(StringConection)
            Conection.Open()
            With New SqlClient.SqlCommand("SPGraficasVentasMensuales", Conection)
                .CommandType = CommandType.StoredProcedure
                ' A timeout of 0 makes the command wait with no limit.
                .CommandTimeout = 0
                .Parameters.AddWithValue("@Anno", Anio)
                .Parameters.AddWithValue("@idEmpresa", Empresa)
                .Parameters.AddWithValue("@idComisionista", Comisionista)
                ' The procedure runs twice: here without reading results, then again through
                ' ExecuteReader for the rows.
                .ExecuteNonQuery()

                Using DTR As SqlClient.SqlDataReader = .ExecuteReader
                    Dim Mes
                    Dim SubTotal As Double
                    While DTR.Read
                        Mes = DTR("Mes")
                        SubTotal = DTR("Total")
                        GraficaVentasMensual.Series(0).Points.AddXY("Mes " & DTR("Mes"), DTR("Total"))
                        ' For example, rows of 1200 and 800 give a Total of 2000, shown in
                        ' currency format.
                        Total = Total + SubTotal
                    End While
                    tot.Text = "Total :  " & Format(Total, "c")
                End Using
            End With
            GraficaVentasMensual.Invalidate()
        End Using
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' Graficar only adds to Total, so it must be zeroed before each search.
        Total = 0

        Comisionista = cbComisionista.SelectedValue

        Anio = dtAnio.Value.Year
        Graficar(Anio, Empresa, Comisionista)
    End Sub
    Private Sub tot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tot.Click

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
