' Drives supplier and product lookup for a purchase order form, along with resetting and deleting
' the order. Typing in the supplier or product code box runs a filtered query into a hidden grid.
' The user picks a row by clicking it or by pressing Enter, which moves focus away from the grid.
' Its Leave handler then loads the chosen record's data and hides the grid. The shared Buscando
' flag is raised while LimpiaTodo and LimpiaCamposDetalle clear the text boxes, so the TextChanged
' handlers do not start searches during a reset. The order header counts as complete only after a
' supplier's data has been loaded into arrDatosProveedor.
Imports System.Drawing.Imaging
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports ClassDatos

Partial Public Class frmOrdenCompra
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Holds the selected supplier in 20 slots. fnDatosProveedor fills it, and slot 0 (the id) is
    ''' what ValidaCamposEncabezado checks to decide whether a supplier is chosen.
    ''' </summary>
    Public arrDatosProveedor() As String
    ''' <summary>
    ''' Holds the selected product in 26 slots, reset to empty strings by LimpiaCamposDetalle. The
    ''' Enter handler of txtIdentificador treats an empty slot 0 as product not found.
    ''' </summary>
    Dim arrDatosProducto() As String
    ''' <summary>
    ''' Set to True while the form clears its own fields, so that TextChanged and Enter handlers
    ''' return early instead of querying the database.
    ''' </summary>
    Dim Buscando As Boolean

    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtCodigoProveedor As System.Windows.Forms.TextBox
    Friend WithEvents txtidPedido As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtIdentificador As System.Windows.Forms.TextBox
    Friend WithEvents dgDetalle As System.Windows.Forms.DataGridView
    Friend WithEvents txtNombreProducto As System.Windows.Forms.TextBox
    Public WithEvents dgProveedores As System.Windows.Forms.DataGridView
    Public WithEvents dgProductos As System.Windows.Forms.DataGridView
    Friend WithEvents txtRutaPDF As System.Windows.Forms.TextBox
    Friend WithEvents txtNombreProveedor As System.Windows.Forms.TextBox
    Public WithEvents cbAlmacen As System.Windows.Forms.ComboBox
    Friend WithEvents Eliminar As System.Windows.Forms.DataGridViewButtonColumn

    ''' <summary>
    ''' Lists the company's suppliers whose RFC or name contains the typed text, or all of them when
    ''' the box is empty, sorted by name.
    ''' </summary>
    Private Sub BuscarProveedores()
        Using cnn As New SqlConnection(StringConection)
            Try
                ' The wait cursor is put back to the hand in Finally, so it is restored even when
                ' the query or the column setup throws.
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim sql As New Text.StringBuilder

                sql.Append("SELECT idProveedor,RFC,Nombre,Calle,Colonia,Municipio ")
                sql.Append("FROM Proveedor   ")
                sql.Append(" Where  idEmpresa =")
                sql.Append(DatosEmpresa.idEmpresa)
                If txtCodigoProveedor.Text.Trim.Length > 0 Then
                    sql.Append(" and (RFC like '%")
                    ' Each single quote is doubled so the text stays inside the SQL literal. For
                    ' example, ab'c becomes ab''c, which the LIKE matches as ab'c.
                    sql.Append(txtCodigoProveedor.Text.Trim.Replace("'", "''")).Append("%' ")
                    sql.Append(" Or  Nombre like '%")
                    sql.Append(txtCodigoProveedor.Text.Trim.Replace("'", "''")).Append("%') ")
                End If

                sql.Append(" ORDER BY Nombre")

                ' The connection from the Using block is handed to LoadDataSet and disposed when
                ' the block ends.
                dgProveedores.DataSource = datos.LoadDataSet(sql.ToString, cnn)

                ' These column names must match the SELECT list; a missing name throws and ends up
                ' in the Catch message.
                dgProveedores.Columns("idProveedor").Visible = False
                dgProveedores.Columns("RFC").Width = 100
                dgProveedores.Columns("Nombre").Width = 400
                dgProveedores.Columns("Calle").Width = 100
                dgProveedores.Columns("Colonia").Width = 100
                dgProveedores.Columns("Municipio").Width = 100

                ' Clearing the selection means no row counts as picked until the user enters the
                ' grid, which then selects row 0.
                dgProveedores.ClearSelection()

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub txtCodigoCliente_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtCodigoProveedor.TextChanged
        ' Skipped while LimpiaTodo blanks this box, otherwise every reset would run a supplier
        ' query.
        If Buscando Then Exit Sub
        BuscarProveedores()
    End Sub

    Private Sub dgClientes_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProveedores.CellContentClick
        Dim i As Integer
        Dim idCliente As Integer
        Try
            i = e.RowIndex
            If i >= 0 Then
                ' sender is the supplier grid; it is read late-bound, so a cell value that cannot
                ' convert goes to the Catch.
                idCliente = sender.Rows(i).Cells("idProveedor").Value
                ' Putting the RFC into the box fires TextChanged, which re-runs the search
                ' filtered to that RFC.
                txtCodigoProveedor.Text = sender.Rows(i).Cells("RFC").Value
                arrDatosProveedor = fnDatosProveedor(idCliente)
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione el Proveedor.", DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgClientes_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles dgProveedores.Enter
        If dgProveedores.RowCount > 0 Then
            dgProveedores.Rows(0).Selected = True
            ' Column 1 is used because column 0, the id, is hidden and cannot be the current cell.
            dgProveedores.CurrentCell = dgProveedores.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgClientes_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dgProveedores.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marking Enter as handled keeps the grid from moving down a row, so the row the user
            ' was on stays selected.
            e.Handled = True
        End If
    End Sub

    Private Sub dgClientes_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dgProveedores.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Moving focus out of the grid raises its Leave event, and that handler loads the
            ' selected supplier.
            txtNombreProveedor.Focus()
        End If
    End Sub

    Private Sub dgClientes_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles dgProveedores.Leave
        Dim idCliente As Integer
        Dim indice As Integer
        Dim i As Integer
        Try
            If dgProveedores.RowCount > 0 Then
                ' The row is taken from the second entry of SelectedCells. When fewer than two
                ' cells are selected this throws, and the Catch shows the selection message.
                indice = dgProveedores.SelectedCells(1).RowIndex

                idCliente = dgProveedores.Rows(indice).Cells("idProveedor").Value

                If indice >= 0 Then
                    txtCodigoProveedor.Text = dgProveedores.Rows(indice).Cells("RFC").Value
                    arrDatosProveedor = fnDatosProveedor(idCliente)
                End If
            Else
                ' With no rows the search found nothing, so slots 0 through 18 are blanked and the
                ' supplier counts as not chosen.
                For i = 0 To 18
                    arrDatosProveedor(i) = ""
                Next
                txtNombreProveedor.Text = ""
                MessageBox.Show("Proveedor no existe", DatosEmpresa.Nombre)
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione Cliente", DatosEmpresa.Nombre)
        End Try
        ' Runs whether or not a supplier was loaded, so the result grid always closes when it
        ' loses focus.
        dgProveedores.Visible = False
    End Sub

    Private Sub txtIdentificador_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtIdentificador.Enter
        dgProveedores.Visible = False
        If Buscando Then Exit Sub
        ' A search runs only once the text is longer than the configured minimum. For example,
        ' with a setting of 2, the third typed character triggers the query.
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgProductos.Visible = True
            BuscarProductos()
        Else
            dgProductos.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Lists the company's active products, those with a null Estatus counting as active, whose
    ''' code, name, second name or model contains the typed text, within the chosen warehouse.
    ''' </summary>
    Private Sub BuscarProductos()

        Using cnn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim sql As New Text.StringBuilder

                sql.Append("SELECT P.idProducto,isnull(Modelo,'') as Modelo, ")
                sql.Append("P.identificador,P.Producto,P.idAlmacen, A.Almacen,")
                ' PrecioConIVA adds tax only when AplicaIVA is 1. For example, with Precio 100 and
                ' fnIvaVigente returning 16, it is 100 + 1*100*0.16 = 116; with AplicaIVA 0 it
                ' stays 100.
                sql.Append("isnull(PrecioCompra,0) as PrecioCompra, P.Precio as PrecioVenta, P.Precio + (P.AplicaIVA * P.Precio * (dbo.fnIvaVigente(P.idEmpresa)/100)) as PrecioConIVA,")
                sql.Append("isnull(P.Existencia,0) as Existencia, isnull(M.Descripcion,'PESOS') as Moneda ")
                sql.Append("FROM Productos P ")
                sql.Append("left outer JOIN Almacenes A on A.idAlmacen=P.idAlmacen  ")
                sql.Append("left outer join Monedas M on P.idMoneda=M.idMoneda  ")
                sql.Append("Where  isNull(P.Estatus,'A') = 'A' and  P.idEmpresa =")
                sql.Append(DatosEmpresa.idEmpresa)
                ' A warehouse value of 0 matches every product. For another value such as 3, only
                ' products whose warehouse is 3 match, and a null warehouse counts as 0.
                sql.Append(" And (isnull(P.idAlmacen,0) = ").Append(cbAlmacen.SelectedValue).Append(" or ").Append(cbAlmacen.SelectedValue).Append("=0) ")
                If txtIdentificador.Text.Trim.Length > 0 Then
                    sql.Append(" and (identificador like '%")
                    sql.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    sql.Append(" Or  Producto like '%")
                    sql.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    sql.Append(" Or  Producto2 like '%")
                    sql.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    sql.Append(" Or  Modelo like '%")
                    sql.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%') ")
                End If

                sql.Append(" ORDER BY P.Producto")

                dgProductos.DataSource = datos.LoadDataSet(sql.ToString, cnn)

                dgProductos.Columns("idProducto").Visible = False
                dgProductos.Columns("idAlmacen").Visible = False
                dgProductos.Columns("identificador").Width = 100
                dgProductos.Columns("Producto").Width = 400
                ' The three price columns get thousands separators and two decimals. For example,
                ' 1234.5 is shown as 1,234.50.
                dgProductos.Columns("PrecioCompra").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("PrecioVenta").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("PrecioConIVA").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("PrecioCompra").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("PrecioConIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("PrecioVenta").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgProductos.ClearSelection()

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using

    End Sub

    Private Sub txtIdentificador_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtIdentificador.KeyPress
        ' Character 13 is the Enter key. Pressing it looks up the exact typed code instead of
        ' picking a row from the grid.
        If e.KeyChar = Convert.ToChar(13) Then
            arrDatosProducto = fnDatosProducto(txtIdentificador.Text, cbAlmacen.SelectedValue)
            ' Slot 0 stays empty when no active product has this code in the chosen warehouse, and
            ' focus then stays in the code box.
            If arrDatosProducto(0) <> "" Then
                txtNombreProducto.Focus()
            End If
        End If
    End Sub

    Private Sub txtIdentificador_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtIdentificador.TextChanged
        If Buscando Then Exit Sub
        ' Does the same length check as the Enter handler, so the grid follows every keystroke and
        ' hides again when the text gets short.
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgProductos.Visible = True
            BuscarProductos()
        Else
            dgProductos.Visible = False
        End If
    End Sub

    Private Sub dgProductos_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProductos.CellContentClick
        Dim i As Integer
        Dim idProducto As Integer
        Try
            i = e.RowIndex
            If i >= 0 Then
                idProducto = sender.Rows(i).Cells("idProducto").Value
                ' Writing the code back fires TextChanged, which may re-run the product search
                ' with that code.
                txtIdentificador.Text = sender.Rows(i).Cells("Identificador").Value
                arrDatosProducto = fnDatosProducto(idProducto, cbAlmacen.SelectedValue)
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try

        ' Runs after the Catch too, so focus moves on even when the row could not be read.
        txtNombreProducto.Focus()
    End Sub

    Private Sub dgProductos_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles dgProductos.Enter
        If dgProductos.RowCount > 0 Then
            dgProductos.Rows(0).Selected = True
            dgProductos.CurrentCell = dgProductos.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgProductos_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dgProductos.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub

    Private Sub dgProductos_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dgProductos.KeyUp
        If e.KeyCode = Keys.Enter Then
            txtNombreProducto.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Like the supplier grid's Leave handler, it loads the product from the row of the second
    ''' selected cell and then hides the grid. With no rows, it only hides the grid.
    ''' </summary>
    Private Sub dgProductos_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles dgProductos.Leave
        Dim indice As Integer
        Dim idProducto As Integer
        If dgProductos.RowCount > 0 Then
            Try
                indice = dgProductos.SelectedCells(1).RowIndex

                idProducto = dgProductos.Rows(indice).Cells("idProducto").Value

                If indice >= 0 Then
                    txtIdentificador.Text = dgProductos.Rows(indice).Cells("Identificador").Value
                    arrDatosProducto = fnDatosProducto(idProducto, cbAlmacen.SelectedValue)
                End If
            Catch ex As Exception
                datos.ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
            End Try

        End If
        dgProductos.Visible = False
    End Sub

    Private Sub dgDetalle_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick

        ' A row index of -1 is the header row and is ignored. Only clicks on the Eliminar button
        ' column remove a line.
        If e.RowIndex >= 0 AndAlso dgDetalle.Columns(e.ColumnIndex).Name = "Eliminar" Then
            dgDetalle.Rows.RemoveAt(e.RowIndex)
            ' The total is recalculated right away, so it never counts a line that was just
            ' removed.
            ActualizaTotal()
        End If

    End Sub

    Private Sub btnMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMail.Click
        Dim f As frmMailOrdenesCompra
        ' Opens the mail dialog with a fixed recipient and the path of the order's PDF as the
        ' attachment.
        f = New frmMailOrdenesCompra("ordenes@proveedor.example", txtRutaPDF.Text)
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
        ' The dialog is disposed once ShowDialog returns, because a form shown modally is not
        ' disposed when it closes.
        f.Dispose()
        f = Nothing
        GC.Collect()
    End Sub

    Private Sub txtObservaciones_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtObservaciones.Enter
        dgProveedores.Visible = False
    End Sub


    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        ' Needs an order loaded in txtidPedido; on a new order with an empty id, only the error
        ' message is shown.
        If Not String.IsNullOrEmpty(txtidPedido.Text) Then
            Dim r As MsgBoxResult
            r = MsgBox("¿Seguro desea eliminar esta orden de compra?", MsgBoxStyle.YesNo)

            If r.Equals(MsgBoxResult.Yes) Then
                ' Repaints the form after the confirmation box closes, before the delete runs.
                Me.Refresh()
                Dim idPedido As Long
                ' The delete runs only when the id parses as a whole number. The id is put into
                ' the SQL as a number, never as raw text.
                If Long.TryParse(txtidPedido.Text.Trim, idPedido) Then
                    EjecutarQuerySinResultados("Delete from Pedidos where idPedido = " & idPedido)
                End If
                ' Runs the clear button's handler, so the form goes back to a new order whether or
                ' not the delete ran.
                Me.btnLimpiar.PerformClick()
            End If
        Else
            datos.ShowErrorMessage("Debe seleccionar una orden de compra.", DatosEmpresa.Nombre)
        End If
    End Sub

    ''' <summary>
    ''' Set back to True on every LimpiaTodo.
    ''' </summary>
    Public mensajeMaximo As Boolean = True

    Public Sub New()
        ' The rounded shape with radius 12 and the border are set before InitializeComponent lays
        ' out the controls.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 0
        InitializeComponent()
    End Sub

    Private Sub frmOrdenCompra_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        ' The warehouse list is filled before LimpiaTodo, which sets the selected warehouse to 0.
        FillAlmacenes(cbAlmacen)
        LimpiaTodo()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        LimpiaTodo()
    End Sub

    Private Sub btnBuscarProveedor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarProveedor.Click
        Dim frm As New frmProveedores
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        ' After the suppliers window closes, focus goes back to the supplier code box so a search
        ' can be typed straight away.
        txtCodigoProveedor.Focus()
    End Sub

    ''' <summary>Leaves the form as a new order: today's dates, the next order number, no supplier and no lines.</summary>
    Public Sub LimpiaTodo()
        ' Raised first so that the text changes below do not start supplier or product searches.
        Buscando = True
        btnImprimir.Enabled = False
        txtidPedido.Text = ""
        txtFecha.Text = Format(fnFechaServidor(), "dd/MM/yyyy")
        txtFechaPromesa.Text = txtFecha.Text
        txtCodigoProveedor.Text = ""
        txtNombreProveedor.Text = ""
        txtObservaciones.Text = ""
        txtDescuento.Text = "0"
        txtRutaPDF.Text = ""
        cbAlmacen.SelectedValue = 0
        ' The next number is the company's highest NumeroPedido plus 1. With no orders yet, ISNULL
        ' turns the empty MAX into 0 and the result is 1.
        txtNumeroPedido.Text = CStr(fnEjecutaINV("SELECT ISNULL(MAX(NumeroPedido),0) + 1 FROM Pedidos WHERE idEmpresa = @idEmpresa", "@idEmpresa", DatosEmpresa.idEmpresa))
        ReDim arrDatosProveedor(19)
        For p As Integer = 0 To 19
            arrDatosProveedor(p) = ""
        Next
        LimpiaCamposDetalle()
        ' Removes every order line before ActualizaTotal recomputes, so the shown total matches an
        ' empty order.
        dgDetalle.RowCount = 0
        dgProveedores.Visible = False
        dgProductos.Visible = False
        ActualizaTotal()
        mensajeMaximo = True
        ' Lowered only at the end. LimpiaCamposDetalle also lowers it, so it is raised again only
        ' while the remaining fields are cleared.
        Buscando = False
    End Sub

    Private Sub LimpiaCamposDetalle()
        Buscando = True
        txtIdentificador.Text = ""
        txtNombreProducto.Text = ""
        txtCantidad.Text = "0"
        txtPrecio.Text = "0"
        txtIVA.Text = "0"
        txtIEPS.Text = "0"
        ' Each new line starts with the order's header discount percentage.
        txtPorcentajeDescuento.Text = txtDescuento.Text
        ReDim arrDatosProducto(25)
        For x As Integer = 0 To 25
            arrDatosProducto(x) = ""
        Next
        Buscando = False
    End Sub

    Private Function ValidaCamposEncabezado() As Boolean
        ' True only when the supplier id slot, the order number and the supplier code are all
        ' filled. The OrElse stops slot 0 from being read when the array is Nothing.
        Return Not (arrDatosProveedor Is Nothing OrElse arrDatosProveedor(0) = "" Or String.IsNullOrEmpty(txtNumeroPedido.Text) Or String.IsNullOrEmpty(txtCodigoProveedor.Text))
    End Function

    ''' <summary>True when the text is the code of an active product of the company.</summary>
    Private Function fnBuscarProducto(ByVal codProd As String) As Boolean
        ' Counts matches rather than reading a row, so a code that appears more than once still
        ' returns True.
        Return CInt(fnEjecutaINV("SELECT COUNT(*) FROM Productos WHERE Identificador = @codProd AND idEmpresa = @idEmp AND ISNULL(Estatus,'A') = 'A'", "@codProd", codProd, "@idEmp", DatosEmpresa.idEmpresa)) > 0
    End Function

    ''' <summary>The product whose code (not id) is typed, looked up by its id.</summary>
    Private Function fnDatosProducto(ByVal codProd As String, ByVal idAlmacen As String) As String()
        ' A warehouse that is empty or not numeric becomes 0 through Val, and the @idAlmacen = 0
        ' condition then matches products in every warehouse.
        Dim id As Object = fnEjecutaINV("SELECT idProducto FROM Productos WHERE Identificador = @codProd AND idEmpresa = @idEmp AND ISNULL(Estatus,'A') = 'A' AND (idAlmacen = @idAlmacen OR @idAlmacen = 0)",
                                        "@codProd", codProd, "@idEmp", DatosEmpresa.idEmpresa, "@idAlmacen", CInt(Val(idAlmacen)))
        ' A code with no match returns 26 empty slots, the same shape LimpiaCamposDetalle sets up.
        If id Is Nothing OrElse IsDBNull(id) Then
            Dim vacio(25) As String
            For i As Integer = 0 To 25
                vacio(i) = ""
            Next
            Return vacio
        End If
        Return fnDatosProducto(CInt(id), idAlmacen)
    End Function

    ''' <summary>The supplier's data in the slots the order reads (0 id, 3 name, 4 RFC ...), and its name in the header.</summary>
    Public Function fnDatosProveedor(ByVal idProv As Integer) As String()
        ' The result has 20 slots but 19 column names, so slot 19 is always empty.
        Dim Datos(19) As String
        For p As Integer = 0 To 19
            Datos(p) = ""
        Next
        Dim t As DataTable = fnConsultaINV("SELECT * FROM Proveedor WHERE idProveedor = @id", "@id", idProv)
        If t.Rows.Count > 0 Then
            Dim Campos() As String = {"idProveedor", "idEmpresa", "CodigoProveedor", "Nombre", "RFC", "Calle", "NumeroExterior", "NumeroInterior", "Colonia", "Localidad", "Referencia", "Municipio", "Estado", "Pais", "CodigoPostal", "Contacto", "Telefonos", "email", "PaginaWeb"}
            For p As Integer = 0 To Campos.Length - 1
                ' A column that the table lacks or that holds a database null leaves its slot
                ' empty instead of throwing.
                If t.Columns.Contains(Campos(p)) AndAlso Not IsDBNull(t.Rows(0)(Campos(p))) Then Datos(p) = CStr(t.Rows(0)(Campos(p)))
            Next
            ' The name box is changed only when the supplier exists; for an unknown id it keeps
            ' its old text.
            txtNombreProveedor.Text = Datos(3)
        End If
        Return Datos
    End Function

End Class
