' Charts yearly sales totals for one company over a chosen range of years and shows their grand
' total. On load, both pickers are set to show only the year and start at the current year, and a
' search runs at once. Each search clears the shared Total field, reads the two picker years and
' passes them with the company id to Graficar. Graficar then fills the chart from the
' SPGraficasVentasAnuales stored procedure.
Imports System.Data.SqlClient

Public Class GraficaVentasAnuales

    Private Anio
    Private Anio2
    Private Empresa = DatosEmpresa.idEmpresa
    ''' <summary>
    ''' Running sum shared by btnBuscar_Click, which sets it to zero, and Graficar, which adds each
    ''' row to it; without that reset, repeated searches would keep adding to the old sum.
    ''' </summary>
    Private Total = 0
    Private Sub GraficaVentasAnuales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtAnio.Format = DateTimePickerFormat.Custom
        dtAnio.CustomFormat = "yyyy"
        dtAnio.ShowUpDown = True
        dtanio2.Format = DateTimePickerFormat.Custom
        dtanio2.CustomFormat = "yyyy"
        dtanio2.ShowUpDown = True
        dtAnio.Value = Now
        dtanio2.Value = Now
        btnBuscar_Click(btnBuscar, EventArgs.Empty)

    End Sub

    Private Sub Graficar(ByVal Anio As Integer, ByVal Anio2 As Integer, ByVal Empresa As Integer)

        GraficaVentasAnual.Series(0).Points.Clear()
        GraficaVentasAnual.ChartAreas(0).Area3DStyle.Enable3D = True
        ' This point is added before the data rows, so the series always starts with an extra
        ' point at zero.
        GraficaVentasAnual.Series(0).Points.AddY(0)
        GraficaVentasAnual.Series(0).Label = "#VAL{C}"
        GraficaVentasAnual.ChartAreas(0).AxisY.LabelStyle.Format = "{C}"
        Using Conn As New SqlConnection(StringConection)
            Conn.Open()
            Dim Cmd As New SqlCommand("SPGraficasVentasAnuales", Conn)
            Cmd.CommandType = CommandType.StoredProcedure
            ' Zero removes the time limit on the procedure call.
            Cmd.CommandTimeout = 0
            Cmd.Parameters.AddWithValue("@AnnoInicial", Anio)
            Cmd.Parameters.AddWithValue("@AnnoFinal", Anio2)
            Cmd.Parameters.AddWithValue("@idEmpresa", Empresa)
            Cmd.ExecuteNonQuery()
            Using dr As SqlDataReader = Cmd.ExecuteReader
                While dr.Read()
                    Dim AnioFila = dr("Año")
                    Dim TotalAnio As Double = dr("Total")
                    GraficaVentasAnual.Series(0).Points.AddXY("Año " & dr("Año"), dr("Total"))
                    Total = Total + TotalAnio
                End While
                ' For rows of 1000 and 2500, this shows "Total :  $ 3,500.00".
                tot.Text = "Total :  " & Format(Total, "$ #,##0.00")
            End Using
            GraficaVentasAnual.Invalidate()
        End Using

    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Total = 0
        Anio = dtAnio.Value.Year
        Anio2 = dtanio2.Value.Year
        Graficar(Anio, Anio2, Empresa)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
