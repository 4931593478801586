' Lets the user split one sale line's quantity among lots of a product, then stores the choice
' back on the point-of-sale form. The parent form passes in the product, the sold quantity, its
' detail row index and any earlier choice in the shape "(ids);(quantities)". Loading rebuilds the
' lot grid from that string. The search box and search grid find more lots, which are added with a
' typed quantity. The close button writes the grid back in the same shape. The total in txtSuma is
' recomputed after each load, add or removal. The close button refuses to close unless that total
' equals the sold quantity or is zero.
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmPuntoVentaDetalleLote

    Private vidProducto As Integer
    Private vCantidadVendida As String
    ''' <summary>
    ''' Index of the row in the parent's dgDetalle grid that receives the result when the form
    ''' closes.
    ''' </summary>
    Private vFilaAgregada As Integer
    ''' <summary>
    ''' Holds the whole captured string at first. On load it is cut down to just the parenthesised
    ''' list of lot ids.
    ''' </summary>
    Private vLotesCapturados As String
    Private vCantidades As String
    Private vFormPadre As frmPuntodeVenta
    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())
    ''' <summary>
    ''' The lot looked up last. Dim(5) gives six slots, but only the first five are ever filled or
    ''' blanked.
    ''' </summary>
    Private arrDatosLote(5) As String
    ''' <summary>
    ''' Set by LlenaGridConLotesCapturados on failure and checked in btnCerrar_Click.
    ''' </summary>
    Private vErrorCargaLotes As Boolean

    Public Sub New(ByVal FormPadre As frmPuntodeVenta, ByVal idProducto As Integer, ByVal CantidadVendida As String, ByVal FilaAgregada As Integer, ByVal LotesCapturados As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        vidProducto = idProducto
        vCantidadVendida = CantidadVendida
        vFilaAgregada = FilaAgregada
        vLotesCapturados = LotesCapturados
        vFormPadre = FormPadre
        Me.InitializeComponent()
    End Sub

    Private Sub txtCantidad_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCantidad.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            btnGuardar.PerformClick()
        End If
    End Sub

    Private Sub frmAjusteExistencias_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtidProducto.Text = vidProducto
        txtCantidadVendida.Text = vCantidadVendida
        lblProductoOriginal.Text = vFormPadre.lblNombreProducto.Text
        ' Example: "(10,12);(2,1)" splits into "(10,12)" and "(2,1)". An empty string has no
        ' second part, so the quantities default to "()" rather than indexing past the array.
        Dim arrLote() As String = vLotesCapturados.Split(";")
        vLotesCapturados = arrLote(0)
        If vLotesCapturados <> "" Then
            vCantidades = arrLote(1)
        Else
            vCantidades = "()"
        End If
        LlenaGridConLotesCapturados(vLotesCapturados, vCantidades.Replace("(", "").Replace(")", ""))
        ActualizaSuma()
    End Sub

    Private Sub LlenaGridConLotesCapturados(ListaLotes As String, Cantidades As String)
        ' Quantities are matched to lots by position, so the nth quantity belongs to the nth lot
        ' id.
        Dim arrCantidades() As String = Cantidades.Split(",")
        Dim itr As Integer = 0
        ' Any exception while loading is reported, and closing then leaves the saved lots as they
        ' were, so the rows loaded before the failure are not saved back.
        Using vConection As New SqlConnection(ModuleGenerales.StringConection)
            Try
                Using vSqlCmd As New SqlCommand
                    With vSqlCmd
                        ' One named parameter is made per id. For example, "(10,12)" becomes IN
                        ' (@idLote0,@idLote1).
                        Dim arrLotes() As String = ListaLotes.Replace("(", "").Replace(")", "").Split(",")
                        Dim vParametros As New List(Of String)
                        For p As Integer = 0 To arrLotes.Length - 1
                            vParametros.Add("@idLote" & p)
                            .Parameters.AddWithValue("@idLote" & p, arrLotes(p).Trim)
                        Next
                        .CommandType = CommandType.Text
                        .CommandText = "Select  idProductoDetalle," _
                         & "idProducto," _
                         & "Lote, Caducidad, " _
                          & "ExistenciaDetalle" _
                          & " FROM ProductosDetalle WHERE idProductoDetalle in (" & String.Join(",", vParametros) & ")"
                        .Connection = vConection
                        .Connection.Open()
                        Using vSqlData As SqlDataReader = .ExecuteReader()
                            ' Keyed by the lot id as text, so the rows can be added in the
                            ' captured order rather than in the order the server returns them.
                            Dim vFilas As New Dictionary(Of String, Object())
                            While vSqlData.Read()

                                vFilas(vSqlData("idProductoDetalle").ToString) = New Object() _
                                    {vSqlData("idProducto"), vSqlData("idProductoDetalle"), vSqlData("Lote"), vSqlData("Caducidad"), vSqlData("ExistenciaDetalle"), Nothing}
                            End While
                            vSqlData.Close()
                            ' Ids with no matching row are skipped, but itr still advances, which
                            ' keeps each quantity lined up with its lot.
                            For itr = 0 To arrLotes.Length - 1
                                If vFilas.ContainsKey(arrLotes(itr).Trim) Then
                                    ' Cloned so the cached array stays unchanged, which lets an id
                                    ' listed twice get its own quantity. Row layout: idProducto,
                                    ' idProductoDetalle, Lote, Caducidad, ExistenciaDetalle,
                                    ' quantity.
                                    Dim vFila() As Object = CType(vFilas(arrLotes(itr).Trim).Clone(), Object())
                                    vFila(5) = arrCantidades(itr)
                                    dgProductoLote.Rows.Add(vFila)
                                End If
                            Next
                        End Using
                    End With
                End Using
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                vErrorCargaLotes = True
            Finally
                If vConection.State = ConnectionState.Open Then vConection.Close()
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        strOptType = String.Empty
        txtidProducto.Text = vidProducto
        lblProductoOriginal.Text = vFormPadre.lblNombreProducto.Text
        LimpiaTodo()
    End Sub

    ''' <summary>
    ''' Sums the clCantidad cells and skips blank ones, converting each value to Double implicitly.
    ''' For example, cells 2, "1.5" and blank give 3.5.
    ''' </summary>
    Private Sub ActualizaSuma()
        Dim Suma As Double
        For i As Integer = 0 To dgProductoLote.RowCount - 1
            If Convert.ToString(dgProductoLote.Rows(i).Cells("clCantidad").Value).Trim <> "" Then
                Suma += dgProductoLote.Rows(i).Cells("clCantidad").Value
            End If
        Next
        txtSuma.Text = Suma
    End Sub

    ''' <summary>
    ''' Clearing txtIdentificador fires TextChanged, which hides the search grid once the text is no
    ''' longer over the search threshold.
    ''' </summary>
    Private Sub LimpiaTodo()
        txtIdentificador.Text = ""
        For i As Integer = 0 To 4
            arrDatosLote(i) = ""
        Next
        txtIdentificador.Focus()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        ' A zero total lets the user leave without assigning lots. Any other total must match the
        ' sold quantity: with 3 sold, rows of 2 and 1 close the form, while 2 alone shows the
        ' error.
        If CDbl(txtCantidadVendida.Text) <> CDbl(txtSuma.Text) And CDbl(txtSuma.Text) <> 0 Then
            datos.ShowErrorMessage("No coinciden las cantidades ", DatosEmpresa.Nombre)
        Else
            ' Builds "(id1,id2,...)" from clidLote. The trailing comma is removed by turning ",)"
            ' into ")", and an empty grid gives "()".
            Dim vLotes As String = "("
            For i As Integer = 0 To dgProductoLote.Rows.Count - 1
                vLotes = vLotes & dgProductoLote.Rows(i).Cells("clidLote").Value & ","
            Next
            vLotes = vLotes & ")"
            vLotes = vLotes.Replace(",)", ")")
            Dim vCantidades As String = "("
            For i As Integer = 0 To dgProductoLote.Rows.Count - 1
                vCantidades = vCantidades & dgProductoLote.Rows(i).Cells("clCantidad").Value & ","
            Next
            vCantidades = vCantidades & ")"
            vCantidades = vCantidades.Replace(",)", ")")
            If Not vErrorCargaLotes Then
                ' Stored as "lots;quantities", for example "(10,12);(2,1)", the same shape the
                ' load step parses.
                vFormPadre.dgDetalle.Rows(vFilaAgregada).Cells("clidProductoLotes").Value = vLotes & ";" & vCantidades
            End If
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Lists the active lots of this product with stock above zero whose Lote contains the typed
    ''' text, ordered by Lote. Single quotes are doubled so the text stays inside the LIKE literal.
    ''' </summary>
    Private Sub BuscarSeries()

        Using Conector As New SqlConnection(ModuleGenerales.StringConection)
            Try
                Dim vSQl As New Text.StringBuilder
                vSQl.Append("SELECT idProductoDetalle," & _
                            "idProducto," & _
                            "Lote, Caducidad, " & _
                            "ExistenciaDetalle ")
                vSQl.Append("FROM ProductosDetalle ")
                vSQl.Append("Where Activo = 1 and " & _
                            "ExistenciaDetalle>0 and " & _
                            "idProducto =")
                vSQl.Append(txtidProducto.Text)
                If txtIdentificador.Text.Trim.Length > 0 Then
                    vSQl.Append(" and Lote like '%")
                    vSQl.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                End If
                vSQl.Append(" ORDER BY Lote")
                dgSeries.DataSource = datos.LoadDataSet(vSQl.ToString, Conector)

                ' The id columns stay in the data source for the click and leave handlers, but are
                ' hidden from view.
                dgSeries.Columns("idProducto").Visible = False
                dgSeries.Columns("idProductoDetalle").Visible = False
                dgSeries.Columns("Lote").Width = 250
                dgSeries.ClearSelection()
                vSQl = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub txtIdentificador_Enter(sender As Object, e As EventArgs) Handles txtIdentificador.Enter
        ' Searches only once the text is longer than the configured count. For example, with a
        ' count of 2 the search starts on the third character.
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgSeries.Visible = True
            BuscarSeries()
        Else
            dgSeries.Visible = False
        End If
    End Sub

    Private Sub txtIdentificador_TextChanged(sender As Object, e As EventArgs) Handles txtIdentificador.TextChanged
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgSeries.Visible = True
            BuscarSeries()
        Else
            dgSeries.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' RowIndex is -1 for the header, which is ignored. Setting the text fires TextChanged and
    ''' searches again. btnGuardar later looks the lot up by this text, not by the id read here.
    ''' </summary>
    Private Sub dgProductos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgSeries.CellContentClick
        Dim vidProducto As Integer
        Dim vidSerie As Integer
        Try
            vidProducto = e.RowIndex
            If vidProducto >= 0 Then
                vidSerie = CInt(sender.Rows(vidProducto).Cells("idProductoDetalle").Value)
                txtIdentificador.Text = sender.Rows(vidProducto).Cells("Lote").Value
                arrDatosLote = fnDatosLote(vidSerie)
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        txtIdentificador.Focus()
    End Sub

    ''' <summary>
    ''' Makes the first row selected and current when the grid gains focus, so Leave has a selected
    ''' row to copy.
    ''' </summary>
    Private Sub dgProductos_Enter(sender As Object, e As EventArgs) Handles dgSeries.Enter
        If dgSeries.RowCount > 0 Then
            dgSeries.Rows(0).Selected = True
            dgSeries.CurrentCell = dgSeries.Rows(0).Cells(2)
        End If
    End Sub

    Private Sub dgProductos_KeyDown(sender As Object, e As KeyEventArgs) Handles dgSeries.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marking Enter as handled stops the grid's own handling of the key. KeyUp then sends
            ' focus back to the text box.
            e.Handled = True
        End If
    End Sub

    Private Sub dgProductos_KeyUp(sender As Object, e As KeyEventArgs) Handles dgSeries.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Moving focus away fires dgProductos_Leave, which copies the selected lot into the
            ' text box.
            txtIdentificador.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Copies the lot of the selected row into txtIdentificador and hides the grid. Any error, such
    ''' as too few selected cells, is reported as a prompt to select a product.
    ''' </summary>
    Private Sub dgProductos_Leave(sender As Object, e As EventArgs) Handles dgSeries.Leave
        Dim vidProducto As Integer
        Dim vidSerie As Integer
        Try
            If dgSeries.RowCount > 0 Then
                If dgSeries.SelectedCells.Count > 0 Then
                    vidProducto = dgSeries.SelectedCells(1).RowIndex
                    vidSerie = CInt(sender.Rows(vidProducto).Cells("idProductoDetalle").Value)
                    If vidProducto >= 0 Then
                        txtIdentificador.Text = dgSeries.Rows(vidProducto).Cells("Lote").Value
                        arrDatosLote = fnDatosLote(vidSerie)
                    End If
                End If
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        dgSeries.Visible = False
    End Sub

    ''' <summary>
    ''' Looks up one lot by id. Fields come back as idProductoDetalle, idProducto, Lote, Caducidad,
    ''' ExistenciaDetalle. With no row or on any error, the first five are empty strings and slot 5
    ''' is Nothing.
    ''' </summary>
    Private Function fnDatosLote(ByVal vidLote As Integer) As String()
        Dim LocalarrDatos(5) As String
        Using vConection As New SqlConnection(ModuleGenerales.StringConection)
            Try
                For i As Integer = 0 To 4
                    LocalarrDatos(i) = ""
                Next
                Using vSqlCmd As New SqlCommand
                    With vSqlCmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select  idProductoDetalle," _
                         & "idProducto," _
                         & "Lote, Caducidad, " _
                          & "ExistenciaDetalle" _
                          & " FROM ProductosDetalle WHERE idProductoDetalle = @idLote "
                        .Parameters.AddWithValue("@idLote", vidLote)
                        .Connection = vConection
                        .Connection.Open()
                        Using vSqlData As SqlDataReader = .ExecuteReader()
                            vSqlData.Read()
                            If vSqlData.HasRows Then
                                LocalarrDatos(0) = vSqlData("idProductoDetalle")
                                LocalarrDatos(1) = vSqlData("idProducto")
                                LocalarrDatos(2) = vSqlData("Lote")
                                LocalarrDatos(3) = vSqlData("Caducidad")
                                LocalarrDatos(4) = vSqlData("ExistenciaDetalle")
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception

            Finally
                If vConection.State = ConnectionState.Open Then vConection.Close()
            End Try
        End Using
        Return LocalarrDatos
    End Function

    ''' <summary>
    ''' Looks up a lot by exact name within the current product. The field order differs from the id
    ''' overload: idProducto comes first, then idProductoDetalle, matching the lot grid's row
    ''' layout. If several rows share the name, only the first one read is used. On no match or any
    ''' error, the fields are empty strings.
    ''' </summary>
    Private Function fnDatosLote(ByVal vLote As String) As String()
        Dim LocalarrDatos(5) As String
        Using vConection As New SqlConnection(ModuleGenerales.StringConection)
            Try
                For i As Integer = 0 To 4
                    LocalarrDatos(i) = ""
                Next
                Using vSqlCmd As New SqlCommand
                    With vSqlCmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select  idProductoDetalle," _
                         & "idProducto," _
                         & "Lote, Caducidad, " _
                          & "ExistenciaDetalle" _
                          & " FROM ProductosDetalle WHERE Lote = @Lote AND idProducto = @idProducto "
                        .Parameters.AddWithValue("@Lote", vLote)
                        .Parameters.AddWithValue("@idProducto", vidProducto)
                        .Connection = vConection
                        .Connection.Open()
                        Using vSqlData As SqlDataReader = .ExecuteReader()
                            vSqlData.Read()
                            If vSqlData.HasRows Then
                                LocalarrDatos(0) = vSqlData("idProducto")
                                LocalarrDatos(1) = vSqlData("idProductoDetalle")
                                LocalarrDatos(2) = vSqlData("Lote")
                                LocalarrDatos(3) = vSqlData("Caducidad")
                                LocalarrDatos(4) = vSqlData("ExistenciaDetalle")
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception

            Finally
                If vConection.State = ConnectionState.Open Then vConection.Close()
            End Try
        End Using
        Return LocalarrDatos
    End Function

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If txtIdentificador.Text <> "" Then
            ' The lot is looked up by the typed or selected text. When nothing matches, or no
            ' quantity is typed, no row is added.
            arrDatosLote = fnDatosLote(txtIdentificador.Text)
            ' Slot 1 holds the lot id from the name lookup, so an empty value means the name did
            ' not match.
            If arrDatosLote(1) <> "" And txtCantidad.Text.Trim <> "" Then
                dgProductoLote.Rows.Add(New Object() _
                                {arrDatosLote(0), arrDatosLote(1), arrDatosLote(2), arrDatosLote(3), arrDatosLote(4), txtCantidad.Text})
            Else
                datos.ShowErrorMessage("Seleccione el lote y la cantidad ", DatosEmpresa.Nombre)
            End If
        Else
            datos.ShowErrorMessage("Seleccione el lote ", DatosEmpresa.Nombre)
        End If
        ' Runs on both branches. The Limpiar click then clears the search text and the lot buffer
        ' for the next entry.
        ActualizaSuma()
        btnLimpiar.PerformClick()
    End Sub

    Private Sub txtIdentificador_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            ' This lookup is repeated by btnGuardar_Click, which uses only its own result.
            arrDatosLote = fnDatosLote(txtIdentificador.Text)
            btnGuardar.PerformClick()
        End If
    End Sub

    Private Sub dgProductoSerie_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgProductoLote.CellContentClick
        ' Only the clEliminar column deletes a row. The total is then recomputed so the close
        ' check sees the new sum.
        If dgProductoLote.Columns(e.ColumnIndex).Name = "clEliminar" Then
            dgProductoLote.Rows.RemoveAt(e.RowIndex)
            ActualizaSuma()
        End If
    End Sub
End Class
