' Runs a quick stock-adjustment screen. The user loads a product by identifier, barcode or a live
' search grid, types a signed quantity and queues the line in dgDetalle; saving then adjusts stock
' line by line and logs each change in AjusteExistencias. arrDatosProducto holds the product
' currently loaded for entry, and slot 0 empty means none is loaded. btnGuardar.Enabled doubles as
' the open/closed flag for the capture: saving disables it, adding and searching refuse while it
' is off, and only LimpiaTodo turns it back on. A product must be loaded into arrDatosProducto
' before btnAgregar can queue a line.
Imports ClassDatos.datos
Imports System.Data.SqlClient
Imports System.Text

Public Class frmCargarInventarios

#Region "Alzamiento de eventos"
    ''' <summary>
    ''' Shape and border are assigned before InitializeComponent builds the child controls.
    ''' </summary>
    Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 000
        InitializeComponent()
    End Sub
#End Region

#Region "Variables"
    Dim mensajeMaximo As Boolean = True
    ''' <summary>
    ''' Current product slots filled by fnDatosProducto: 0 idProducto, 1 idEmpresa, 2 Identificador,
    ''' 3 Producto, 4 Modelo, 5 idUnidadMedida, 6 UnidadMedida; ValidaCamposDetalle treats an empty
    ''' slot 0 as no product selected.
    ''' </summary>
    Dim arrDatosProducto(25) As String
    Dim cargando As Boolean
#End Region

#Region "Control"
    Private Sub frmCompras_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
    End Sub

