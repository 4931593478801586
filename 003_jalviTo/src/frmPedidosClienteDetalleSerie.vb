' Lets the user pick serial numbers for one line of a customer order and writes the chosen
' ProductosDetalle ids back into that line of frmPedidosCliente.dgDetalle as a list in the form
' "(12,15)". On load it shows the product id and the sold quantity, reads the product name from
' frmPedidosCliente, and reloads any ids already captured into dgProductoSerie. Typing in
' txtIdentificador past a configured length searches the product's active serials into dgSeries.
' Picking a serial fills the text box, and Guardar looks it up by text and appends it. The row
' count of dgProductoSerie is the total that Cerrar checks against the sold quantity.
Imports ClassDatos

Public Class frmPedidosClienteDetalleSerie
    Dim vidProducto As Integer
    Dim vCantidadVendida As String
    ''' <summary>
    ''' Row index in frmPedidosCliente.dgDetalle whose clidProductoSeries cell receives the result
    ''' on close.
    ''' </summary>
    Dim vFilaAgregada As Integer
    ''' <summary>
    ''' Expected in the same "(id,id,...)" form that btnCerrar_Click builds, so reopening the form
    ''' restores the earlier picks.
    ''' </summary>
    Dim vSeriesCapturadas As String

    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())
    ''' <summary>
    ''' Six slots (0–5); only 0–2 are ever filled. The two fnDatosSerie overloads fill them in
    ''' different orders, so what index 0 or 1 holds depends on which overload ran last.
    ''' </summary>
    Dim arrDatosSerie(5) As String

    ''' <summary>
    ''' The Telerik shape and border are set before InitializeComponent; the arguments are only
    ''' stored here and shown in Load.
    ''' </summary>
    Public Sub New(idProducto As Integer, CantidadVendida As String, FilaAgregada As Integer, SeriesCapturadas As String)
        Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        vidProducto = idProducto
        vCantidadVendida = CantidadVendida
        vFilaAgregada = FilaAgregada
        vSeriesCapturadas = SeriesCapturadas
        InitializeComponent()
    End Sub

    Private Sub txtCantidad_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            btnGuardar.PerformClick()
        End If
    End Sub

    Private Sub frmAjusteExistencias_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        txtidProducto.Text = vidProducto
        txtCantidadVendida.Text = vCantidadVendida
        lblProductoOriginal.Text = frmPedidosCliente.txtNombreProducto.Text

        ' Runs before ActualizaSuma so the total already counts the restored rows.
        LlenaGridConSeriesCapturadas(vSeriesCapturadas)
        ActualizaSuma()
    End Sub

    Private Sub LlenaGridConSeriesCapturadas(ListaSeries As String)
        Using con As New SqlClient.SqlConnection(StringConection)
            Try
                Using cmd As New SqlClient.SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        ' Example: "(12,15)" is trimmed to "12,15" and split to "12","15", giving
                        ' placeholders @id0,@id1. For "()" the split yields one empty string, CInt
                        ' fails, the empty Catch swallows it and the grid stays empty.
                        Dim ListaIds() As String = ListaSeries.Trim("("c, ")"c, " "c).Split(","c)
                        Dim Marcadores As New List(Of String)
                        For i As Integer = 0 To ListaIds.Length - 1
                            Marcadores.Add("@id" & i)
                            .Parameters.AddWithValue("@id" & i, CInt(ListaIds(i)))
                        Next
                        .CommandText = "Select  idProductoDetalle,idProducto,Serie FROM ProductosDetalle WHERE idProductoDetalle in (" & String.Join(",", Marcadores) & ")"
                        .Connection = con
                        .Connection.Open()
                        Using dr As SqlClient.SqlDataReader = .ExecuteReader
                            Do While dr.Read
                                ' The column order idProducto, idProductoDetalle, Serie must match
                                ' the Rows.Add in btnGuardar_Click, which relies on the string
                                ' overload of fnDatosSerie.
                                dgProductoSerie.Rows.Add(dr("idProducto"), dr("idProductoDetalle"), dr("Serie"))
                            Loop
                            dr.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If con.State = ConnectionState.Open Then con.Close()
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As System.EventArgs) Handles btnLimpiar.Click
        Me.strOptType = String.Empty
        txtidProducto.Text = vidProducto
        lblProductoOriginal.Text = frmPedidosCliente.txtNombreProducto.Text
        LimpiaTodo()
    End Sub

    ''' <summary>
    ''' Each row adds 1, so the total is the row count, not a sum of quantities. Three picked
    ''' serials show "3".
    ''' </summary>
    Private Sub ActualizaSuma()
        Dim Suma As Double
        For i As Integer = 0 To dgProductoSerie.RowCount - 1
            Suma = Suma + 1
        Next

        txtSuma.Text = Suma
    End Sub

    ''' <summary>
    ''' Slot 5 of arrDatosSerie is left as is. Focusing the box raises its Enter handler, which sees
    ''' the now empty text and hides dgSeries when the threshold is zero or more.
    ''' </summary>
    Private Sub LimpiaTodo()
        txtIdentificador.Text = ""

        For i As Integer = 0 To 4
            arrDatosSerie(i) = ""
        Next

        txtIdentificador.Focus()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As System.EventArgs) Handles btnCerrar.Click
        ' A mismatch is tolerated when nothing was picked. With 3 sold and 2 picked, the form
        ' stays open. With 3 sold and 0 picked, it closes and writes "()". And evaluates both
        ' sides, so both texts must convert.
        If CDbl(txtCantidadVendida.Text) <> CDbl(txtSuma.Text) And CInt(txtSuma.Text) <> 0 Then
            datos.ShowErrorMessage("No coinciden las cantidades ", DatosEmpresa.Nombre)
        Else
            Dim ListadoSeries As String = "("

            For i As Integer = 0 To dgProductoSerie.Rows.Count - 1
                ' clidSerie holds the detail id, so the list stores ids rather than serial text.
                ListadoSeries = ListadoSeries & dgProductoSerie.Rows(i).Cells("clidSerie").Value & ","
            Next

            ListadoSeries = ListadoSeries & ")"
            ' Removes the trailing comma. "(12,15," + ")" gives "(12,15,)", which becomes
            ' "(12,15)".
            ListadoSeries = ListadoSeries.Replace(",)", ")")

            ' Any failure writing the cell, such as a row index outside the grid, is ignored and
            ' the form still closes.
            Try
                frmPedidosCliente.dgDetalle.Rows(vFilaAgregada).Cells("clidProductoSeries").Value = ListadoSeries
            Catch ex As Exception

            End Try

            Try
                frmPedidosCliente.dgDetalle.Rows(vFilaAgregada).Cells("clidProductoSeries").Value = ListadoSeries
            Catch ex As Exception

            End Try

            Me.Close()
        End If

    End Sub

    Private Sub BuscarSeries()
        Using con As New SqlClient.SqlConnection(StringConection)
            Try
                Dim strSQL As New Text.StringBuilder
                strSQL.Append("SELECT idProductoDetalle,idProducto,Serie ")
                strSQL.Append("FROM ProductosDetalle ")
                strSQL.Append("Where Activo = 1 and idProducto =")
                ' The product id text is appended directly. Only the serial filter below gets its
                ' single quotes doubled, so "AB'1" becomes like '%AB''1%'.
                strSQL.Append(Me.txtidProducto.Text)
                If Me.txtIdentificador.Text.Trim.Length > 0 Then
                    strSQL.Append(" and Serie like '%")
                    strSQL.Append(Me.txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                End If
                strSQL.Append(" ORDER BY Serie")

                ' The id columns are hidden after binding, so Serie is the only visible column.
                ' dgProductos_Enter depends on this.
                dgSeries.DataSource = datos.LoadDataSet(strSQL.ToString, con)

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
        ' The comparison is strictly greater. With a threshold of 3, the search starts at the
        ' fourth character.
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgSeries.Visible = True
            BuscarSeries()
        Else
            dgSeries.Visible = False
        End If
    End Sub

    Private Sub txtIdentificador_TextChanged(sender As Object, e As System.EventArgs) Handles txtIdentificador.TextChanged
        ' Setting the text from a picked grid row also lands here and reruns the search with the
        ' full serial.
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgSeries.Visible = True
            BuscarSeries()
        Else
            dgSeries.Visible = False
        End If
    End Sub

    Private Sub dgProductos_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgSeries.CellContentClick
        Dim intIndice As Integer
        Dim idProductoDetalle As Integer
        Try
            intIndice = e.RowIndex
            If intIndice >= 0 Then
                ' sender is Object, so these Rows and Cells calls are late bound.
                idProductoDetalle = sender.Rows(intIndice).Cells("idProductoDetalle").Value
                txtIdentificador.Text = sender.Rows(intIndice).Cells("Serie").Value
                ' btnGuardar_Click reloads arrDatosSerie by the serial text, so the row it adds
                ' comes from that lookup, not from this one.
                arrDatosSerie = fnDatosSerie(idProductoDetalle)
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try

        txtIdentificador.Focus()
    End Sub

    Private Sub dgProductos_Enter(sender As Object, e As System.EventArgs) Handles dgSeries.Enter
        If dgSeries.RowCount > 0 Then
            dgSeries.Rows(0).Selected = True
            ' Cell 2 is Serie, the visible column. Making a hidden cell current would raise an
            ' error.
            dgSeries.CurrentCell = dgSeries.Rows(0).Cells(2)
        End If
    End Sub

    Private Sub dgProductos_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgSeries.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marking Enter as handled stops the grid from moving to the next row before KeyUp
            ' returns focus to the text box.
            e.Handled = True
        End If
    End Sub

    Private Sub dgProductos_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgSeries.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Moving focus raises dgProductos_Leave, which copies the selected serial into the
            ' text box and hides the grid.
            txtIdentificador.Focus()
        End If
    End Sub

    Private Sub dgProductos_Leave(sender As Object, e As System.EventArgs) Handles dgSeries.Leave
        Dim intIndice As Integer, idProductoDetalle As Integer
        Try
            If dgSeries.RowCount > 0 Then
                If dgSeries.SelectedCells.Count > 0 Then
                    ' The row comes from the first selected cell. The detail id is read before the
                    ' index check, and any failure shows the "Seleccione producto" message.
                    intIndice = dgSeries.SelectedCells(0).RowIndex
                    idProductoDetalle = sender.Rows(intIndice).Cells("idProductoDetalle").Value
                    If intIndice >= 0 Then
                        txtIdentificador.Text = dgSeries.Rows(intIndice).Cells("Serie").Value

                        arrDatosSerie = fnDatosSerie(idProductoDetalle)
                    End If
                End If
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        dgSeries.Visible = False
    End Sub

    ''' <summary>
    ''' Looks up by detail id with no Activo filter. Slot 0 is idProductoDetalle and slot 1 is
    ''' idProducto. If the row is missing or an error occurs, all slots stay "" (slot 5 stays
    ''' Nothing).
    ''' </summary>
    Private Function fnDatosSerie(vidSerie As Integer) As String()
        Dim Resultado(5) As String
        Using con As New SqlClient.SqlConnection(StringConection)
            Try
                For i As Integer = 0 To 4
                    Resultado(i) = ""
                Next

                Using cmd As New SqlClient.SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select  idProductoDetalle,idProducto,Serie FROM ProductosDetalle WHERE idProductoDetalle = @idSerie "
                        .Parameters.AddWithValue("@idSerie", vidSerie)
                        .Connection = con
                        .Connection.Open()
                        Using dr As SqlClient.SqlDataReader = .ExecuteReader
                            ' Only the first row is read. HasRows reports whether the query
                            ' returned any row at all.
                            dr.Read()
                            If dr.HasRows Then
                                Resultado(0) = dr("idProductoDetalle")
                                Resultado(1) = dr("idProducto")
                                Resultado(2) = dr("Serie")
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If con.State = ConnectionState.Open Then con.Close()
            End Try
        End Using

        Return Resultado
    End Function

    ''' <summary>
    ''' Looks up by exact serial, limited to active rows of this form's product. Slot 0 is
    ''' idProducto and slot 1 is idProductoDetalle, which matches dgProductoSerie's column order.
    ''' When serials repeat, only the first match is used.
    ''' </summary>
    Private Function fnDatosSerie(vSerie As String) As String()
        Dim Resultado(5) As String
        Using con As New SqlClient.SqlConnection(StringConection)
            Try
                For i As Integer = 0 To 4
                    Resultado(i) = ""
                Next

                Using cmd As New SqlClient.SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select  idProductoDetalle,idProducto,Serie FROM ProductosDetalle WHERE Serie = @Serie and Activo = 1 and idProducto = @idProducto "
                        .Parameters.AddWithValue("@Serie", vSerie)
                        .Parameters.AddWithValue("@idProducto", vidProducto)
                        .Connection = con
                        .Connection.Open()
                        Using dr As SqlClient.SqlDataReader = .ExecuteReader
                            dr.Read()
                            If dr.HasRows Then
                                Resultado(0) = dr("idProducto")
                                Resultado(1) = dr("idProductoDetalle")
                                Resultado(2) = dr("Serie")
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If con.State = ConnectionState.Open Then con.Close()
            End Try
        End Using

        Return Resultado
    End Function

    Private Sub btnGuardar_Click(sender As Object, e As System.EventArgs) Handles btnGuardar.Click
        If txtIdentificador.Text <> "" Then
            arrDatosSerie = fnDatosSerie(txtIdentificador.Text)
            ' Slot 1 is the detail id, so an empty value means no active serial of this product
            ' matched the text. Nothing stops the same serial from being added twice, and each
            ' copy counts toward the total.
            If arrDatosSerie(1) <> "" Then
                dgProductoSerie.Rows.Add(arrDatosSerie(0), arrDatosSerie(1), arrDatosSerie(2))
            Else
                datos.ShowErrorMessage("Seleccione la serie ", DatosEmpresa.Nombre)
            End If
        Else
            datos.ShowErrorMessage("Seleccione la serie ", DatosEmpresa.Nombre)
        End If

        ' The recount and the clear run on every path, even after an error message, so the text
        ' box is always emptied.
        ActualizaSuma()
        btnLimpiar.PerformClick()
    End Sub

    Private Sub txtIdentificador_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            ' btnGuardar_Click looks the serial up again, so this result is replaced straight
            ' away.
            arrDatosSerie = fnDatosSerie(txtIdentificador.Text)
            btnGuardar.PerformClick()
        End If
    End Sub

    Private Sub dgProductoSerie_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProductoSerie.CellContentClick
        ' Only clicks on the clEliminar column remove a row. Header clicks have RowIndex -1 and
        ' are ignored.
        If e.RowIndex >= 0 AndAlso dgProductoSerie.Columns(e.ColumnIndex).Name = "clEliminar" Then
            dgProductoSerie.Rows.RemoveAt(e.RowIndex)
            ActualizaSuma()
        End If
    End Sub
End Class
