' Lets the cashier attach serial numbers, which are rows of ProductosDetalle, to one sale line of
' the parent point-of-sale form. On load it rebuilds the chosen-series grid from the parent's
' "(id,id,...)" string. Typing in txtIdentificador searches the product's active series into a
' pop-up grid. Saving looks up the exact serial, rejects unknown or repeated ones and appends it
' to dgProductoSerie. Closing checks that the row count matches the quantity sold, or is zero, and
' writes the ids back into the parent row's clidProductoSeries cell in the same parenthesized
' format; arrDatosSerie is shared state that the grid handlers and the save button both overwrite.
Imports System.Text
Imports System.Data.SqlClient
Imports ClassCFDi
Imports ClassDatos.datos
Imports Telerik.WinControls.UI.Localization
Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Public Class frmPuntoVentaDetalleSerie
    Inherits ShapedForm

    ''' <summary>
    ''' Product whose series are listed; both the search and the exact lookup filter on it.
    ''' </summary>
    Private vidProducto As Integer
    Private vCantidadVendida As String
    ''' <summary>
    ''' Index of the row in the parent's dgDetalle that receives the series list on close.
    ''' </summary>
    Private vFilaAgregada As Integer
    ''' <summary>
    ''' Previously captured series ids in the "(id1,id2)" form that btnCerrar_Click writes; parsed
    ''' on load.
    ''' </summary>
    Private vSeriesCapturadas As String
    Dim vFormPadre As frmPuntodeVenta
    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())
    ''' <summary>
    ''' Six slots, of which the lookups fill only 0 to 3; what slots 0 and 1 hold depends on which
    ''' fnDatosSerie overload filled the array.
    ''' </summary>
    Private arrDatosSerie(5) As String
    ''' <summary>
    ''' Set when the stored series fail to load, so closing does not replace the parent cell with
    ''' the partial list on screen.
    ''' </summary>
    Private vErrorCargaSeries As Boolean

    ''' <summary>
    ''' Fields are stored before InitializeComponent so the Load handler can read them; the shape
    ''' gives the window rounded corners of radius 12.
    ''' </summary>
    Public Sub New(ByVal FormPadre As frmPuntodeVenta, ByVal idProducto As Integer, ByVal CantidadVendida As String, ByVal FilaAgregada As Integer, ByVal SeriesCapturadas As String)

        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        vidProducto = idProducto
        vCantidadVendida = CantidadVendida
        vFilaAgregada = FilaAgregada
        vSeriesCapturadas = SeriesCapturadas
        vFormPadre = FormPadre

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub


    Private Sub txtCantidad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            btnGuardar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Fills the header fields, restores the already captured series and sets the counter; the
    ''' product name is copied from the parent form's label.
    ''' </summary>
    Private Sub frmAjusteExistencias_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtidProducto.Text = vidProducto
        txtCantidadVendida.Text = vCantidadVendida
        lblProductoOriginal.Text = vFormPadre.lblNombreProducto.Text
        LlenaGridConSeriesCapturadas(vSeriesCapturadas)

        ActualizaSuma()
    End Sub

    Private Sub LlenaGridConSeriesCapturadas(ByVal ListaSeries As String)
        ' No stored list means a new sale line, so the grid starts empty.
        If String.IsNullOrEmpty(ListaSeries) Then Exit Sub
        Using dbConn As New SqlConnection(StringConection)
            Try
                Using cmdProductos = New SqlCommand
                    With cmdProductos
                        .CommandType = CommandType.Text

                        Dim vIds() As String = ListaSeries.Replace("(", "").Replace(")", "").Split(","c)
                        Dim vParametros As New List(Of String)
                        For x As Integer = 0 To vIds.Length - 1
                            vParametros.Add("@idSerie" & x)
                            .Parameters.AddWithValue("@idSerie" & x, vIds(x).Trim())
                        Next

                        .CommandText = "Select  idProductoDetalle,idProducto,Serie,isnull(FechaCapturaSerie, getdate()) as FechaCapturaSerie " & _
                                       "FROM ProductosDetalle " & _
                                        "WHERE idProductoDetalle in (" & String.Join(",", vParametros) & ") Order by isnull(FechaCapturaSerie, getdate())"
                        .Connection = dbConn
                        .Connection.Open()
                        Using reader As SqlDataReader = .ExecuteReader
                            Do While reader.Read
                                dgProductoSerie.Rows.Add(reader("idProducto"), reader("idProductoDetalle"), reader("Serie"), reader("FechaCapturaSerie"))
                            Loop
                            reader.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ' Marks the failure so btnCerrar_Click keeps the parent's original list.
                vErrorCargaSeries = True
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If dbConn.State = ConnectionState.Open Then dbConn.Close()
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Restores the product id and name from the constructor value and the parent, then clears the
    ''' entry box; btnGuardar_Click triggers this after every attempt.
    ''' </summary>
    Private Sub btnLimpiar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        strOptType = String.Empty
        txtidProducto.Text = vidProducto
        lblProductoOriginal.Text = vFormPadre.lblNombreProducto.Text

        LimpiaTodo()
    End Sub


    ''' <summary>
    ''' The sum is just the number of captured rows, each series counting as one unit; three rows
    ''' give 3, which btnCerrar_Click compares with the quantity sold.
    ''' </summary>
    Private Sub ActualizaSuma()
        Dim Suma As Double
        For x As Integer = 0 To dgProductoSerie.RowCount - 1
            Suma = Suma + 1
        Next
        txtSuma.Text = Suma
    End Sub

    ''' <summary>
    ''' Clears the typed serial and slots 0 to 4 of arrDatosSerie, leaving slot 5 as it is, and puts
    ''' the cursor back for the next scan.
    ''' </summary>
    Private Sub LimpiaTodo()
        txtIdentificador.Text = ""

        For x As Integer = 0 To 4
            arrDatosSerie(x) = ""
        Next
        txtIdentificador.Focus()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCerrar.Click

        ' Closing is blocked only when some series were captured and their count differs from the
        ' quantity sold: sold 3 with 2 rows is rejected, while 3 rows or none are allowed. And
        ' evaluates both conversions, so both boxes must hold numbers.
        If Not (CDbl(txtCantidadVendida.Text) = CDbl(txtSuma.Text)) And Not CInt(txtSuma.Text) = 0 Then
            ShowErrorMessage("No coinciden las cantidades ", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' Builds the id list from column clidSerie: ids 15 and 22 give "(15,22,)", and the Replace
        ' below drops the trailing comma to "(15,22)"; an empty grid yields "()".
        Dim vSeries As String = "("
        For fila As Integer = 0 To dgProductoSerie.Rows.Count - 1
            vSeries = vSeries & dgProductoSerie.Rows(fila).Cells("clidSerie").Value & ","
        Next
        vSeries = vSeries & ")"

        vSeries = vSeries.Replace(",)", ")")

        ' Writes the list only when the load succeeded; the form closes either way.
        If Not vErrorCargaSeries Then
            vFormPadre.dgDetalle.Rows(vFilaAgregada).Cells("clidProductoSeries").Value = vSeries
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' Lists the product's active series, filtered by a %text% LIKE when something is typed, oldest
    ''' capture first, and binds them to dgSeries as a DataTable whose columns are
    ''' idProductoDetalle, idProducto, Serie, FechaCapturaSerie in that order.
    ''' </summary>
    Private Sub BuscarSeries()
        Using dbConn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                Dim strQuery As New StringBuilder

                strQuery.Append("SELECT idProductoDetalle,idProducto,Serie,isnull(FechaCapturaSerie, getdate()) as FechaCapturaSerie ")
                strQuery.Append("FROM ProductosDetalle ")
                strQuery.Append("Where Activo = 1 and idProducto = @idProducto")

                If txtIdentificador.Text.Trim().Length > 0 Then
                    strQuery.Append(" and Serie like @Serie ")
                End If
                strQuery.Append(" ORDER BY isnull(FechaCapturaSerie, getdate())")

                Using cmdSeries As New SqlCommand(strQuery.ToString(), dbConn)
                    cmdSeries.CommandType = CommandType.Text
                    cmdSeries.Parameters.AddWithValue("@idProducto", CInt(txtidProducto.Text))
                    If txtIdentificador.Text.Trim().Length > 0 Then
                        cmdSeries.Parameters.AddWithValue("@Serie", "%" & txtIdentificador.Text.Trim() & "%")
                    End If
                    Dim dtSeries As New DataTable
                    Using daSeries As New SqlDataAdapter(cmdSeries)
                        daSeries.Fill(dtSeries)
                    End Using
                    dgSeries.DataSource = dtSeries
                End Using
                dgSeries.Columns("FechaCapturaSerie").HeaderText = "Fecha"

                ' Hiding both ids leaves Serie and the date as the only visible columns.
                dgSeries.Columns("idProducto").Visible = False
                dgSeries.Columns("idProductoDetalle").Visible = False
                dgSeries.Columns("Serie").Width = 250

                dgSeries.Columns("FechaCapturaSerie").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                ' "d" is the short date pattern of the current culture.
                dgSeries.Columns("FechaCapturaSerie").DefaultCellStyle.Format = "d"
                dgSeries.ClearSelection()

                strQuery = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Entering the box searches only when the text is longer than CantidadCaracteresBusqueda: with
    ''' a setting of 3 the grid appears from the fourth character, and shorter text hides it.
    ''' </summary>
    Private Sub txtIdentificador_Enter(sender As Object, e As EventArgs) Handles txtIdentificador.Enter

        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgSeries.Visible = True
            BuscarSeries()
        Else
            dgSeries.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Same rule as the Enter handler, so each keystroke past the threshold reruns the query.
    ''' </summary>
    Private Sub txtIdentificador_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIdentificador.TextChanged
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgSeries.Visible = True
            BuscarSeries()
        Else
            dgSeries.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Picking a row copies its Serie into the box, which raises TextChanged and searches again
    ''' with that text, and loads arrDatosSerie by id; any failure shows a generic message.
    ''' </summary>
    Private Sub dgProductos_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgSeries.CellContentClick
        Dim vRow As Integer
        Dim vidSerie As Integer
        Try
            vRow = e.RowIndex
            If vRow >= 0 Then
                vidSerie = sender.Rows(vRow).Cells("idProductoDetalle").Value
                txtIdentificador.Text = sender.Rows(vRow).Cells("Serie").Value
                ' The integer overload puts idProductoDetalle in slot 0 and idProducto in slot 1,
                ' the reverse of the string overload; btnGuardar_Click looks the serial up again
                ' by text in any case.
                arrDatosSerie = fnDatosSerie(vidSerie)
            End If
        Catch ex As Exception
            ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        txtIdentificador.Focus()
    End Sub
    ''' <summary>
    ''' Column 2 is Serie, the first visible column, because the two id columns before it are
    ''' hidden.
    ''' </summary>
    Private Sub dgProductos_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSeries.Enter
        If dgSeries.RowCount > 0 Then
            dgSeries.Rows(0).Selected = True
            dgSeries.CurrentCell = dgSeries.Rows(0).Cells(2)
        End If
    End Sub
    ''' <summary>
    ''' Swallowing Enter keeps the grid from moving to the next row, so the selected row stays the
    ''' one taken when KeyUp sends focus back to the box and Leave fires.
    ''' </summary>
    Private Sub dgProductos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgSeries.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub

    Private Sub dgProductos_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgSeries.KeyUp
        If e.KeyCode = Keys.Enter Then
            txtIdentificador.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Copies the selected row's serial into the box when focus leaves the grid; setting the text
    ''' can show the grid again through TextChanged, so hiding it is done last.
    ''' </summary>
    Private Sub dgProductos_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSeries.Leave
        Dim vRow As Integer
        Dim vidSerie As Integer
        Try
            If dgSeries.RowCount > 0 Then
                If dgSeries.SelectedCells.Count > 0 Then

                    vRow = dgSeries.SelectedCells(1).RowIndex

                    vidSerie = sender.Rows(vRow).Cells("idProductoDetalle").Value

                    If vRow >= 0 Then

                        txtIdentificador.Text = dgSeries.Rows(vRow).Cells("Serie").Value
                        arrDatosSerie = fnDatosSerie(vidSerie)
                    End If
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        dgSeries.Visible = False

    End Sub

    ''' <summary>
    ''' Reads one series by primary key, with no Activo or product filter. Slots start blank, so an
    ''' unknown id, or any error (caught without a message), returns blanks. Values become strings
    ''' through implicit conversion, the date in the current culture's format.
    ''' </summary>
    Private Function fnDatosSerie(ByVal vidSerie As Integer) As String()
        Dim arrDatos(5) As String
        Using dbConn As New SqlConnection(StringConection)
            Try
                For x As Integer = 0 To 4
                    arrDatos(x) = ""
                Next

                Using cmdProductos = New SqlCommand
                    With cmdProductos
                        .CommandType = CommandType.Text
                        .CommandText = "Select  idProductoDetalle,idProducto,Serie,isnull(FechaCapturaSerie, getdate()) as FechaCapturaSerie FROM ProductosDetalle " & _
                                       "WHERE idProductoDetalle = @idSerie "

                        .Parameters.AddWithValue("@idSerie", vidSerie)

                        .Connection = dbConn
                        .Connection.Open()
                        Using reader As SqlDataReader = .ExecuteReader
                            reader.Read()
                            ' HasRows is checked after Read, so an empty result leaves the blanks
                            ' untouched.
                            If reader.HasRows Then
                                arrDatos(0) = reader("idProductoDetalle")
                                arrDatos(1) = reader("idProducto")
                                arrDatos(2) = reader("Serie")
                                arrDatos(3) = reader("FechaCapturaSerie")
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If dbConn.State = ConnectionState.Open Then dbConn.Close()
            End Try
        End Using

        Return arrDatos
    End Function
    ''' <summary>
    ''' Exact lookup used on save: the serial must match exactly, be active and belong to
    ''' vidProducto. Slot 0 is idProducto and slot 1 idProductoDetalle, matching the column order of
    ''' dgProductoSerie; a blank slot 1 means not found. Errors are shown, and the array still comes
    ''' back blank.
    ''' </summary>
    Private Function fnDatosSerie(ByVal vSerie As String) As String()
        Dim arrDatos(5) As String
        Using dbConn As New SqlConnection(StringConection)
            Try
                For x As Integer = 0 To 4
                    arrDatos(x) = ""
                Next

                Using cmdProductos = New SqlCommand
                    With cmdProductos
                        .CommandType = CommandType.Text
                        .CommandText = "Select  idProductoDetalle,idProducto,Serie,isnull(FechaCapturaSerie, getdate()) as FechaCapturaSerie  FROM ProductosDetalle " & _
                                       "WHERE Serie = @Serie and Activo = 1 and idProducto = @idProducto "

                        .Parameters.AddWithValue("@Serie", vSerie)
                        .Parameters.AddWithValue("@idProducto", vidProducto)

                        .Connection = dbConn
                        .Connection.Open()
                        Using reader As SqlDataReader = .ExecuteReader
                            reader.Read()
                            If reader.HasRows Then
                                arrDatos(0) = reader("idProducto")
                                arrDatos(1) = reader("idProductoDetalle")
                                arrDatos(2) = reader("Serie")
                                arrDatos(3) = reader("FechaCapturaSerie")
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If dbConn.State = ConnectionState.Open Then dbConn.Close()
            End Try
        End Using

        Return arrDatos
    End Function
    ''' <summary>
    ''' Looks the typed serial up, then rejects it when unknown (blank slot 1) or when its id is
    ''' already in the grid, and otherwise appends it. Whatever the outcome, the counter is
    ''' refreshed and btnLimpiar clears the box for the next entry.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        If txtIdentificador.Text <> "" Then
            arrDatosSerie = fnDatosSerie(txtIdentificador.Text)
            If arrDatosSerie(1) = "" Then
                ShowErrorMessage("Serie no encontrada ", DatosEmpresa.Nombre)
            ElseIf SerieYaCapturada(arrDatosSerie(1)) Then
                ShowErrorMessage("La serie ya fue capturada ", DatosEmpresa.Nombre)
            Else
                dgProductoSerie.Rows.Add(arrDatosSerie(0), arrDatosSerie(1), arrDatosSerie(2), arrDatosSerie(3))
            End If
        Else
            ShowErrorMessage("Seleccione la serie ", DatosEmpresa.Nombre)
        End If
        ActualizaSuma()
        btnLimpiar.PerformClick()
    End Sub

    ''' <summary>
    ''' Compares by idProductoDetalle as text; CStr lets ids loaded as numbers in
    ''' LlenaGridConSeriesCapturadas match the strings added on save.
    ''' </summary>
    Private Function SerieYaCapturada(ByVal vidSerie As String) As Boolean
        For fila As Integer = 0 To dgProductoSerie.Rows.Count - 1
            If CStr(dgProductoSerie.Rows(fila).Cells("clidSerie").Value) = vidSerie Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Enter in the box saves; btnGuardar_Click repeats the lookup, so the value assigned here is
    ''' replaced.
    ''' </summary>
    Private Sub txtIdentificador_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            arrDatosSerie = fnDatosSerie(txtIdentificador.Text)
            btnGuardar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Only the clEliminar column removes a row, and RowIndex &gt;= 0 ignores header clicks. The
    ''' counter is recalculated so the close check sees the new count.
    ''' </summary>
    Private Sub dgProductoSerie_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProductoSerie.CellContentClick
        If dgProductoSerie.Columns(e.ColumnIndex).Name = "clEliminar" AndAlso e.RowIndex >= 0 Then
            dgProductoSerie.Rows.RemoveAt(e.RowIndex)
            ActualizaSuma()
        End If

    End Sub
End Class