#End Region
#Region "Botones"

    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnLimpiar_Click(sender As System.Object, e As System.EventArgs) Handles btnLimpiar.Click
        Call LimpiaTodo()
    End Sub

    ''' <summary>
    ''' Full reset for a new capture; re-enabling btnGuardar reopens the capture, so after a save
    ''' this is the only way to add lines again.
    ''' </summary>
    Sub LimpiaTodo()
        btnGuardar.Enabled = True
        txtidEmpresa.Text = DatosEmpresa.idEmpresa

        Call LimpiaCamposDetalle()
        For i As Integer = 0 To 24 Step 1
            arrDatosProducto(i) = ""
        Next
        ' Setting RowCount to zero drops every queued line, so nothing from the previous capture
        ' can be saved twice.
        dgDetalle.RowCount = 0

    End Sub
    ''' <summary>
    ''' Resets only the entry fields for the next line; quantity goes back to "0", which both
    ''' btnAgregar and ValidaCamposDetalle reject until the user types a real amount.
    ''' </summary>
    Private Sub LimpiaCamposDetalle()
        txtIdentificador.Text = ""
        lblNombreProducto.Text = ""

        txtCantidad.Text = "0"

        For i As Integer = 0 To 24 Step 1
            arrDatosProducto(i) = ""
        Next
    End Sub

    ''' <summary>
    ''' Existence check by Identificador within the current company; the inner join with
    ''' UnidadMedida means a product whose unit has no matching row counts as missing. If the query
    ''' throws, the exception is caught and the function ends with the Boolean default, False.
    ''' </summary>
    Private Function fnBuscarProducto(ByVal codProd As String) As Boolean
        ''BuscarProducto
        Using _conn As New SqlConnection(StringConection)
            Try
                Using _cmd As New SqlCommand
                    With _cmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select idProducto,idEmpresa,Identificador,Producto,Precio,idTipoProducto,P.idUnidadMedida ,UM.UnidadMedida ,isnull(Existencia,0) as Existencia, " & _
                        "isnull(IEPS,0) as IEPS, AplicaIVA FROM Productos P, UnidadMedida UM WHERE Identificador = @CodProd And idEmpresa = @idEmp And P.idUnidadMedida = UM.idUnidadMedida"
                        .Parameters.AddWithValue("@codProd", codProd)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)

                        .Connection = _conn
                        .Connection.Open()
                        Using _Reader As SqlDataReader = .ExecuteReader
                            _Reader.Read()
                            If _Reader.HasRows Then
                                Return True
                            Else
                                Return False
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If _conn.State = ConnectionState.Open Then
                    _conn.Close()
                End If
            End Try
        End Using
    End Function
    Private Function fnBuscarProductoPorNombre(ByVal Descripcion As String) As Boolean
        ''BuscarProducto
        Using _conn As New SqlConnection(StringConection)
            Try
                Using _cmd As New SqlCommand
                    With _cmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select idProducto FROM Productos  WHERE Producto = @CodProd And idEmpresa = @idEmp "
                        .Parameters.AddWithValue("@codProd", Descripcion)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)

                        .Connection = _conn
                        .Connection.Open()
                        Using _Reader As SqlDataReader = .ExecuteReader
                            _Reader.Read()
                            If _Reader.HasRows Then
                                Return True
                            Else
                                Return False
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If _conn.State = ConnectionState.Open Then
                    _conn.Close()
                End If
            End Try
        End Using
    End Function
    ''' <summary>
    ''' Loads the first active product (a null Estatus counts as 'A') whose barcode or Identificador
    ''' equals the text, for the current company. As a side effect it shows the name in
    ''' lblNombreProducto. With no match, or if the query throws, the returned slots are empty
    ''' strings, so callers test slot 0 instead of a return flag.
    ''' </summary>
    Private Function fnDatosProducto(ByVal codProd As String) As String()
        Dim arrDatos(25) As String
        ''Datos del producto
        Using _conn As New SqlConnection(StringConection)
            Try
                ' Pre-filling makes a no-match result read as "" rather than Nothing in slots 0 to
                ' 24.
                For i As Integer = 0 To 24 Step 1
                    arrDatos(i) = ""
                Next
                Using _cmd As New SqlCommand
                    With _cmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select idProducto,idEmpresa,Identificador," & _
                        "isnull(Modelo,'') as Modelo, " & _
                        "Producto,P.idUnidadMedida ,UM.UnidadMedida " & _
                        "FROM Productos P, UnidadMedida UM " & _
                        "WHERE (CodigoDeBarras = @CodProd or Identificador = @CodProd) " & _
                        "And idEmpresa = @idEmp And P.idUnidadMedida = UM.idUnidadMedida and isNull(P.Estatus,'A') = 'A' "
                        .Parameters.AddWithValue("@codProd", codProd)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)

                        .Connection = _conn
                        .Connection.Open()
                        Using _Reader As SqlDataReader = .ExecuteReader
                            ' Only the first row is read, so if one product's barcode equals
                            ' another's Identificador, whichever the server returns first wins.
                            _Reader.Read()
                            If _Reader.HasRows Then
                                arrDatos(0) = _Reader.Item("idProducto")
                                arrDatos(1) = _Reader.Item("idEmpresa")
                                arrDatos(2) = _Reader.Item("Identificador")
                                arrDatos(3) = _Reader.Item("Producto")
                                arrDatos(4) = _Reader.Item("Modelo")
                                arrDatos(5) = _Reader.Item("idUnidadMedida")
                                arrDatos(6) = _Reader.Item("UnidadMedida")
                                lblNombreProducto.Text = arrDatos(3)
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If _conn.State = ConnectionState.Open Then
                    _conn.Close()
                End If
            End Try
        End Using
        Return arrDatos
    End Function
    ''' <summary>
    ''' Same lookup keyed by idProducto, without the company filter; the search grid that calls it
    ''' is already limited to the current company.
    ''' </summary>
    Private Function fnDatosProducto(ByVal idProd As Integer) As String()
        Dim arrDatos(25) As String
        ''Datos del producto
        Using _conn As New SqlConnection(StringConection)
            Try
                For i As Integer = 0 To 24 Step 1
                    arrDatos(i) = ""
                Next
                Using _cmd As New SqlCommand
                    With _cmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select idProducto,idEmpresa,Identificador," & _
                        "isnull(Modelo,'') as Modelo, " & _
                        "Producto,P.idUnidadMedida ,UM.UnidadMedida " & _
                        "FROM Productos P, UnidadMedida UM " & _
                        "WHERE idProducto = @idProd And P.idUnidadMedida = UM.idUnidadMedida and isNull(P.Estatus,'A') = 'A' "

                        .Parameters.AddWithValue("@idProd", idProd)

                        .Connection = _conn
                        .Connection.Open()
                        Using _Reader As SqlDataReader = .ExecuteReader
                            _Reader.Read()
                            If _Reader.HasRows Then
                                arrDatos(0) = _Reader.Item("idProducto")
                                arrDatos(1) = _Reader.Item("idEmpresa")
                                arrDatos(2) = _Reader.Item("Identificador")
                                arrDatos(3) = _Reader.Item("Producto")
                                arrDatos(4) = _Reader.Item("Modelo")
                                arrDatos(5) = _Reader.Item("idUnidadMedida")
                                arrDatos(6) = _Reader.Item("UnidadMedida")
                                lblNombreProducto.Text = arrDatos(3)
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If _conn.State = ConnectionState.Open Then
                    _conn.Close()
                End If
            End Try
        End Using
        Return arrDatos
    End Function
    ''' <summary>
    ''' Search button: fnBuscarProducto matches Identificador only, so a text that is only a barcode
    ''' takes the not-found path. In that path the product form opens modally and its identifier is
    ''' copied back, but arrDatosProducto is not loaded, so the user must press Enter or search
    ''' again.
    ''' </summary>
    Private Sub btnBuscarProducto_Click(sender As Object, e As EventArgs) Handles btnBuscarProducto.Click
        If Not btnGuardar.Enabled Then
            ShowErrorMessage("Esta factura ya está cerrada.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If fnBuscarProducto(txtIdentificador.Text) Then
            arrDatosProducto = fnDatosProducto(txtIdentificador.Text)
        Else
            ShowValidationMessage("Producto no existe", DatosEmpresa.Nombre)
            Dim _frmProductos = New frmProductos
            _frmProductos.StartPosition = FormStartPosition.CenterScreen
            _frmProductos.ShowDialog()
            txtIdentificador.Text = _frmProductos.txtIdentificador.Text
            txtIdentificador.Focus()
        End If
    End Sub
    Private Sub txtIdentificador_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIdentificador.KeyPress
        ' Character 13 is the Enter key; a successful load moves straight to the quantity field
        ' with its text selected for overwriting.
        If e.KeyChar = Convert.ToChar(13) Then
            arrDatosProducto = fnDatosProducto(txtIdentificador.Text)
            If arrDatosProducto(0) <> "" Then
                txtCantidad.Focus()
                txtCantidad.SelectAll()
            End If
        End If
    End Sub

#End Region

#Region "Métodos y Funciones"


    ''' <summary>
    ''' Or evaluates every operand, which is harmless here because each is a plain string check; "0"
    ''' is rejected literally, while forms like "0.0" are caught earlier by btnAgregar's numeric
    ''' test.
    ''' </summary>
    Private Function ValidaCamposDetalle() As Boolean
        If arrDatosProducto(0) = "" Or String.IsNullOrEmpty(txtCantidad.Text) Or txtCantidad.Text = "0" Then
            Return False
        End If

        Return True
    End Function

