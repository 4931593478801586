' Lets the user manage which suppliers are linked to one product. The constructor stores the
' product id, and Load sets up the map from control names to ProductoProveedor columns that the
' datos helpers use for insert, update, delete and row-to-control copying. The lower grid lists
' current links, and clicking a row sets strOptType to "U" so Guardar updates instead of
' inserting. Typing in txtProveedor fills a popup supplier grid, and leaving that grid copies the
' chosen supplier back into the text boxes. Buscando blocks the popup search while the link list
' reloads.
Imports System.Data.SqlClient
Imports ClassDatos
Imports Telerik.WinControls.UI

Public Class frmProductoProveedor

    ''' <summary>
    ''' True only while btnBuscar_Click runs; the txtProveedor handlers skip the supplier search
    ''' while it is set.
    ''' </summary>
    Dim Buscando As Boolean = False

    Private vidProducto As Integer
    ''' <summary>
    ''' strOptType is empty for a new record and "U" after a grid row has been loaded for editing;
    ''' btnGuardar_Click branches on it.
    ''' </summary>
    Protected strTableName As String = String.Empty, strOptType As String = String.Empty
    ''' <summary>
    ''' Each key is a control name on this form, and each value starts with the column name it maps
    ''' to. Keys are added once in Load, so a second Add with the same key would throw.
    ''' </summary>
    Protected hsFields As New Generic.Dictionary(Of String, String())

    Public Sub New(ByVal idProducto As Integer)
        MyBase.New
        ' The shape and border are set before InitializeComponent, and the product id is kept for
        ' every later query and reset.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        vidProducto = idProducto
        InitializeComponent()
    End Sub


    Private Sub frmAjusteExistencias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtidProducto.Text = vidProducto
        ' The caption is read from the default instance of frmProductos, so it shows whatever
        ' product text that form currently holds.
        lblProductoOriginal.Text = frmProductos.txtProducto.Text

        strTableName = "ProductoProveedor"
        hsFields.Add("txtidProductoProveedor", New String() {"idProductoProveedor", "KA", "V"})
        hsFields.Add("txtidProducto", New String() {"idProducto", "M", "V"})
        hsFields.Add("txtidProveedor", New String() {"idProveedor", "M", "V"})

        ' The link list loads as soon as the form opens, after hsFields is ready for the row-click
        ' handlers.
        btnBuscar.PerformClick()

    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click

        datos.AddItem(dgProductoProveedor, hsFields, Me)
        ' An empty strOptType makes the next Guardar an insert.
        Me.strOptType = String.Empty
        ' The product id is written again after AddItem so a new link always belongs to
        ' vidProducto.
        txtidProducto.Text = vidProducto
        lblProductoOriginal.Text = frmProductos.txtProducto.Text

        LimpiaTodo()
    End Sub

    Private Sub LimpiaTodo()
        lblNombreProveedor.Text = ""
        txtProveedor.Text = ""
        txtProveedor.Focus()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub dgAjuste_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProductoProveedor.CellClick
        Try
            If dgProductoProveedor.RowCount > 0 Then
                ' Copies the clicked row into the controls named in hsFields, then sets edit mode
                ' so Guardar calls UpdateItem.
                datos.FillControlsOnSelectRow(sender, hsFields, Me)
                lblNombreProveedor.Text = sender.Rows(e.RowIndex).Cells("Proveedor").Value
                strOptType = "U"
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgAjuste_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProductoProveedor.KeyUp
        Dim intIndex As Integer
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                ' KeyUp fires after the grid has moved its selection, so this is the row the arrow
                ' or page key landed on.
                intIndex = dgProductoProveedor.SelectedCells(0).RowIndex
                Select Case e.KeyValue
                    Case System.Windows.Forms.Keys.Up, System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter, System.Windows.Forms.Keys.PageUp, _
                    System.Windows.Forms.Keys.PageDown : datos.FillControlsOnSelectRow(sender, hsFields, Me)
                        lblNombreProveedor.Text = sender.Rows(intIndex).Cells("Proveedor").Value
                        strOptType = "U"
                End Select
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Buscando = True
        ' The connection is disposed at End Using, even when the query fails.
        Using cnx As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim strSQL As New System.Text.StringBuilder


                strSQL.Append("SELECT PP.idProductoProveedor ,PP.idProducto ,PP.idProveedor, P.RFC," & _
                                "  P.Nombre as Proveedor ")
                strSQL.Append("FROM ProductoProveedor PP  with (NOLOCK) ")
                strSQL.Append("INNER JOIN Proveedor P with (NOLOCK)  on P.idProveedor=PP.idProveedor  ")
                strSQL.Append("WHERE  PP.idProducto =  ")
                ' vidProducto is an Integer, so it is appended as digits. For example, 15 gives
                ' "WHERE PP.idProducto = 15 ORDER BY PP.idProductoProveedor".
                strSQL.Append(vidProducto)

                strSQL.Append(" ORDER BY PP.idProductoProveedor")

                dgProductoProveedor.DataSource = datos.LoadDataSet(strSQL.ToString, cnx)

                ' The id columns stay in the data source for FillControlsOnSelectRow, but they are
                ' hidden from the user.
                dgProductoProveedor.Columns("idProductoProveedor").Visible = False
                dgProductoProveedor.Columns("idProducto").Visible = False
                dgProductoProveedor.Columns("idProveedor").Visible = False

                dgProductoProveedor.Columns("Proveedor").Width = 600

                dgProductoProveedor.ClearSelection()

                strSQL = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Cleared in Finally so a failed load still re-enables the supplier search.
                Buscando = False
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub BuscarProveedor()
        Using cnx As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim strSQL As New System.Text.StringBuilder

                strSQL.Append("SELECT idProveedor,RFC, nombre as Proveedor ")
                strSQL.Append("FROM Proveedor ")
                strSQL.Append("Where   idEmpresa =")
                ' Only suppliers of the current company are listed.
                strSQL.Append(DatosEmpresa.idEmpresa)
                ' The text is trimmed, so "   " passes the handlers' length check but adds no
                ' filter here and lists every supplier of the company.
                If txtProveedor.Text.Trim.Length > 0 Then
                    strSQL.Append(" and (RFC like '%")
                    ' Single quotes are doubled for the SQL literal; O'Hara becomes '%O''Hara%',
                    ' matched against both RFC and Nombre.
                    strSQL.Append(txtProveedor.Text.Trim.Replace("'", "''")).Append("%' ")
                    strSQL.Append(" Or  Nombre like '%")
                    strSQL.Append(txtProveedor.Text.Trim.Replace("'", "''")).Append("%') ")
                End If
                strSQL.Append(" ORDER BY Nombre")

                dgProveedor.DataSource = datos.LoadDataSet(strSQL.ToString, cnx)

                dgProveedor.Columns("idProveedor").Visible = False
                dgProveedor.Columns("Proveedor").Width = 400
                dgProveedor.ClearSelection()

                strSQL = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Using cnx As New SqlConnection(StringConection)
            Dim s As Integer = DeleteItemLocal(dgProductoProveedor, hsFields, strTableName, cnx, DatosEmpresa.Nombre)
            ' The mode is cleared only when the delete returns 1 and no links remain. The form is
            ' then cleared and the list reloaded either way.
            If s = 1 And dgProductoProveedor.RowCount = 0 Then strOptType = String.Empty
        End Using
        btnLimpiar.PerformClick()
        btnBuscar.PerformClick()
    End Sub

    ''' <summary>
    ''' This does the same as TextChanged, so returning to a filled box shows matching suppliers
    ''' again.
    ''' </summary>
    Private Sub txtIdentificador_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProveedor.Enter

        If Not Buscando Then

            If txtProveedor.Text.Length > 0 Then
                dgProveedor.Visible = True
                BuscarProveedor()
            Else
                dgProveedor.Visible = False
            End If

        End If
    End Sub

    Private Sub txtIdentificador_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProveedor.TextChanged

        If Not Buscando Then
            If txtProveedor.Text.Length > 0 Then
                dgProveedor.Visible = True

                BuscarProveedor()

            Else
                dgProveedor.Visible = False

            End If

        End If
    End Sub

    Private Sub dgProductos_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProveedor.CellContentClick
        Try
            Dim intIndex As Integer = e.RowIndex
            If intIndex >= 0 Then
                ' Setting the text fires TextChanged, which runs the supplier search again
                ' filtered by this tax ID. Exceptions here are reported.
                txtidProveedor.Text = sender.Rows(intIndex).Cells("idProveedor").Value
                txtProveedor.Text = sender.Rows(intIndex).Cells("RFC").Value
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try

    End Sub

    ''' <summary>
    ''' Column 0 (idProveedor) is hidden, and a hidden cell cannot be the current cell. That is why
    ''' the RFC cell at index 1 of the first row is used.
    ''' </summary>
    Private Sub dgProductos_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProveedor.Enter
        If dgProveedor.RowCount > 0 Then
            dgProveedor.Rows(0).Selected = True
            dgProveedor.CurrentCell = dgProveedor.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgProductos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProveedor.KeyDown

        ' Marking Enter handled stops the grid from moving to the next row. Only KeyUp acts on the
        ' key.
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then e.Handled = True

    End Sub

    Private Sub dgProductos_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProveedor.KeyUp

        ' Moving focus away raises this grid's Leave, which copies the selected supplier.
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then txtProveedor.Focus()

    End Sub

    Private Sub dgProductos_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProveedor.Leave
        Try
            If dgProveedor.RowCount > 0 Then

                If dgProveedor.SelectedCells.Count > 0 Then

                    ' SelectedCells(1) needs at least two selected cells. With fewer, the
                    ' exception goes to the empty Catch and the text boxes keep their values.
                    Dim intIndex As Integer = dgProveedor.SelectedCells(1).RowIndex
                    If intIndex >= 0 Then
                        ' Setting the RFC runs the TextChanged search once more, and the grid is
                        ' hidden right after.
                        txtProveedor.Text = dgProveedor.Rows(intIndex).Cells("RFC").Value
                        txtidProveedor.Text = sender.Rows(intIndex).Cells("idProveedor").Value
                    End If
                End If
            End If
        Catch ex As Exception

        End Try

        ' The popup is hidden on every leave, whether or not a supplier was copied.
        dgProveedor.Visible = False

    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        Try
            Using cnx As New SqlConnection(StringConection)
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' Id 0 marks the new record before CreateItem builds the insert from
                        ' hsFields.
                        txtidProductoProveedor.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, cnx)
                    End If
                ElseIf strOptType = "U" Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.UpdateItem(dgProductoProveedor, hsFields, strTableName, Me, cnx, DatosEmpresa.Nombre)
                    End If
                    ' Edit mode ends even when validation fails, so the next save would insert.
                    Me.strOptType = String.Empty
                End If
            End Using

            ' The form is cleared and reloaded even when validation rejected the data. LimpiaTodo
            ' runs again to put focus back in txtProveedor.
            btnLimpiar.PerformClick()
            btnBuscar.PerformClick()
            LimpiaTodo()

        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try

    End Sub
End Class
