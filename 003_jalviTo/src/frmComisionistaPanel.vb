' Shows a monthly panel of active commission agents with their target, accumulated progress and
' percentages for a chosen month and year, optionally filtered by agent type. On load, the month
' and year combo boxes are filled from constant SQL queries and the type list is filled. The
' current month and year are then preselected and the grid is loaded. The search button reloads
' the grid with the chosen values. TraeDatosComisionistas binds and formats the grid and then
' calls ActualizaAcumulados, which sums the bound rows into the total labels, so the totals always
' depend on the grid being filled first.
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmComisionistaPanel
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Binds the months 1 to 12 from a constant UNION query, with id as the value member so the
    ''' load handler can match it against Month(Now); any exception shows a generic message and
    ''' leaves the list unbound.
    ''' </summary>
    Private Sub FillMes(ctrlList As ListControl)
        Using cnCentral As New SqlClient.SqlConnection(StringConection)
            Try
                Dim sqlMes As New Text.StringBuilder("")
                sqlMes.Append("select 1 as id, 'Enero' as Descripcion UNION ")
                sqlMes.Append("select 2 as id, 'Febrero' as Descripcion UNION ")
                sqlMes.Append("select 3 as id, 'Marzo' as Descripcion UNION ")
                sqlMes.Append("select 4 as id, 'Abril' as Descripcion UNION ")
                sqlMes.Append("select 5 as id, 'Mayo' as Descripcion UNION ")
                sqlMes.Append("select 6 as id, 'Junio' as Descripcion UNION ")
                sqlMes.Append("select 7 as id, 'Julio' as Descripcion UNION ")
                sqlMes.Append("select 8 as id, 'Agosto' as Descripcion UNION ")
                sqlMes.Append("select 9 as id, 'Septiembre' as Descripcion UNION ")
                sqlMes.Append("select 10 as id, 'Octubre' as Descripcion UNION ")
                sqlMes.Append("select 11 as id, 'Noviembre' as Descripcion UNION ")
                sqlMes.Append("select 12 as id, 'Diciembre' as Descripcion  ")

                ctrlList.DataSource = datos.LoadDataSet(sqlMes.ToString, cnCentral)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "id"
                sqlMes = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' Works like FillMes but for the years 2019 through 2030; a current year outside that range
    ''' matches no row when the load handler sets SelectedValue.
    ''' </summary>
    Private Sub FillAnno(ctrlList As ListControl)
        Using cnCentral As New SqlClient.SqlConnection(StringConection)
            Try
                Dim sqlMes As New Text.StringBuilder("")
                sqlMes.Append("select 2019 as id, '2019' as Descripcion UNION ")
                sqlMes.Append("select 2020 as id, '2020' as Descripcion UNION ")
                sqlMes.Append("select 2021 as id, '2021' as Descripcion UNION ")
                sqlMes.Append("select 2022 as id, '2022' as Descripcion UNION ")
                sqlMes.Append("select 2023 as id, '2023' as Descripcion UNION ")
                sqlMes.Append("select 2024 as id, '2024' as Descripcion UNION ")
                sqlMes.Append("select 2025 as id, '2025' as Descripcion UNION ")
                sqlMes.Append("select 2026 as id, '2026' as Descripcion UNION ")
                sqlMes.Append("select 2027 as id, '2027' as Descripcion UNION ")
                sqlMes.Append("select 2028 as id, '2028' as Descripcion UNION ")
                sqlMes.Append("select 2029 as id, '2029' as Descripcion UNION ")
                sqlMes.Append("select 2030 as id, '2030' as Descripcion  ")

                ctrlList.DataSource = datos.LoadDataSet(sqlMes.ToString, cnCentral)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "id"
                sqlMes = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using

    End Sub

    Private Sub TraeDatosComisionistas(vmes As String, vanno As String)

        Using cnCentral As New SqlClient.SqlConnection(StringConection)
            Try
                ' Passing the values through CInt turns them into plain integers before they are
                ' concatenated into the query; a non-numeric value throws and ends in the Catch
                ' below.
                vmes = CInt(vmes).ToString()
                vanno = CInt(vanno).ToString()
                Dim sql As New Text.StringBuilder

                sql.Append("Select Nombre,  ")
                sql.Append("isnull(Meta,0) as MetaMensual,  ")
                ' The stored percentage is divided by 100 so that the "p" format below can display
                ' it as a percent.
                sql.Append("isnull(PorcientoPagoComisiones, 0) /100 as PorcientoPagoComisiones,  ")
                ' fnComisionesAcumuladoMes is evaluated per agent with the same month and year.
                ' DiferenciaMes is negated so that progress above target is positive: Meta 1000
                ' and Avance 1200 give (1000-1200)*-1 = 200. PorcientoMes for the same agent is
                ' 1200/1000 = 1.2, displayed as 120%.
                sql.Append("dbo.fnComisionesAcumuladoMes(idComisionista,").Append(vmes).Append(",").Append(vanno).Append(") as Avance, ")
                sql.Append("(isnull(Meta,0) - dbo.fnComisionesAcumuladoMes(idComisionista,").Append(vmes).Append(",").Append(vanno).Append("))  *-1 as DiferenciaMes, ")
                sql.Append("dbo.fnComisionesAcumuladoMes(idComisionista,").Append(vmes).Append(",").Append(vanno).Append(") / isnull(Meta,0)  as PorcientoMes ")
                sql.Append("From Comisionista  ")
                ' Lists only agents whose status is A or null and whose target is positive; a
                ' positive target also keeps the PorcientoMes division defined.
                sql.Append("where isnull(Estatus,'A') = 'A' and isnull(Meta,0) >0 ")

                ' Index 0 is treated as no filter, so the first entry of the type list shows all
                ' types.
                If cbTipoComisionista.SelectedIndex > 0 Then
                    sql.Append(" AND isnull(idTipoComisionista,0) = ")
                    sql.Append(CInt(cbTipoComisionista.SelectedValue))
                End If

                ' The column lookups that follow use the aliases from the query text, so renaming
                ' an alias there means changing these lines too.
                dgPanel.DataSource = datos.LoadDataSet(sql.ToString, cnCentral)
                dgPanel.Columns("Nombre").Width = 150
                dgPanel.Columns("PorcientoPagoComisiones").Width = 60
                dgPanel.Columns("PorcientoMes").Width = 60
                dgPanel.Columns("PorcientoPagoComisiones").HeaderText = "%"
                dgPanel.Columns("PorcientoMes").HeaderText = "%Mes"
                dgPanel.Columns("MetaMensual").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgPanel.Columns("Avance").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgPanel.Columns("PorcientoPagoComisiones").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgPanel.Columns("DiferenciaMes").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgPanel.Columns("PorcientoMes").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                ' "c" and "p" follow the current culture's currency and percent formats.
                dgPanel.Columns("MetaMensual").DefaultCellStyle.Format = "c"
                dgPanel.Columns("Avance").DefaultCellStyle.Format = "c"
                dgPanel.Columns("PorcientoPagoComisiones").DefaultCellStyle.Format = "p"
                dgPanel.Columns("DiferenciaMes").DefaultCellStyle.Format = "c"
                dgPanel.Columns("PorcientoMes").DefaultCellStyle.Format = "p"
                dgPanel.ClearSelection()

                sql = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using

        ' Runs outside the Try, so the totals reflect whatever the grid holds even when the query
        ' failed.
        ActualizaAcumulados()

        lblDescripción.Text = "PANEL DE VENTAS ACUMULADO MES de " + cbMes.Text
    End Sub

    ''' <summary>
    ''' Sums Avance and MetaMensual over every grid row, rounds both to two decimals, and shows
    ''' total progress over total target: 1500 over 2000 gives 75%.
    ''' </summary>
    Private Sub ActualizaAcumulados()
        Dim acumAvance As Double = 0
        Dim acumMeta As Double = 0
        Dim acumPorciento As Double = 0

        For r = 0 To dgPanel.Rows.Count - 1
            acumAvance = acumAvance + CDbl(dgPanel.Rows(r).Cells("Avance").Value)
            acumMeta = acumMeta + CDbl(dgPanel.Rows(r).Cells("MetaMensual").Value)
        Next
        acumAvance = Math.Round(acumAvance, 2)
        acumMeta = Math.Round(acumMeta, 2)

        acumPorciento = acumAvance / acumMeta

        lblAcumuladoAvance.Text = Format(acumAvance, "c")
        lblAcumuladoMeta.Text = Format(acumMeta, "c")
        lblAcumuladoPorciento.Text = Format(acumPorciento, "P")


    End Sub

    Private Sub frmComisionistaPanel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillMes(cbMes)
        FillAnno(cbAnno)
        FillTipoComisionista(cbTipoComisionista)

        ' Matching works because FillMes and FillAnno expose integer id values equal to Month and
        ' Year.
        cbMes.SelectedValue = Month(Now)
        cbAnno.SelectedValue = Year(Now)

        TraeDatosComisionistas(cbMes.SelectedValue, cbAnno.SelectedValue)
    End Sub

    ''' <summary>
    ''' Reloads with the current month and year; the type filter is read inside
    ''' TraeDatosComisionistas.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        TraeDatosComisionistas(cbMes.SelectedValue, cbAnno.SelectedValue)

    End Sub
End Class