#End Region

#Region "Funciones"
    ''' <summary>
    ''' Keystrokes pass through the shared numeric filter first; Enter then fires btnAgregar, giving
    ''' the keyboard flow identifier, Enter, quantity, Enter, line added.
    ''' </summary>
    Private Sub txtCantidad_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCantidad.KeyPress
        NumConFracTextBox(sender, e)

        If e.KeyChar = Convert.ToChar(13) Then
            btnAgregar.PerformClick()
        End If
    End Sub


    ''' <summary>
    ''' Clicking the Eliminar column removes that queued line; only the lines still in the grid are
    ''' processed by btnGuardar.
    ''' </summary>
    Private Sub dgDetalle_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        If dgDetalle.Columns(e.ColumnIndex).Name = "Eliminar" Then
            dgDetalle.Rows.RemoveAt(e.RowIndex)
        End If
    End Sub

    ''' <summary>
    ''' Reads the stored stock for one product, with null stock read as 0; if the query throws, the
    ''' exception is caught and the Double default 0 is returned.
    ''' </summary>
    Private Function DameExistencia(ByVal idProd As Integer) As Double
        Using _conn As New SqlConnection(StringConection)
            _conn.Open()
            Using _cmd As SqlCommand = _conn.CreateCommand()
                _cmd.Connection = _conn
                Try
                    _cmd.CommandText = "Select isnull(Existencia,0) as Existencia from Productos Where idProducto =  " & idProd.ToString()
                    Return CDbl(_cmd.ExecuteScalar())
                Catch ex As Exception
                Finally
                    If _conn.State = ConnectionState.Open Then
                        _conn.Close()
                    End If
                End Try
            End Using
        End Using
    End Function


