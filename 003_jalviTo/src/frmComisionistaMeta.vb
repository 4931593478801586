' Shows a commission agent's monthly sales goal next to the amount accumulated for a chosen month
' and year, and lets the user narrow that amount to chosen product families. The constructor
' stores the agent's id, name, goal and commission-payment percentage. Load fills the month and
' year lists, selects the current month and year, and calls BuscarAlCargar. BuscarAlCargar reads
' the accumulated total, then ActualizaValores derives the difference and percentage from label
' texts, fnTraerFamilias loads the families, and fnMensaje picks a message from the percentage
' text; Recalcular redoes the total for checked families only.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos
Public Class frmComisionistaMeta
    Private ld_idComisionista As Integer
    Private ld_Nombre As String
    Private ld_Meta As Double
    ''' <summary>
    ''' Threshold in percent points, so 80 means 80 %. fnMensaje compares it with the number parsed
    ''' from lblPorciento and shows it followed by a percent sign.
    ''' </summary>
    Private ld_PorcientoPagoComisiones As Double

    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())

    Public Sub New(idComisionista As Integer, Nombre As String, Meta As Double, PorcientoPagoComisiones As Double)
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ld_idComisionista = idComisionista
        ld_Nombre = Nombre
        ld_Meta = Meta
        ld_PorcientoPagoComisiones = PorcientoPagoComisiones
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    ''' <summary>
    ''' Builds a constant twelve-row result with UNION (ids 1 to 12 with Spanish month names) and
    ''' binds it, so SelectedValue is the month number. Load sets SelectedValue to Month(Now), which
    ''' matches these ids.
    ''' </summary>
    Private Sub FillMes(ByVal ctrlList As ListControl)
        'Conexion a la base de datos
        Using oConn As New SqlConnection(StringConection)
            Try
                Dim sSQL As StringBuilder = New StringBuilder("")


                sSQL.Append("select 1 as id, 'Enero' as Descripcion UNION ")
                sSQL.Append("select 2 as id, 'Febrero' as Descripcion UNION ")
                sSQL.Append("select 3 as id, 'Marzo' as Descripcion UNION ")
                sSQL.Append("select 4 as id, 'Abril' as Descripcion UNION ")
                sSQL.Append("select 5 as id, 'Mayo' as Descripcion UNION ")
                sSQL.Append("select 6 as id, 'Junio' as Descripcion UNION ")
                sSQL.Append("select 7 as id, 'Julio' as Descripcion UNION ")
                sSQL.Append("select 8 as id, 'Agosto' as Descripcion UNION ")
                sSQL.Append("select 9 as id, 'Septiembre' as Descripcion UNION ")
                sSQL.Append("select 10 as id, 'Octubre' as Descripcion UNION ")
                sSQL.Append("select 11 as id, 'Noviembre' as Descripcion UNION ")
                sSQL.Append("select 12 as id, 'Diciembre' as Descripcion  ")

                'Ejecutamos el Query por medio de la Clase de Datos
                ctrlList.DataSource = datos.LoadDataSet(sSQL.ToString, oConn)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "id"
                sSQL = Nothing

            Catch ex As Exception
                ' Any failure only shows a generic message, and the list stays without a data
                ' source.
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Same pattern as FillMes for the years 2019 through 2030. The ids are integer years, so
    ''' Year(Now) in Load can match them; a current year outside that range leaves no year selected.
    ''' </summary>
    Private Sub FillAnno(ByVal ctrlList As ListControl)
        'Conexion a la base de datos
        Using oConn As New SqlConnection(StringConection)
            Try
                Dim sSQL As StringBuilder = New StringBuilder("")


                sSQL.Append("select 2019 as id, '2019' as Descripcion UNION ")
                sSQL.Append("select 2020 as id, '2020' as Descripcion UNION ")
                sSQL.Append("select 2021 as id, '2021' as Descripcion UNION ")
                sSQL.Append("select 2022 as id, '2022' as Descripcion UNION ")
                sSQL.Append("select 2023 as id, '2023' as Descripcion UNION ")
                sSQL.Append("select 2024 as id, '2024' as Descripcion UNION ")
                sSQL.Append("select 2025 as id, '2025' as Descripcion UNION ")
                sSQL.Append("select 2026 as id, '2026' as Descripcion UNION ")
                sSQL.Append("select 2027 as id, '2027' as Descripcion UNION ")
                sSQL.Append("select 2028 as id, '2028' as Descripcion UNION ")
                sSQL.Append("select 2029 as id, '2029' as Descripcion UNION ")
                sSQL.Append("select 2030 as id, '2030' as Descripcion  ")


                'Ejecutamos el Query por medio de la Clase de Datos
                ctrlList.DataSource = datos.LoadDataSet(sSQL.ToString, oConn)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "id"
                sSQL = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The two Fill calls must run before SelectedValue is set, because the value is matched
    ''' against the bound ids. BuscarAlCargar then reads the selected month and year.
    ''' </summary>
    Private Sub frmObraDocumentos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        lblDescripción.Text = "METAS del Comisionista: "
        lblNombre.Text = ld_Nombre
        ' ActualizaValores later parses this currency text back with CDbl, so the label text is
        ' the value its arithmetic uses.
        lblMeta.Text = Format(ld_Meta, "c")
        txtidComisionista.Text = ld_idComisionista
        FillMes(cbMes)
        FillAnno(cbAnno)
        cbMes.SelectedValue = Month(Now)
        cbAnno.SelectedValue = Year(Now)
        BuscarAlCargar()
    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click

        Me.Close()
    End Sub

    Private Sub ActualizaValores()
        ' The result is accumulated minus goal. A goal of 10,000 with 7,500 accumulated gives
        ' -2,500, which is then shown in red. Both numbers are parsed back from the
        ' currency-formatted label texts.
        lblDiferencia.Text = Format((CDbl(lblMeta.Text) - CDbl(lblAcumulado.Text)) * -1, "c")
        ' 7,500 / 10,000 = 0.75, which "P" shows as 75.00 %. A meta of zero shows 0.00 %.
        If CDbl(lblMeta.Text) <> 0 Then
            lblPorciento.Text = (CDbl(lblAcumulado.Text) / CDbl(lblMeta.Text)).ToString("P")
        Else
            lblPorciento.Text = (0.0).ToString("P")
        End If
        ' A negative difference means the goal is not reached. Both branches reset BackColor to
        ' the form's colour; only ForeColor differs.
        If CDbl(lblDiferencia.Text) < 0 Then
            lblDiferencia.BackColor = Me.BackColor
            lblDiferencia.ForeColor = Color.Red
        Else
            lblDiferencia.BackColor = Me.BackColor
            lblDiferencia.ForeColor = Color.Black
        End If

    End Sub

    ''' <summary>
    ''' Gets the agent's accumulated amount for the month across all families from the database
    ''' function fnComisionesAcumuladoMes. It then refreshes the difference, the family grid and the
    ''' message, in that order. fnMensaje reads the lblPorciento text that ActualizaValores writes.
    ''' </summary>
    Private Sub BuscarAlCargar()

        Using oConn As New SqlConnection(StringConection)
            oConn.Open()
            Try
                Using oCmd As New SqlCommand
                    With oCmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT dbo.fnComisionesAcumuladoMes(@idComisionista,@Mes, @Anno)  "
                        .Parameters.AddWithValue("@idComisionista", ld_idComisionista)
                        .Parameters.AddWithValue("@Mes", cbMes.SelectedValue)
                        .Parameters.AddWithValue("@Anno", cbAnno.SelectedValue)
                        .Connection = oConn
                        lblAcumulado.Text = Format(.ExecuteScalar(), "c")



                    End With
                End Using

            Catch ex As System.Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If oConn.State = ConnectionState.Open Then oConn.Close()

            End Try
        End Using

        ' Runs even if the query failed, and then works from whatever lblAcumulado already held.
        ActualizaValores()
        fnTraerFamilias()
        fnMensaje()

    End Sub

    ''' <summary>
    ''' Lists each product family sold by this agent in the selected month and year. Only invoices
    ''' with Estatus 'A' whose total equals what has been collected count, and only lines with a
    ''' nonzero initial price. Each row comes back with Incluye = 1, so every family starts checked
    ''' for Recalcular.
    ''' </summary>
    Private Sub fnTraerFamilias()
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                Using command As New SqlClient.SqlCommand
                    With command
                        Dim idTipoProducto As String
                        Dim Familia As String
                        Dim Incluye As Boolean
                        Dim cont As Integer
                        .CommandType = CommandType.Text
                        ' A timeout of zero lets the query run with no time limit.
                        .CommandTimeout = 0
                        Dim query As StringBuilder = New StringBuilder
                        .CommandText = "select   distinct(TP.idTipoProducto ) as idTipoProducto, 1 as Incluye, TP.Descripcion as Familia from FacturasDetalle FD with (NOLOCK) " _
                                        & " inner join Facturas F with (NOLOCK) on F.idFactura = FD.idFactura   " _
                                        & "inner join Productos P with (NOLOCK) on P.idProducto = FD.idProducto   " _
                                        & "inner join TipoProducto  TP with (NOLOCK) on TP.idTipoProducto  = P.idTipoProducto    " _
                                        & " where(Month(F.Fecha) = @Mes)  and year(F.Fecha) = @Anno  and F.Estatus='A'   and FD.PrecioInicial <> 0   and F.Total -  dbo.fnFacturaTotalCobrado(F.idFactura) =0      " _
                                        & " and isnull(F.idVendedor,0) = @idVendedor  group by TP.Descripcion,  TP.idtipoProducto  " _
                                        & "order by TP.idtipoProducto  "

                        .Parameters.AddWithValue("@Mes", cbMes.SelectedValue)
                        .Parameters.AddWithValue("@Anno", cbAnno.SelectedValue)
                        .Parameters.AddWithValue("@idVendedor", ld_idComisionista)
                        .Connection = cn
                        .Connection.Open()
                        ' Clearing the rows first stops a new search from appending to the last
                        ' one. cont is the index of the row just added, since RowCount grows by
                        ' one before the cells are filled.
                        dgFamilias.RowCount = 0
                        cont = 0
                        Using drd As SqlClient.SqlDataReader = .ExecuteReader
                            While drd.Read
                                dgFamilias.RowCount += 1
                                idTipoProducto = drd("idTipoProducto")
                                Familia = drd("Familia")
                                Incluye = drd("Incluye")
                                dgFamilias.Rows(cont).Cells("clidTipoProducto").Value = idTipoProducto
                                dgFamilias.Rows(cont).Cells("clIncluye").Value = Incluye
                                dgFamilias.Rows(cont).Cells("clFamilia").Value = Familia
                                cont += 1
                            End While
                            query = Nothing

                        End Using
                    End With
                End Using
            Catch ex As System.Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If cn.State = ConnectionState.Open Then cn.Close()
            End Try
        End Using
    End Sub

    Private Sub Recalcular()
        Dim filtro As String
        Dim valoresFiltro As New List(Of Object)
        filtro = "("
        For i As Integer = 0 To dgFamilias.Rows.Count - 1
            If dgFamilias.Rows(i).Cells("clIncluye").Value Then
                filtro = filtro & "@idTipo" & valoresFiltro.Count & ","
                valoresFiltro.Add(dgFamilias.Rows(i).Cells("clidTipoProducto").Value)
            End If
        Next
        filtro += ")"
        ' Removes the comma left before the closing parenthesis. With no checked rows the string
        ' is "()", and the method stops before opening a connection.
        filtro = filtro.Replace(",)", ")")
        If filtro = "()" Then
            datos.ShowErrorMessage("Seleccione al menos una familia", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Using oConn As New SqlConnection(StringConection)
            oConn.Open()
            Try
                Using oCmd As New SqlCommand
                    With oCmd
                        .CommandType = CommandType.Text
                        ' Sums the margin of each line: (initial price minus purchase price) times
                        ' quantity, minus the line discount. It uses the same invoice conditions
                        ' as fnTraerFamilias, adds the checked families, and excludes one fixed
                        ' product id and two fixed family ids.
                        .CommandText = "select  sum(((FD.PrecioInicial - FD.PrecioCompra ) * FD.Cantidad) - FD.DescuentoDetalle ) from FacturasDetalle FD with (NOLOCK) " _
                                        & "inner join Facturas F with (NOLOCK) on F.idFactura = FD.idFactura " _
                                        & " inner join Productos P with (NOLOCK) on P.idProducto = FD.idProducto " _
                                        & " Inner join TipoDocumento TD with (NOLOCK) on F.idTipoDocumento = TD.idTipoDocumento " _
                                        & " left outer join Comisionista C with (NOLOCK) on C.idComisionista = F.idVendedor " _
                                        & " inner join Usuarios U with (NOLOCK) on U.idUsuario = F.idUsuario " _
                                        & " where month(F.Fecha) = @mes " _
                                        & " and year(F.Fecha) = @anno" _
                                        & " and P.idTipoProducto in " & filtro _
                                        & " and F.Estatus='A' " _
                                        & " and FD.PrecioInicial <> 0 " _
                                        & " and F.Total -  dbo.fnFacturaTotalCobrado(F.idFactura) =0     " _
                                        & " and isnull(F.idVendedor,0) = @idVendedor" _
                                        & " and FD.idProducto <>1435" _
                                        & " and P.idTipoProducto <> 114 " _
                                        & " and P.idTipoProducto <> 81" _
                                        & " having sum(((FD.PrecioInicial - FD.PrecioCompra ) * FD.Cantidad) - FD.DescuentoDetalle ) >0"
                        .Parameters.AddWithValue("@idVendedor", ld_idComisionista)
                        .Parameters.AddWithValue("@Mes", cbMes.SelectedValue)
                        .Parameters.AddWithValue("@Anno", cbAnno.SelectedValue)
                        ' The names use the same counter that built filtro, so each @idTipoN in
                        ' the SQL gets the value stored at index N.
                        For p As Integer = 0 To valoresFiltro.Count - 1
                            .Parameters.AddWithValue("@idTipo" & p, valoresFiltro(p))
                        Next
                        .Connection = oConn
                        ' When HAVING drops the row (no lines, or a total of zero or less),
                        ' ExecuteScalar returns Nothing, which is shown as zero.
                        lblAcumulado.Text = Format(If(.ExecuteScalar(), 0), "c")
                    End With
                End Using
            Catch ex As System.Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If oConn.State = ConnectionState.Open Then oConn.Close()
            End Try
        End Using
        ' Unlike BuscarAlCargar, this does not reload the family grid, so the user's checkbox
        ' choices are kept.
        ActualizaValores()
        fnMensaje()

    End Sub


    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        BuscarAlCargar()
    End Sub

    ''' <summary>
    ''' Parses the percentage by removing the percent sign: "75.00 %" becomes 75. That is below 100,
    ''' so the message depends on whether 75 is above ld_PorcientoPagoComisiones. Exactly 100 means
    ''' the goal was reached, and above 100 means it was exceeded.
    ''' </summary>
    Private Sub fnMensaje()
        lblMensaje.Text = ""
        If CDbl(lblPorciento.Text.Replace("%", "")) = 100 Then
            lblMensaje.Text = "FELICIDADES!!!!  META ALCANZADA!!!"
        ElseIf CDbl(lblPorciento.Text.Replace("%", "")) > 100 Then
            lblMensaje.Text = "FELICIDADES!!!!  META SUPERADA!!!"
        ElseIf CDbl(lblPorciento.Text.Replace("%", "")) > ld_PorcientoPagoComisiones Then
            lblMensaje.Text = "META NO ALCANZADA PERO SUPERA EL " + CStr(ld_PorcientoPagoComisiones) + "%"
        Else
            lblMensaje.Text = "META NO ALCANZADA."

        End If

    End Sub

    Private Sub btnRecalcular_Click(sender As System.Object, e As System.EventArgs) Handles btnRecalcular.Click
        Recalcular()
    End Sub

    ''' <summary>
    ''' Only clicks in the first column on a data row open the form (RowIndex &gt;= 0 excludes the
    ''' header). The form gets the agent, the selected month and year, and the row's family name and
    ''' id, all as strings. ShowDialog blocks until that form closes.
    ''' </summary>
    Private Sub dgFamilias_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFamilias.CellContentClick
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            Dim frmFacturas As frmComisionistaFacturas
            Dim idVendedor As String
            Dim mes As String
            Dim anno As String
            Dim familia As String
            Dim idTipoProducto As String
            idVendedor = ld_idComisionista
            mes = cbMes.SelectedValue
            anno = cbAnno.SelectedValue
            familia = sender.Rows(e.RowIndex).Cells("clFamilia").Value
            idTipoProducto = CStr(sender.Rows(e.RowIndex).Cells("clidTipoProducto").Value)
            frmFacturas = New frmComisionistaFacturas(idVendedor, mes, anno, familia, idTipoProducto)
            frmFacturas.StartPosition = FormStartPosition.CenterScreen
            frmFacturas.ShowDialog()
        End If
    End Sub
End Class
