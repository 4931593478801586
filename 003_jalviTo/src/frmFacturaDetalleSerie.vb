' Lets the user pick the serial numbers for one product line of an invoice, keyed by
' `ProductosDetalle` row ids. The form receives the product, the quantity sold, the row index in
' `frmFactura33.dgDetalle` and any ids captured before. On load it rebuilds `dgProductoSerie` from
' those ids. Typing in `txtIdentificador` searches `dgSeries`, and Enter or Guardar looks the
' typed serie up, refuses unknown or repeated ones and adds a row. `txtSuma` tracks the row count.
' On Cerrar, the ids are written back to the invoice row as "(id,id)", provided the count matches
' the quantity or nothing was captured.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos
Public Class frmFacturaDetalleSerie
    ''' <summary>
    ''' Product whose series may be chosen; it is copied to `txtidProducto`, and both searches read
    ''' that textbox rather than this field.
    ''' </summary>
    Dim vidProducto As Integer

    Dim vCantidadVendida As String
    ''' <summary>
    ''' Index of the row in `frmFactura33.dgDetalle` whose `clidProductoSeries` cell receives the
    ''' list on close.
    ''' </summary>
    Dim vFilaAgregada As Integer
    ''' <summary>
    ''' Ids captured earlier, in the same "(id,id)" form `btnCerrar_Click` writes, so reopening the
    ''' dialog restores the selection.
    ''' </summary>
    Dim vSeriesCapturadas As String

    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())
    ''' <summary>
    ''' Result of the last lookup; only slots 0 to 2 are filled. The slot order depends on which
    ''' `fnDatosSerie` overload filled it.
    ''' </summary>
    Dim arrDatosSerie(5) As String

    ''' <summary>
    ''' Values are only stored here; `Load` copies them into the controls once `InitializeComponent`
    ''' has created them.
    ''' </summary>
    Sub New(ByVal idProducto As Integer, ByVal CantidadVendida As String, ByVal FilaAgregada As Integer, ByVal SeriesCapturadas As String)
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        vidProducto = idProducto
        vCantidadVendida = CantidadVendida
        vFilaAgregada = FilaAgregada
        vSeriesCapturadas = SeriesCapturadas
        InitializeComponent()
    End Sub

    Private Sub txtCantidad_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        ' Return acts as the Guardar button.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            btnGuardar.PerformClick()
        End If
    End Sub

    Private Sub frmAjusteExistencias_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        txtidProducto.Text = vidProducto
        txtCantidadVendida.Text = vCantidadVendida
        lblProductoOriginal.Text = frmFactura33.lblNombreProducto.Text

        ' The grid is filled before `ActualizaSuma`, so the count shown includes the restored
        ' series.
        LlenaGridConSeriesCapturadas(vSeriesCapturadas)

        ActualizaSuma()
    End Sub

    Private Sub LlenaGridConSeriesCapturadas(ByVal ListaSeries As String)
        Using dataConnection As New SqlConnection(StringConection)
            Try
                Using command As New SqlCommand
                    With command
                        .CommandType = CommandType.Text
                        Dim vParametros As New List(Of String)
                        ' The series list arrives as "(12,15,20)": parentheses are dropped, the
                        ' rest is split on commas and blank pieces are skipped, so "(12,15,)"
                        ' gives @id0 and @id1. With no ids the IN list is empty, the query fails,
                        ' the Catch shows no message and the grid stays empty.
                        Dim vIds() As String = (ListaSeries & "").Replace("(", "").Replace(")", "").Split(","c)
                        For i As Integer = 0 To vIds.Length - 1 Step 1
                            If vIds(i).Trim <> "" Then
                                vParametros.Add("@id" & i)
                                .Parameters.AddWithValue("@id" & i, vIds(i).Trim)
                            End If
                        Next
                        ' The parameter suffix is the index from the split, not a running count,
                        ' so "(12,,15)" gives "in (@id0,@id2)". Rows are added as idProducto,
                        ' idProductoDetalle, Serie to match the grid's columns.
                        .CommandText = "Select  idProductoDetalle,idProducto,Serie FROM ProductosDetalle WHERE idProductoDetalle in (" & String.Join(",", vParametros) & ")"
                        .Connection = dataConnection
                        .Connection.Open()
                        Using dataReader = .ExecuteReader
                            Do While dataReader.Read
                                dgProductoSerie.Rows.Add(dataReader.Item("idProducto"), dataReader.Item("idProductoDetalle"), dataReader.Item("Serie"))
                            Loop
                            dataReader.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ' A real error is shown only when the list held at least one id.
                If (ListaSeries & "").Replace("(", "").Replace(")", "").Replace(",", "").Trim <> "" Then
                    datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                End If
            Finally
                If dataConnection.State = ConnectionState.Open Then
                    dataConnection.Close()
                End If
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        strOptType = String.Empty
        txtidProducto.Text = vidProducto
        lblProductoOriginal.Text = frmFactura33.lblNombreProducto.Text

        LimpiaTodo()
    End Sub

    ''' <summary>
    ''' Adds one per row, so `txtSuma` ends up holding the row count; for example, three captured
    ''' series show "3".
    ''' </summary>
    Private Sub ActualizaSuma()
        Dim vSuma As Double

        For i As Integer = 0 To dgProductoSerie.RowCount - 1 Step 1
            vSuma = vSuma + 1
        Next

        txtSuma.Text = vSuma
    End Sub

    ''' <summary>
    ''' Clearing the text fires `TextChanged`. With a non-negative search threshold, that hides
    ''' `dgSeries`.
    ''' </summary>
    Private Sub LimpiaTodo()
        txtIdentificador.Text = ""

        ' Slot 5 of the six-slot array is left as it was.
        For i = 0 To 4 Step 1
            arrDatosSerie(i) = ""
        Next

        txtIdentificador.Focus()
    End Sub

    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        ' A count mismatch blocks closing only when at least one serie was captured. With 3 sold,
        ' 2 captured shows the message, while 0 captured closes and writes "()".
        If CDbl(txtCantidadVendida.Text) <> CDbl(txtSuma.Text) And CInt(txtSuma.Text) <> 0 Then
            datos.ShowErrorMessage("No coinciden las cantidades ", DatosEmpresa.Nombre)
        Else
            Dim vSeries As String

            ' Builds "(" + "12,15," + ")" = "(12,15,)", and the `Replace` turns it into "(12,15)".
            ' An empty grid gives "()".
            vSeries = "("
            For i As Integer = 0 To dgProductoSerie.Rows.Count - 1 Step 1
                vSeries = vSeries & dgProductoSerie.Rows(i).Cells("clidSerie").Value & ","
            Next
            vSeries = vSeries & ")"
            vSeries = vSeries.Replace(",)", ")")

            Try
                ' Failures writing to the invoice row are ignored, and the form closes either way.
                frmFactura33.dgDetalle.Rows(vFilaAgregada).Cells("clidProductoSeries").Value = vSeries
            Catch ex As Exception

            End Try

            Try
                frmFactura33.dgDetalle.Rows(vFilaAgregada).Cells("clidProductoSeries").Value = vSeries
            Catch ex As Exception

            End Try

            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Lists active series of the product whose `Serie` contains the typed text. Quotes are
    ''' doubled, so "O'B" searches for "O''B". `idProducto` is appended from the textbox as it
    ''' stands.
    ''' </summary>
    Private Sub BuscarSeries()
        Using dataConnection As New SqlConnection(StringConection)
            Try
                Dim sql As New StringBuilder
                sql.Append("SELECT idProductoDetalle,idProducto,Serie ")
                sql.Append("FROM ProductosDetalle ")
                sql.Append("Where Activo = 1 and idProducto =")
                sql.Append(txtidProducto.Text)
                If txtIdentificador.Text.Trim.Length > 0 Then
                    sql.Append(" and Serie like '%")
                    sql.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                End If
                sql.Append(" ORDER BY Serie")
                ' The id columns are hidden and `ClearSelection` leaves no row preselected, so
                ' `dgProductos_Enter` chooses the first row.
                dgSeries.DataSource = datos.LoadDataSet(sql.ToString, dataConnection)
                dgSeries.Columns("idProducto").Visible = False
                dgSeries.Columns("idProductoDetalle").Visible = False
                dgSeries.Columns("Serie").Width = 250
                dgSeries.ClearSelection()
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub txtIdentificador_Enter(sender As Object, e As System.EventArgs) Handles txtIdentificador.Enter
        ' The search runs only when the text is longer than the configured count. With a count of
        ' 3, "ABC" hides the grid and "ABCD" searches.
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgSeries.Visible = True
            BuscarSeries()
        Else
            dgSeries.Visible = False
        End If
    End Sub

    Private Sub txtIdentificador_TextChanged(sender As Object, e As System.EventArgs) Handles txtIdentificador.TextChanged
        ' The same rule runs on every keystroke, so the list refreshes with each character,
        ' including text set by a grid selection.
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgSeries.Visible = True
            BuscarSeries()
        Else
            dgSeries.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Picking a row copies its `Serie` to the textbox and loads `arrDatosSerie` by detail id. Any
    ''' exception is reported as "Seleccione producto".
    ''' </summary>
    Private Sub dgProductos_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgSeries.CellContentClick
        Try
            Dim vFila As Integer
            vFila = e.RowIndex
            Dim vidSerie As Integer = sender.Rows(vFila).Cells("idProductoDetalle").Value
            If vFila >= 0 Then
                txtIdentificador.Text = sender.Rows(vFila).Cells("Serie").Value
                arrDatosSerie = fnDatosSerie(vidSerie)
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        txtIdentificador.Focus()
    End Sub

    Private Sub dgProductos_Enter(sender As Object, e As System.EventArgs) Handles dgSeries.Enter
        If dgSeries.RowCount > 0 Then
            dgSeries.Rows(0).Selected = True
            ' Column 2 is `Serie`, the only visible column of the query. A hidden cell cannot
            ' become the current cell.
            dgSeries.CurrentCell = dgSeries.Rows(0).Cells(2)
        End If
    End Sub

    Private Sub dgProductos_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgSeries.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marking Enter handled stops the grid from moving down a row.
            e.Handled = True
        End If
    End Sub

    Private Sub dgProductos_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgSeries.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Moving focus away raises `dgProductos_Leave`, which takes the selected row and hides
            ' the grid.
            txtIdentificador.Focus()
        End If
    End Sub

    Private Sub dgProductos_Leave(sender As Object, e As System.EventArgs) Handles dgSeries.Leave
        Try
            If dgSeries.RowCount > 0 Then
                If dgSeries.SelectedCells.Count > 0 Then
                    Dim vFila As Integer
                    vFila = dgSeries.SelectedCells(1).RowIndex
                    Dim vidSerie As Integer = sender.Rows(vFila).Cells("idProductoDetalle").Value
                    If vFila >= 0 Then
                        txtIdentificador.Text = dgSeries.Rows(vFila).Cells("Serie").Value
                        arrDatosSerie = fnDatosSerie(vidSerie)
                    End If
                End If
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try

        ' The grid is hidden even when nothing was selected or the lookup failed.
        dgSeries.Visible = False
    End Sub

    ''' <summary>
    ''' Looks up one serie by `ProductosDetalle` id, with no `Activo` filter. It returns detail id,
    ''' product id, serie in slots 0 to 2, or blanks when no row matches or any error occurs; errors
    ''' are not shown.
    ''' </summary>
    Private Function fnDatosSerie(ByVal vidSerie As Integer) As String()
        Dim vdatosSerie(5) As String

        Using dataConnection As New SqlConnection(StringConection)
            Try
                For i = 0 To 4 Step 1
                    vdatosSerie(i) = ""
                Next

                Using command As New SqlCommand
                    With command
                        .CommandType = CommandType.Text
                        .CommandText = "Select  idProductoDetalle,idProducto,Serie FROM ProductosDetalle WHERE idProductoDetalle = @idSerie "
                        .Parameters.AddWithValue("@idSerie", vidSerie)
                        .Connection = dataConnection
                        .Connection.Open()
                        Using dataReader = .ExecuteReader
                            dataReader.Read()
                            ' `HasRows` is checked after the single `Read`, so only the first row
                            ' counts, and an empty result leaves the slots blank.
                            If dataReader.HasRows Then
                                vdatosSerie(0) = dataReader.Item("idProductoDetalle")
                                vdatosSerie(1) = dataReader.Item("idProducto")
                                vdatosSerie(2) = dataReader.Item("Serie")

                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If dataConnection.State = ConnectionState.Open Then
                    dataConnection.Close()
                End If
            End Try
        End Using

        Return vdatosSerie
    End Function

    ''' <summary>
    ''' Looks up the exact serie text for the product in `txtidProducto`. Slots come back as product
    ''' id, detail id, serie, the same order as `dgProductoSerie`'s columns, which lets
    ''' `btnGuardar_Click` add them directly. Errors are shown and blanks returned.
    ''' </summary>
    Private Function fnDatosSerie(ByVal vSerie As String) As String()
        Dim vdatosSerie(5) As String

        Using dataConnection As New SqlConnection(StringConection)
            Try
                For i = 0 To 4 Step 1
                    vdatosSerie(i) = ""
                Next

                Using command As New SqlCommand
                    With command
                        .CommandType = CommandType.Text
                        .CommandText = "Select  idProductoDetalle,idProducto,Serie FROM ProductosDetalle WHERE Serie = @Serie and idProducto=@idProducto "
                        .Parameters.AddWithValue("@Serie", vSerie)
                        .Parameters.AddWithValue("@idProducto", txtidProducto.Text)
                        .Connection = dataConnection
                        .Connection.Open()
                        Using dataReader = .ExecuteReader
                            dataReader.Read()
                            If dataReader.HasRows Then
                                vdatosSerie(0) = dataReader.Item("idProducto")
                                vdatosSerie(1) = dataReader.Item("idProductoDetalle")
                                vdatosSerie(2) = dataReader.Item("Serie")

                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If dataConnection.State = ConnectionState.Open Then
                    dataConnection.Close()
                End If
            End Try
        End Using

        Return vdatosSerie
    End Function

    Private Function SerieYaCapturada(ByVal vidSerie As String) As Boolean
        For i As Integer = 0 To dgProductoSerie.Rows.Count - 1 Step 1
            ' Appending "" turns an empty cell into "" so the comparison does not fail. The ids
            ' are compared as text, so "12" matches "12".
            If (dgProductoSerie.Rows(i).Cells("clidSerie").Value & "") = vidSerie Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Slot 1 holds the detail id. It is blank when the typed serie is not found for this product,
    ''' and the duplicate check uses it. The count refresh and the `btnLimpiar` reset run on every
    ''' outcome, so each try starts from an empty search box.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        If txtIdentificador.Text <> "" Then
            arrDatosSerie = fnDatosSerie(txtIdentificador.Text)
            If arrDatosSerie(1) = "" Then
                datos.ShowErrorMessage("Serie no encontrada ", DatosEmpresa.Nombre)
            ElseIf SerieYaCapturada(arrDatosSerie(1)) Then
                datos.ShowErrorMessage("La serie ya fue capturada ", DatosEmpresa.Nombre)
            Else
                dgProductoSerie.Rows.Add(arrDatosSerie(0), arrDatosSerie(1), arrDatosSerie(2))
            End If
        Else
            datos.ShowErrorMessage("Seleccione la serie ", DatosEmpresa.Nombre)
        End If

        ActualizaSuma()
        btnLimpiar.PerformClick()
    End Sub

    Private Sub txtIdentificador_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            ' `btnGuardar_Click` repeats this lookup and overwrites the result.
            arrDatosSerie = fnDatosSerie(txtIdentificador.Text)
            btnGuardar.PerformClick()
        End If
    End Sub

    Private Sub dgProductoSerie_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProductoSerie.CellContentClick
        ' Only the `clEliminar` column deletes, and header clicks (row -1) are ignored. The count
        ' is refreshed right after.
        If e.RowIndex >= 0 AndAlso dgProductoSerie.Columns(e.ColumnIndex).Name = "clEliminar" Then
            dgProductoSerie.Rows.RemoveAt(e.RowIndex)
            ActualizaSuma()
        End If
    End Sub


End Class