#End Region

    ''' <summary>
    ''' Applies every queued line in grid order. The button is disabled first, which both blocks a
    ''' second click and closes the capture. For each line, the sign of the quantity picks the
    ''' movement and its absolute value is the amount: for -3, _Movimiento is -1 and 3 is sent. If a
    ''' line throws, earlier lines stay applied, the loop stops, and the capture stays closed.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Cursor.Current = Cursors.WaitCursor
        btnGuardar.Enabled = False
        Dim cantidad As Double
        Dim existencia As Double
        Dim fecha As String
        Dim observaciones As String
        Try
            For i As Integer = 0 To dgDetalle.RowCount - 1 Step 1
                ' The product id comes from the hidden first grid column, filled from
                ' arrDatosProducto(0); it is a Double here and converts implicitly when passed to
                ' DameExistencia's Integer parameter.
                Dim idProd = CDbl(dgDetalle.Rows(i).Cells("clidProducto").Value)
                cantidad = CDbl(dgDetalle.Rows(i).Cells("clCantidad").Value)
                existencia = 0.0
                Dim _Movimiento = 0
                Dim query As String = ""
                ' Zero would fall into the -1 branch, but btnAgregar never queues a zero quantity.
                If cantidad > 0.0 Then
                    _Movimiento = 1
                Else
                    _Movimiento = -1
                End If
                query = "EXEC SPActualizaExistencias  " & idProd & "," & Math.Abs(cantidad) & "," & _Movimiento & ",0.00;"
                EjecutarQuerySinResultados(query)

                ''Insertar en tabla AjusteExistencias

                existencia = DameExistencia(idProd)
                ' The timestamp is formatted day-first with a T separator before FechaISOconHora
                ' converts it for the insert.
                fecha = FechaISOconHora(Format(Now, "dd/MM/yyyyTHH:mm:ss"))
                observaciones = "Ajuste inventario carga rápida. "
                query = "INSERT INTO AjusteExistencias  " &
"(idProducto " &
",Fecha  " &
",Observaciones " &
",Operacion " &
",Cantidad  " &
",idUsuario, ExistenciaFinal) " &
 " VALUES (" & idProd & ",'" & fecha & "','" & observaciones & "'," & _Movimiento & "," & Math.Abs(cantidad) & "," & idUsuario & "," & existencia & ")"
                EjecutarQuerySinResultados(query)
            Next
            ' Reached only when every line's update and log insert finished without an exception.
            MessageBox.Show("Terminado")
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
        ' Runs on both paths because the Catch shows the message and does not rethrow.
        Cursor.Current = Cursors.Default
    End Sub


    ''' <summary>
    ''' Reopens the search grid on focus when the text is already longer than the configured
    ''' threshold; with a threshold of 3, "ABCD" shows the grid and "ABC" hides it.
    ''' </summary>
    Private Sub txtIdentificador_Enter(sender As Object, e As EventArgs) Handles txtIdentificador.Enter
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgProductos.Visible = True
            Call BuscarProductos()
        Else
            dgProductos.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Live search while typing runs only when BusquedaPorCodigoBarras is "0"; otherwise lookup
    ''' happens only through Enter or the search button.
    ''' </summary>
    Private Sub txtIdentificador_TextChanged(sender As Object, e As EventArgs) Handles txtIdentificador.TextChanged
        If ContaConfiguracion.BusquedaPorCodigoBarras = "0" Then
            If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
                dgProductos.Visible = True
                Call BuscarProductos()
            Else
                dgProductos.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills the search grid with active products of the current company, optionally filtered by a
    ''' substring match on identifier, name, Producto2, barcode or model, and sorted by name. It
    ''' then hides key columns and formats the price and stock columns.
    ''' </summary>
    Private Sub BuscarProductos()

        Using _conn As New SqlConnection(StringConection)
            Try

                Dim sb As New StringBuilder

                sb.Append("SELECT P.idProducto,isnull(Modelo,'') as Modelo, ")
                sb.Append("P.identificador,P.Producto,P.idAlmacen, A.Almacen,")
                ' When PrecioConIVA is null, it is computed from Precio: AplicaIVA multiplies the
                ' tax term, so a product with AplicaIVA 0 gets its plain price, and with AplicaIVA
                ' 1, Precio 100 and a rate of 16 it gets 116.
                sb.Append("P.Precio, isnull(P.PrecioConIVA,P.Precio + (P.AplicaIVA * P.Precio * (dbo.fnIvaVigente(P.idEmpresa)/100))) as PrecioConIVA,isnull(P.Existencia,0) as Existencia,")
                sb.Append("isnull(P.PrecioMayorista, 0) as Precio2,isnull(P.Precio3,0) as Precio3,isnull(P.Precio4,0) as Precio4,isnull(P.Precio5,0) as Precio5, ")
                sb.Append("P.PrecioCompra + (P.AplicaIVA * P.PrecioCompra * (dbo.fnIvaVigente(P.idEmpresa)/100)) as PrecioCompra, ")
                sb.Append("isnull(M.Descripcion,'PESOS') as Moneda, ")
                sb.Append("dbo.fnControlInventario(P.idProducto) as ControlaInventario, ")
                sb.Append("dbo.fnPorImporte(P.idProducto) as PorImporte ")
                sb.Append("FROM Productos P ")
                sb.Append("left outer JOIN Almacenes A on A.idAlmacen=P.idAlmacen  ")
                sb.Append("left outer join Monedas M on P.idMoneda=M.idMoneda  ")
                sb.Append("Where isNull(P.Estatus,'A') = 'A' and  P.idEmpresa =")
                sb.Append(DatosEmpresa.idEmpresa)

                If txtIdentificador.Text.Trim.Length > 0 Then
                    ' Single quotes are doubled so the text stays inside the SQL literal; O'Neil
                    ' becomes O''Neil.
                    Dim filtro As String = txtIdentificador.Text.Trim.Replace("'", "''")
                    sb.Append(" and (identificador like '%")
                    sb.Append(filtro).Append("%' ")
                    sb.Append(" Or  Producto like '%")
                    sb.Append(filtro).Append("%' ")
                    sb.Append(" Or  Producto2 like '%")
                    sb.Append(filtro).Append("%' ")
                    sb.Append(" Or  CodigoDeBarras like '%")
                    sb.Append(filtro).Append("%' ")
                    sb.Append(" Or  Modelo like '%")
                    sb.Append(filtro).Append("%') ")
                End If
                sb.Append(" ORDER BY Producto")


                ' The column names set below must match the aliases in the query (Precio2 to
                ' Precio5, PrecioConIVA, PrecioCompra); a missing one throws and is reported
                ' through the Catch.
                dgProductos.DataSource = LoadDataSet(sb.ToString, _conn)
                dgProductos.Columns.Item("idProducto").Visible = False
                dgProductos.Columns.Item("idAlmacen").Visible = False
                dgProductos.Columns.Item("ControlaInventario").Visible = False

                dgProductos.Columns("PrecioConIVA").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns.Item("Precio").DefaultCellStyle.Format = "###,###,##0.00"

                dgProductos.Columns.Item("PrecioCompra").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns.Item("Precio2").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns.Item("Precio3").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns.Item("Precio4").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns.Item("Precio5").DefaultCellStyle.Format = "###,###,##0.00"

                dgProductos.Columns("PrecioConIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns.Item("Precio").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgProductos.Columns.Item("PrecioCompra").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns.Item("Precio2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns.Item("Precio3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns.Item("Precio4").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns.Item("Precio5").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight


                dgProductos.Columns.Item("Existencia").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgProductos.Columns.Item("identificador").Width = 100
                dgProductos.Columns.Item("Producto").Width = 250
                dgProductos.Columns.Item("Precio").Width = 70
                dgProductos.Columns.Item("PrecioConIVA").Width = 70
                dgProductos.Columns.Item("PrecioCompra").Width = 70

                dgProductos.Columns.Item("Precio2").Width = 70
                dgProductos.Columns.Item("Precio3").Width = 70
                dgProductos.Columns.Item("Precio4").Width = 70
                dgProductos.Columns.Item("Precio5").Width = 70

                ' Clearing the selection leaves no row highlighted until the grid gets focus,
                ' where dgProductos_Enter selects the first row.
                dgProductos.ClearSelection()
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using


    End Sub

    ''' <summary>
    ''' Clicking a result loads that product. The id is read before the row check, so a header click
    ''' (RowIndex -1) throws on Rows(-1) and shows "Seleccione producto"; focus moves to quantity
    ''' either way.
    ''' </summary>
    Private Sub dgProductos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgProductos.CellContentClick
        Dim arow As Integer
        Dim idProducto As Integer
        Try
            arow = e.RowIndex
            idProducto = CInt(sender.Rows(arow).Cells("idProducto").Value)

            If arow >= 0 Then
                txtIdentificador.Text = sender.Rows(arow).Cells("Identificador").Value
                arrDatosProducto = fnDatosProducto(idProducto)
            End If
        Catch ex As Exception
            ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        txtCantidad.Focus()


    End Sub

    ''' <summary>
    ''' Selects the first row and a visible cell on entry, so a user who tabs in and presses Enter
    ''' has a product selected for dgProductos_Leave to load.
    ''' </summary>
    Private Sub dgProductos_Enter(sender As Object, e As EventArgs) Handles dgProductos.Enter
        If dgProductos.RowCount > 0 Then
            dgProductos.Rows(0).Selected = True
            dgProductos.CurrentCell = dgProductos.Rows(0).Cells(1)
        End If
    End Sub

    ''' <summary>
    ''' Marking Enter handled keeps the grid from moving to the next row, so the highlighted row
    ''' stays the chosen one.
    ''' </summary>
    Private Sub dgProductos_KeyDown(sender As Object, e As KeyEventArgs) Handles dgProductos.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Moving focus to quantity makes the grid lose focus, which runs dgProductos_Leave to load the
    ''' highlighted product.
    ''' </summary>
    Private Sub dgProductos_KeyUp(sender As Object, e As KeyEventArgs) Handles dgProductos.KeyUp
        If e.KeyCode = Keys.Enter Then
            txtCantidad.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Loads the product from the grid's selection when focus leaves it, then hides the grid in
    ''' every case; errors while reading the selection are reported as "Seleccione producto".
    ''' </summary>
    Private Sub dgProductos_Leave(sender As Object, e As EventArgs) Handles dgProductos.Leave
        If dgProductos.RowCount > 0 Then
            If dgProductos.SelectedCells.Count > 0 Then
                Try
                    Dim arow As Integer
                    Dim idProducto As Integer

                    ' The row is taken from the selected cell at index 1; reading that index needs
                    ' at least two selected cells, otherwise it throws and is handled by the Catch
                    ' below.
                    arow = dgProductos.SelectedCells(1).RowIndex
                    idProducto = CInt(dgProductos.Rows(arow).Cells("idProducto").Value)


                    If arow >= 0 Then
                        txtIdentificador.Text = dgProductos.Rows(arow).Cells("Identificador").Value
                        arrDatosProducto = fnDatosProducto(idProducto)
                    End If
                Catch ex As Exception
                    ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
                End Try
            End If
        End If
        dgProductos.Visible = False
    End Sub

    ''' <summary>
    ''' Entering the quantity field hides the search results so they do not cover the detail grid.
    ''' </summary>
    Private Sub txtCantidad_Enter(sender As Object, e As EventArgs) Handles txtCantidad.Enter
        dgProductos.Visible = False
    End Sub

    ''' <summary>
    ''' Queues one line. It is refused once the capture is closed, and an empty quantity becomes "0"
    ''' so the zero check rejects it. Non-numeric text and zero are refused; a negative amount is
    ''' accepted and becomes a stock decrease on save.
    ''' </summary>
    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        If Not btnGuardar.Enabled Then
            ShowErrorMessage("Esta captura ya está cerrada.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If String.IsNullOrEmpty(txtCantidad.Text) Then
            txtCantidad.Text = "0"
        End If
        Dim valorCantidad As Double
        If Not Double.TryParse(txtCantidad.Text, valorCantidad) OrElse valorCantidad = 0 Then
            ShowErrorMessage("El valor de cantidad no puede ser ceros", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If ValidaCamposDetalle() Then


            ' The text already passed Double.TryParse above, so this implicit conversion reads the
            ' same number.
            Dim cantidad As Double = txtCantidad.Text
            ' Values follow the grid's column order: id, model, identifier, name, quantity, unit
            ' name; btnGuardar reads the id and quantity back by column name.
            dgDetalle.Rows.Add(arrDatosProducto(0), arrDatosProducto(4), arrDatosProducto(2), arrDatosProducto(3), cantidad, arrDatosProducto(6))

            LimpiaCamposDetalle()

            ' Fields are cleared and focus returns to the identifier, ready for the next product.
            txtIdentificador.Focus()

        Else
            ShowErrorMessage("Información incompleta en los datos del producto.", DatosEmpresa.Nombre)
        End If
    End Sub
End Class
