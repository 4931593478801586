' Edits one ProductoPedaceriaMovimiento document. The user picks an operation, finds
' ProductoPedaceria items through the lookup grid dgPedaceria or by typing a description, and adds
' priced lines to dgDetalle. arrDatosProducto carries the item being captured from the lookup
' methods to btnAgregar_Click, and ActualizaTotal recomputes the footer totals after every grid
' change. Saving runs in one transaction: a stored procedure writes the header and returns its id,
' GuardarDetalle supplies one INSERT per grid row, and each row's Existencia moves by quantity
' times the operation value; cancelling reverses that movement. btnGuardar.Enabled doubles as the
' flag that the document may still be edited.
Imports ClassDatos.datos

Public Class frmPedaceriaMovimiento
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Holds the item for the line being captured: index 0 idProductoPedaceria, 1 idProducto, 2
    ''' Producto, 3 Descripcion, 4 Largo, 5 Ancho, 6 Existencia. An empty index 0 means no item. In
    ''' VB a Nothing string compares equal to "", so the untouched array also counts as empty. Each
    ''' lookup replaces the whole array with the one it returns.
    ''' </summary>
    Private arrDatosProducto(25) As String 'Arreglo con los datos del producto
    Dim fecha As DateTime
    Dim cargando As Boolean

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 0

        InitializeComponent()
    End Sub

#Region "Procedimientos"

    ''' <summary>
    ''' Prepares a new document: company id, the operation list filled by FillOperacionExistencia,
    ''' and the date from fnFechaServidor rather than the local clock.
    ''' </summary>
    Private Sub frmCompras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargando = True

        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        FillOperacionExistencia(cbOperacion)
        cbOperacion.Focus()
        txtFecha.Text = CType(fnFechaServidor(), String)
        cargando = False

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Reloads dgDetalle with the saved lines of movement idPedMov by joining detail, header, piece
    ''' and product. Values go in the same column order that btnAgregar_Click uses, so
    ''' ActualizaTotal, the stock loops and GuardarDetalle read them by the same column names. The
    ''' inner Finally closes the connection and the outer one disposes it.
    ''' </summary>
    Sub BuscarDetalles(ByVal idPedMov As Integer)
        Dim Conection As New SqlClient.SqlConnection(StringConection)
        Dim PedaceriaCantidad As Double
        Dim PedaceriaSubTotal As Double
        Dim PedaceriaPrecio As Double
        Dim PedaceriaIva As Double
        Dim PedaceriaTotal As Double

        Try
            ' Clearing first keeps lines of a previously shown document from mixing with this one.
            Me.dgDetalle.RowCount = 0
            Try
                Using Comando As New SqlClient.SqlCommand
                    With Comando
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT PPMD.idProductoPedaceria,PP.idProducto,P.Producto,PP.Descripcion,PPMD.Cantidad,PPMD.PrecioFinal,PPMD.SubTotal,PPMD.IVA,PPMD.Total FROM ProductoPedaceriaMovimientoDetalle PPMD  with (NOLOCK) INNER JOIN ProductoPedaceriaMovimiento PPM  with (NOLOCK) On PPMD.idPedaceriaMovimiento = PPM.idPedaceriaMovimiento INNER JOIN ProductoPedaceria PP  with (NOLOCK) On PPMD.idProductoPedaceria = PP.idProductoPedaceria INNER JOIN Productos P  with (NOLOCK) ON P.idProducto = PP.idProducto WHERE PPMD.idPedaceriaMovimiento = @idPedMov"
                        .Parameters.AddWithValue("@idPedMov", idPedMov)

                        .Connection = Conection
                        .Connection.Open()
                        Using Dr As SqlClient.SqlDataReader = .ExecuteReader
                            Do While Dr.Read
                                PedaceriaCantidad = CType(Dr.Item("Cantidad"), Double)
                                PedaceriaPrecio = CType(Dr.Item("PrecioFinal"), Double)
                                PedaceriaIva = CType(Dr.Item("IVA"), Double)
                                PedaceriaSubTotal = CType(Dr.Item("SubTotal"), Double)
                                PedaceriaTotal = CType(Dr.Item("Total"), Double)

                                Me.dgDetalle.Rows.Add(Dr.Item("idProductoPedaceria"), Dr.Item("idProducto"), Dr.Item("Producto"), Dr.Item("Descripcion"), PedaceriaCantidad, PedaceriaPrecio, PedaceriaSubTotal, PedaceriaIva, PedaceriaTotal)
                            Loop
                            Dr.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If Conection.State = ConnectionState.Open Then
                    Conection.Close()
                End If
            End Try
        Finally
            If Not (Conection Is Nothing) Then
                CType(Conection, IDisposable).Dispose()
            End If
        End Try
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        LimpiaTodo()
        cbOperacion.Focus()
    End Sub

    ''' <summary>
    ''' Returns the form to a new, editable document: saving and cancelling are enabled, printing is
    ''' disabled, totals are zero, the date comes from the server, and there is no id, so the next
    ''' save creates a fresh header.
    ''' </summary>
    Public Sub LimpiaTodo()
        btnImprimir.Enabled = False
        btnGuardar.Enabled = True
        btnEliminar.Enabled = True
        txtidPedaceriaMovimiento.Text = ""
        txtFecha.Text = CType(fnFechaServidor(), String)
        txtNumero.Text = ""
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        cbOperacion.SelectedValue = 0
        lblEstatus.Text = "Activa"
        txtNumeroNotaVenta.Text = "0"
        lblEstatus.BackColor = Control.DefaultBackColor
        txtObservaciones.Text = ""
        txtSubTotal.Text = "0.00"
        txtTotalIVA.Text = "0.00"
        txtTotal.Text = "0.00"

        LimpiaCamposDetalle()
        ' Only entries 0 to 6 are ever filled by the lookups, so clearing up to 24 empties every
        ' used entry.
        For I As Integer = 0 To 24
            arrDatosProducto(I) = ""
        Next
        dgDetalle.RowCount = 0
        ' With the grid emptied, this writes zero in currency format into the three total boxes,
        ' replacing the plain "0.00" set above.
        Call ActualizaTotal()
    End Sub

    ''' <summary>
    ''' Clears only the line-entry fields and the current item, leaving dgDetalle and the header
    ''' untouched. It runs after each added line so the next item starts blank.
    ''' </summary>
    Private Sub LimpiaCamposDetalle()
        Me.txtIdentificador.Text = ""
        Me.lblNombreProducto.Text = ""
        txtCantidad.Text = "0"
        txtPrecio.Text = "0"
        txtIVA.Text = "0"
        For I As Integer = 0 To 24
            arrDatosProducto(I) = ""
        Next
    End Sub

    ''' <summary>
    ''' Key presses in the three total boxes are passed to NumConFrac for filtering.
    ''' </summary>
    Private Sub NumConFrac_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSubTotal.KeyPress, txtTotalIVA.KeyPress, txtTotal.KeyPress
        NumConFrac(sender, e)
    End Sub

    ''' <summary>
    ''' "/  /" is the text of an empty date mask and is left alone here; btnGuardar_Click rejects it
    ''' later. Any other text must be ten characters once spaces are removed and must parse with
    ''' CDate. On failure the error is shown and focus returns to the box.
    ''' </summary>
    Private Sub txtFecha_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFecha.Leave
        If Not txtFecha.Text.Trim = "/  /" Then
            Try
                If txtFecha.Text.Trim.Replace(" ", "").Length = 10 Then
                    ' The parsed value serves only as a check and is not stored.
                    Dim fechaCapturada As DateTime = CDate(txtFecha.Text)
                Else
                    ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                    txtFecha.Focus()
                    Exit Sub
                End If
            Catch ex As Exception
                ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                txtFecha.Focus()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Looks up a piece by its exact description for the current company. It returns a 26-slot
    ''' array laid out like arrDatosProducto.
    ''' </summary>
    Private Function fnDatosProducto(ByVal codProd As String) As String()
        Dim datosProd(25) As String
        Dim Conection As New SqlClient.SqlConnection(StringConection)
        Try
            For i As Integer = 0 To 24
                datosProd(i) = ""
            Next
            Try
                Using Comando As New SqlClient.SqlCommand
                    With Comando
                        .CommandType = CommandType.Text
                        ' Only products whose Estatus is 'A' or NULL are found.
                        .CommandText = "Select PP.idProductoPedaceria,PP.idProducto,P.Producto,PP.Descripcion, PP.Largo, PP.Ancho, isnull(PP.Existencia,0) as Existencia   FROM ProductoPedaceria PP, Productos P WHERE PP.idProducto = P.idproducto and PP.Descripcion = @CodProd And idEmpresa = @idEmp And  isNull(P.Estatus,'A') = 'A' "
                        .Parameters.AddWithValue("@codProd", codProd)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                        .Connection = Conection
                        .Connection.Open()
                        Using Dr As SqlClient.SqlDataReader = .ExecuteReader
                            ' Only the first matching row is read; HasRows tells whether the query
                            ' found any row at all.
                            Dr.Read()
                            If Dr.HasRows Then
                                datosProd(0) = CType(Dr.Item("idProductoPedaceria"), String)
                                datosProd(1) = CType(Dr.Item("idProducto"), String)
                                datosProd(2) = CType(Dr.Item("Producto"), String)
                                datosProd(3) = CType(Dr.Item("Descripcion"), String)
                                datosProd(4) = CType(Dr.Item("Largo"), String)
                                datosProd(5) = CType(Dr.Item("Ancho"), String)
                                datosProd(6) = CType(Dr.Item("Existencia"), String)
                                ' Side effects on the entry fields: the company IVA rate goes into
                                ' txtIVA and the price resets to 0.00. A price must therefore be
                                ' typed before ValidaCamposDetalle accepts the line.
                                txtIVA.Text = DatosEmpresaImpuestos.IVA
                                lblNombreProducto.Text = datosProd(3)
                                txtPrecio.Text = "0.00"
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If Conection.State = ConnectionState.Open Then
                    Conection.Close()
                End If
            End Try
        Finally
            If Not (Conection Is Nothing) Then
                CType(Conection, IDisposable).Dispose()
            End If
        End Try
        ' When nothing matches, or the query fails, entries 0 to 24 are all "", which callers read
        ' as no item.
        Return datosProd
    End Function

    ''' <summary>
    ''' Same lookup keyed by idProductoPedaceria, used when a row is picked in dgPedaceria; this
    ''' query has no company filter. It fills the same seven entries and sets the same entry fields.
    ''' </summary>
    Private Function fnDatosProducto(ByVal idProd As Integer) As String()
        Dim datosProd(25) As String
        Dim Conection As New SqlClient.SqlConnection(StringConection)
        Try
            For i As Integer = 0 To 24
                datosProd(i) = ""
            Next
            Try
                Using Comando As New SqlClient.SqlCommand
                    With Comando
                        .CommandType = CommandType.Text
                        .CommandText = "Select PP.idProductoPedaceria,PP.idProducto,P.Producto,PP.Descripcion, PP.Largo, PP.Ancho, isnull(PP.Existencia,0) as Existencia   FROM ProductoPedaceria PP, Productos P WHERE PP.idProducto = P.idproducto and PP.idProductoPedaceria = @idProd  and isNull(P.Estatus,'A') = 'A' "
                        .Parameters.AddWithValue("@idProd", idProd)
                        .Connection = Conection
                        .Connection.Open()
                        Using Dr As SqlClient.SqlDataReader = .ExecuteReader
                            Dr.Read()
                            If Dr.HasRows Then
                                datosProd(0) = CType(Dr.Item("idProductoPedaceria"), String)
                                datosProd(1) = CType(Dr.Item("idProducto"), String)
                                datosProd(2) = CType(Dr.Item("Producto"), String)
                                datosProd(3) = CType(Dr.Item("Descripcion"), String)
                                datosProd(4) = CType(Dr.Item("Largo"), String)
                                datosProd(5) = CType(Dr.Item("Ancho"), String)
                                datosProd(6) = CType(Dr.Item("Existencia"), String)
                                txtIVA.Text = DatosEmpresaImpuestos.IVA
                                lblNombreProducto.Text = datosProd(3)
                                txtPrecio.Text = "0.00"
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If Conection.State = ConnectionState.Open Then
                    Conection.Close()
                End If
            End Try
        Finally
            If Not (Conection Is Nothing) Then
                CType(Conection, IDisposable).Dispose()
            End If
        End Try
        Return datosProd
    End Function

    Private Sub txtIdentificador_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar = Convert.ToChar(13) Then
            ' Passing the box's text selects the String overload, so the match is on the exact
            ' description.
            arrDatosProducto = fnDatosProducto(txtIdentificador.Text)
            ' Focus moves to the quantity only when an item was found.
            If Not arrDatosProducto(0) = "" Then
                txtCantidad.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when an item is loaded and both quantity and price are given.
    ''' btnAgregar_Click adds the line only on True.
    ''' </summary>
    Private Function ValidaCamposDetalle() As Boolean
        ' The quantity check compares text. The price is compared as a number, so "0.00", which
        ' fnDatosProducto writes into txtPrecio, is treated as zero here.
        If arrDatosProducto(0) = "" OrElse String.IsNullOrEmpty(txtCantidad.Text) OrElse txtCantidad.Text = "0" OrElse String.IsNullOrEmpty(txtPrecio.Text) OrElse CDbl(txtPrecio.Text) = 0 Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Sums the SubTotal, IVA and Total columns over every grid row and writes them with the "c"
    ''' currency format of the current culture. Because the boxes then hold a currency symbol and
    ''' group separators, GuardarPedaceria strips "$" and "," before passing them to the database.
    ''' Example: lines with totals 34.80 and 11.60 give 46.40 in txtTotal.
    ''' </summary>
    Private Sub ActualizaTotal()
        Dim precio As Double = 0
        Dim IVA As Double = 0
        Dim SubTotal As Double = 0

        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            SubTotal += CDbl(dgDetalle.Rows(i).Cells("clSubTotal").Value)
            IVA += CDbl(dgDetalle.Rows(i).Cells("clIVA").Value)
            precio += CDbl(dgDetalle.Rows(i).Cells("clTotal").Value)
        Next

        txtSubTotal.Text = Format(SubTotal, "c")
        txtTotalIVA.Text = Format(IVA, "c")
        txtTotal.Text = Format(precio, "c")
    End Sub

    ''' <summary>
    ''' Adds the captured item as a grid line. A disabled btnGuardar marks a document that was saved
    ''' or reached through a search, and such a document may not change.
    ''' </summary>
    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        If Not btnGuardar.Enabled Then
            ShowErrorMessage("Esta factura ya está cerrada.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' Empty boxes become "0" so that the CDbl conversions below have a number to read.
        If String.IsNullOrEmpty(txtCantidad.Text) Then txtCantidad.Text = "0"
        If String.IsNullOrEmpty(txtPrecio.Text) Then txtPrecio.Text = "0"
        If CDbl(txtCantidad.Text) = 0 Then
            ShowErrorMessage("El valor de cantidad no puede ser ceros", DatosEmpresa.Nombre)
            Exit Sub
        End If

        If ValidaCamposDetalle() Then
            Dim Cantidad As Double
            Dim IVA As Double
            Dim precio As Double
            Dim PSinIVA As Double
            Dim PconIVA As Double

            Cantidad = CType(txtCantidad.Text, Double)
            precio = CType(txtPrecio.Text, Double)

            ' The typed price includes IVA. Worked example: quantity 3, price 11.60 and IVA 16
            ' give PconIVA 34.80, then PSinIVA = 34.80 / 1.16 = 30.00 and IVA 4.80. The total is
            ' rounded to cents and the net to six places. IVA is taken as the difference, so net
            ' and IVA add back to the rounded total.
            PconIVA = Math.Round(Cantidad * precio, 2)
            PSinIVA = Math.Round(PconIVA / (1 + CType(txtIVA.Text, Double) / 100), 6)
            IVA = PconIVA - PSinIVA

            ' The order must match the grid columns: piece id, product id, product, description,
            ' quantity, price, subtotal, IVA, total. BuscarDetalles adds rows in the same order.
            dgDetalle.Rows.Add(arrDatosProducto(0), arrDatosProducto(1), arrDatosProducto(2), arrDatosProducto(3), Cantidad, precio, PSinIVA, IVA, PconIVA)
            LimpiaCamposDetalle()
            Call ActualizaTotal()
            txtIdentificador.Focus()
        Else
            ShowErrorMessage("Información incompleta en los datos del producto.", DatosEmpresa.Nombre)
        End If
    End Sub

    ''' <summary>
    ''' Shared by the quantity, IVA and price boxes. Keys are first filtered by NumConFracTextBox;
    ''' then Enter adds the line through btnAgregar_Click, so a whole line can be entered from the
    ''' keyboard.
    ''' </summary>
    Private Sub txtCantidad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCantidad.KeyPress, txtIVA.KeyPress, txtPrecio.KeyPress
        NumConFracTextBox(CType(sender, TextBox), e)
        If e.KeyChar = Convert.ToChar(13) Then 'Si se oprimio la tecla ENTER 
            Me.btnAgregar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Removes a line when its Eliminar cell is clicked, unless the document is closed, and then
    ''' refreshes the totals.
    ''' </summary>
    Private Sub dgDetalle_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        If dgDetalle.Columns(e.ColumnIndex).Name = "Eliminar" Then
            If Not btnGuardar.Enabled Then
                ShowErrorMessage("Esta factura ya está cerrada.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            dgDetalle.Rows.RemoveAt(e.RowIndex)
            Call ActualizaTotal()
        End If
    End Sub

    ''' <summary>
    ''' Cancels the loaded document in one transaction: it marks the header Estatus 'C', then
    ''' reverses each grid line's stock change. The reversal uses the lines now in dgDetalle and the
    ''' operation now selected in cbOperacion, so both must still be those of the saved document.
    ''' </summary>
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        If txtidPedaceriaMovimiento.Text = "" Then
            ShowErrorMessage("Debe seleccionar un documento.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        If MessageBox.Show("¿Seguro desea cancelar esta " & cbOperacion.Text & "?", "Cancelar documento", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim Conection As New SqlClient.SqlConnection(StringConection)
            Try
                Conection.Open()
                Dim Command As SqlClient.SqlCommand = Conection.CreateCommand
                Try
                    Dim Tran As SqlClient.SqlTransaction = Conection.BeginTransaction

                    Dim Sql As String = ""
                    Dim StrFecha As String = ""

                    Command.Connection = Conection
                    Command.Transaction = Tran

                    Try
                        With Command
                            .CommandType = CommandType.Text
                            .CommandText = "UPDATE ProductoPedaceriaMovimiento Set Estatus = 'C' Where idPedaceriaMovimiento = @idPedMov"
                            .Parameters.AddWithValue("@idPedMov", txtidPedaceriaMovimiento.Text)
                            .ExecuteNonQuery()
                        End With

                        Dim idProducto As Integer
                        Dim Cantidad As Double
                        For i As Integer = 0 To dgDetalle.Rows.Count - 1
                            idProducto = CType(dgDetalle.Rows(i).Cells("clidProductoPedaceria").Value, Integer)
                            Cantidad = CType(dgDetalle.Rows(i).Cells("clCantidad").Value, Double)

                            ' The command is reused across rows. The previous statement's
                            ' parameters are cleared so each UPDATE carries exactly its own three
                            ' values.
                            Command.Parameters.Clear()
                            Command.CommandText = "UPDATE ProductoPedaceria SET Existencia = isnull(Existencia,0) + (@Cantidad *@Operacion) WHERE idProductoPedaceria = @idProductoPedaceria"
                            Command.Parameters.AddWithValue("@Cantidad", Cantidad)
                            ' The negated operation value undoes the save. Example: a line of 5
                            ' saved with an operation value of 1 added 5 to Existencia; here 5 *
                            ' -1 takes it back out.
                            Command.Parameters.AddWithValue("@Operacion", cbOperacion.SelectedValue * -1)
                            Command.Parameters.AddWithValue("@idProductoPedaceria", idProducto)
                            Command.ExecuteNonQuery()
                        Next
                        ' The label, colour and button change only after the commit succeeds.
                        Tran.Commit()
                        lblEstatus.Text = "Cancelada"
                        lblEstatus.BackColor = Color.Red
                        btnEliminar.Enabled = False
                    Catch ex As Exception
                        ' On failure the label, colour and button keep their previous state. The
                        ' error message is shown.
                        Tran.Rollback()
                        ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                    Finally
                        If Conection.State = ConnectionState.Open Then
                            Conection.Close()
                        End If
                    End Try
                Finally
                    If Not (Command Is Nothing) Then
                        CType(Command, IDisposable).Dispose()
                    End If
                End Try
            Finally
                If Not (Conection Is Nothing) Then
                    CType(Conection, IDisposable).Dispose()
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Disabling btnGuardar before the search dialog opens makes btnAgregar_Click and the grid's
    ''' delete guard treat whatever document is shown afterwards as closed. LimpiaTodo enables it
    ''' again.
    ''' </summary>
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        btnGuardar.Enabled = False
        Dim f As New frmBuscarPedaceriaMovimiento
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
        f.Dispose()
        f = Nothing
        GC.Collect()
    End Sub

    ''' <summary>
    ''' Saves only when a date was typed and the grid has at least one line. On success printing is
    ''' enabled and saving disabled, which also locks the lines against changes.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        If txtFecha.Text.Trim = "/  /" Then
            ShowErrorMessage("Capture la fecha.", DatosEmpresa.Nombre)
            txtFecha.Focus()
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        If dgDetalle.RowCount > 0 Then
            If GuardarPedaceria() Then
                ShowMessage(cbOperacion.Text & " guardada correctamente.", DatosEmpresa.Nombre)
                btnImprimir.Enabled = True
                btnGuardar.Enabled = False
                btnEliminar.Enabled = True
            Else
                ShowErrorMessage("Error al guardar la " & cbOperacion.Text, DatosEmpresa.Nombre)
            End If
        Else
            ShowErrorMessage("Información incompleta en los datos de la " & cbOperacion.Text, DatosEmpresa.Nombre)
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' The next folio is the highest Numero plus one, taken over all rows with no company filter.
    ''' An empty table gives 0 + 1 = 1, and a highest Numero of 41 gives 42. If the query fails,
    ''' Valor keeps its default 0 and that value is returned.
    ''' </summary>
    Private Function fnTraerFolioPedaceria() As Integer
        Dim Valor As Integer

        Dim Conection As New SqlClient.SqlConnection(StringConection)
        Try
            Try
                Using Comando As New SqlClient.SqlCommand
                    With Comando
                        .CommandType = CommandType.Text
                        .CommandText = "Select isnull(MAX(Numero),0) as Numero From ProductoPedaceriaMovimiento"
                        .Connection = Conection
                        .Connection.Open()
                        Using Dr As SqlClient.SqlDataReader = .ExecuteReader
                            Dr.Read()
                            If Dr.HasRows Then
                                Valor = CType(Dr.Item("Numero") + 1, Integer)
                                ' Returning inside the Try still runs both Finally blocks, so the
                                ' connection is closed and disposed.
                                Return Valor
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If Conection.State = ConnectionState.Open Then
                    Conection.Close()
                End If
            End Try
        Finally
            If Not (Conection Is Nothing) Then
                CType(Conection, IDisposable).Dispose()
            End If
        End Try
        Return Valor
    End Function

    ''' <summary>
    ''' Writes the whole document and returns True only when the transaction committed. The folio is
    ''' fetched into txtNumero before the transaction opens. The header, the detail inserts and the
    ''' stock updates then share one connection, command and transaction, so a failure after the
    ''' header rolls all of them back.
    ''' </summary>
    Public Function GuardarPedaceria() As Boolean
        txtNumero.Text = CType(fnTraerFolioPedaceria(), String)
        Dim Guardado As Boolean = False
        Dim IdPedaceriaMovimiento As Integer = 0

        Dim Conection As New SqlClient.SqlConnection(StringConection)
        Try
            Conection.Open()
            Dim Command As SqlClient.SqlCommand = Conection.CreateCommand
            Try
                Dim sqlInserta As String = ""
                Dim sqlActualiza As String = ""
                Dim Tran As SqlClient.SqlTransaction
                Tran = Conection.BeginTransaction
                Command.Connection = Conection
                Command.Transaction = Tran
                Dim StrFecha As String
                Dim Hora As String = Now.ToString("HH:mm:ss")
                ' The form's date text is joined with the current local time as date + "T" +
                ' HH:mm:ss, then converted by FechaISOconHora for the @Fecha parameter.
                StrFecha = txtFecha.Text + "T" + Hora


                'Grabar los datos del movimiento
                With Command
                    .CommandType = CommandType.StoredProcedure
                    ' A timeout of 0 lets the stored procedure run without a time limit.
                    .CommandTimeout = 0
                    .CommandText = "SPInsertPedaceriaMovimiento"
                    .Parameters.AddWithValue("@Operacion", cbOperacion.SelectedValue)
                    .Parameters.AddWithValue("@Numero", txtNumero.Text)
                    .Parameters.AddWithValue("@NumeroNotaVenta", txtNumeroNotaVenta.Text)
                    .Parameters.AddWithValue("@Fecha", ModuleGenerales.FechaISOconHora(StrFecha))
                    .Parameters.AddWithValue("@Observaciones", txtObservaciones.Text)
                    ' Totals are sent as plain numbers, so the currency symbol and the group
                    ' commas added by ActualizaTotal are removed.
                    .Parameters.AddWithValue("@SubTotal", txtSubTotal.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@IVA", txtTotalIVA.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@Total", txtTotal.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@Estatus", "A")
                    .Parameters.AddWithValue("@idUsuario", idUsuario)
                    ' The stored procedure returns the new header id through this output
                    ' parameter. It becomes the foreign key of every detail INSERT and is kept in
                    ' txtidPedaceriaMovimiento for cancelling and printing.
                    Dim parametro_idPedaceriaMovimiento As New SqlClient.SqlParameter("@idPedaceriaMovimiento", SqlDbType.Int)
                    parametro_idPedaceriaMovimiento.Direction = ParameterDirection.Output
                    Command.Parameters.Add(parametro_idPedaceriaMovimiento)
                    Command.ExecuteNonQuery()
                    IdPedaceriaMovimiento = CType(Command.Parameters("@idPedaceriaMovimiento").Value.ToString(), Integer)
                    txtidPedaceriaMovimiento.Text = CType(IdPedaceriaMovimiento, String)
                End With

                ' GuardarDetalle only builds the statements from the grid; they run below, inside
                ' the transaction.
                Dim arrInserta As ArrayList = GuardarDetalle(IdPedaceriaMovimiento) 'Inserta el detalle

                Command.CommandType = CommandType.Text
                Try
                    Dim miInserta As Object

                    For Each miInserta In arrInserta
                        'Graba el detalle
                        sqlInserta = miInserta.ToString
                        Command.CommandText = sqlInserta.ToString
                        Command.ExecuteNonQuery()
                    Next

                    Dim idProducto As Integer
                    Dim Cantidad As Double
                    For i As Integer = 0 To dgDetalle.Rows.Count - 1
                        idProducto = CType(dgDetalle.Rows(i).Cells("clidProductoPedaceria").Value, Integer)
                        Cantidad = CType(dgDetalle.Rows(i).Cells("clCantidad").Value, Double)

                        ' Clears the stored procedure's parameters, and later the previous row's,
                        ' because the command is shared.
                        Command.Parameters.Clear()
                        Command.CommandText = "UPDATE ProductoPedaceria SET Existencia = isnull(Existencia,0) + (@Cantidad *@Operacion) WHERE idProductoPedaceria = @idProductoPedaceria"
                        Command.Parameters.AddWithValue("@Cantidad", Cantidad)
                        ' Existencia changes by quantity times the selected operation value, so
                        ' the sign of the operation decides whether stock rises or falls.
                        ' btnEliminar_Click applies the opposite sign.
                        Command.Parameters.AddWithValue("@Operacion", cbOperacion.SelectedValue)
                        Command.Parameters.AddWithValue("@idProductoPedaceria", idProducto)
                        Command.ExecuteNonQuery()
                    Next

                    Tran.Commit()
                    Guardado = True
                Catch ex As Exception
                    ' The exception text is shown here and a generic error box from the Finally.
                    ' Because False is returned, btnGuardar_Click then shows its own error as
                    ' well.
                    MessageBox.Show(ex.Message)
                    Tran.Rollback()
                Finally
                    If Not Guardado Then
                        MsgBox("Error en el proceso", MsgBoxStyle.OkOnly)
                    End If
                    If Conection.State = ConnectionState.Open Then
                        Conection.Close()
                    End If
                End Try
            Finally
                If Not (Command Is Nothing) Then
                    CType(Command, IDisposable).Dispose()
                End If
            End Try
        Finally
            If Not (Conection Is Nothing) Then
                CType(Conection, IDisposable).Dispose()
            End If
        End Try

        Return Guardado

    End Function

    Private Function ActualizaExistencias(ByVal Operacion As Integer) As ArrayList
        Dim Sql As String = ""

        Dim list As New ArrayList
        Dim idProducto As Integer
        Dim Cantidad As String
        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            idProducto = CType(dgDetalle.Rows(i).Cells("clidProductoPedaceria").Value, Integer)
            Cantidad = CType(dgDetalle.Rows(i).Cells("clCantidad").Value, String)
            Sql = "UPDATE ProductoPedaceria SET Existencia = isnull(Existencia,0) + (@Cantidad *@Operacion)"
            list.Add(Sql)
        Next
        Return list
    End Function

    ''' <summary>
    ''' Builds one INSERT text per grid row for ProductoPedaceriaMovimientoDetalle from the cell
    ''' values read as strings. Commas and "$" are removed so that currency-formatted values become
    ''' plain numbers. The list keeps row order and GuardarPedaceria executes it.
    ''' </summary>
    Private Function GuardarDetalle(ByVal idPedMov As Integer) As ArrayList
        Dim Sql As String = ""
        Dim list As New ArrayList
        Dim idProducto As Integer
        Dim Cantidad As String
        Dim Precio As String
        Dim Total As String
        Dim Iva As String
        Dim Subtotal As String
        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            idProducto = CType(dgDetalle.Rows(i).Cells("clidProductoPedaceria").Value, Integer)
            Cantidad = CType(dgDetalle.Rows(i).Cells("clCantidad").Value, String)
            Precio = CType(dgDetalle.Rows(i).Cells("clPrecioInicial").Value, String)
            Total = CType(dgDetalle.Rows(i).Cells("clTotal").Value, String)
            Iva = CType(dgDetalle.Rows(i).Cells("clIVA").Value, String)
            Subtotal = CType(dgDetalle.Rows(i).Cells("clSubTotal").Value, String)
            Sql = "INSERT INTO ProductoPedaceriaMovimientoDetalle (idPedaceriaMovimiento,idProductoPedaceria,Cantidad,PrecioFinal,SubTotal,IVA,Total) " & _
                  " VALUES (" & idPedMov & "," & idProducto & "," & Cantidad.Replace(",", "") & "," & Precio.Replace(",", "").Replace("$", "") & "," & Subtotal.Replace(",", "").Replace("$", "") & "," & Iva.Replace(",", "").Replace("$", "") & "," & Total.Replace(",", "").Replace("$", "") & ");"
            list.Add(Sql)
        Next
        Return list
    End Function

    ''' <summary>
    ''' Turns text laid out as year-month-day, with separators at positions 4 and 7, into
    ''' day/month/year. Characters 0–3 are the year, 5–6 the month and 8–9 the day. Text shorter
    ''' than ten characters makes Substring throw.
    ''' </summary>
    Private Function fnFecha(ByVal vfecha As String) As String
        Dim Anio As String
        Dim mes As String
        Dim dia As String
        Dim Fecha As String
        Anio = vfecha.Substring(0, 4)
        mes = vfecha.Substring(5, 2)
        dia = vfecha.Substring(8, 2)
        Fecha = dia & "/" & mes & "/" & Anio
        Return Fecha
    End Function

    ''' <summary>
    ''' Entering the box reopens the lookup grid when the text already exceeds the configured
    ''' length.
    ''' </summary>
    Private Sub txtIdentificador_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIdentificador.Enter
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgPedaceria.Visible = True
            Call BuscarPedaceria()
        Else
            dgPedaceria.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Searches on every change once the text is longer than CantidadCaracteresBusqueda; with a
    ''' setting of 2 the search starts at the third character. Shorter text hides the grid.
    ''' </summary>
    Private Sub txtIdentificador_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIdentificador.TextChanged
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgPedaceria.Visible = True
            Call BuscarPedaceria()
        Else
            dgPedaceria.Visible = False
        End If

    End Sub


    ''' <summary>
    ''' Fills dgPedaceria with the pieces of active products of the current company, filtered by the
    ''' typed text.
    ''' </summary>
    Private Sub BuscarPedaceria()
        Dim Conection As New SqlClient.SqlConnection(StringConection)
        Try
            btnBuscar.Cursor = Cursors.WaitCursor
            Dim w_sql As New System.Text.StringBuilder
            With w_sql
                .Append("SELECT PP.idProductoPedaceria ")
                .Append(",PP.idProducto ")
                .Append(",P.Producto ")
                .Append(",PP.Descripcion as Pedaceria ")
                .Append(",PP.Largo ")
                .Append(",PP.Ancho ")
                .Append(",PP.Existencia as Existencia ")
                .Append("FROM ProductoPedaceria PP, Productos P ")
                .Append("WHERE PP.idProducto = P.idProducto ")
                ' The company id is appended to the SQL text as it stands.
                .Append("And  isNull(P.Estatus,'A') = 'A' and  P.idEmpresa =")
                .Append(DatosEmpresa.idEmpresa)

                If txtIdentificador.Text.Trim.Length > 0 Then
                    ' The text is matched anywhere inside identificador, Producto, Descripcion,
                    ' CodigoDeBarras or Modelo. Single quotes are doubled so the text stays inside
                    ' each quoted literal.
                    .Append(" and (P.identificador like '%")
                    .Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    .Append(" Or  P.Producto like '%")
                    .Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    .Append(" Or  PP.Descripcion like '%")
                    .Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    .Append(" Or  P.CodigoDeBarras like '%")
                    .Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    .Append(" Or  P.Modelo like '%")
                    .Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%') ")
                End If
                .Append(" ORDER BY PP.Descripcion")
                ' The column names set here, including the Pedaceria alias, are also read by the
                ' grid's click and Leave handlers.
                dgPedaceria.DataSource = LoadDataSet(.ToString, Conection)
                dgPedaceria.Columns("idProducto").Visible = False
                dgPedaceria.Columns("idProductoPedaceria").Visible = False
                dgPedaceria.Columns("Existencia").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgPedaceria.Columns("Producto").Width = 250
                dgPedaceria.Columns("Pedaceria").Width = 250
                dgPedaceria.ClearSelection()
            End With
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            btnBuscar.Cursor = Cursors.Hand
            If Not (Conection Is Nothing) Then
                CType(Conection, IDisposable).Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Picking a row copies its description into txtIdentificador and loads the item by id into
    ''' arrDatosProducto. Writing the text raises TextChanged, which runs the search again.
    ''' </summary>
    Private Sub dgProductos_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgPedaceria.CellContentClick
        Dim IdProd As Integer
        Dim IdPedaceria As Integer
        Try
            IdProd = e.RowIndex
            IdPedaceria = CType(sender.Rows(IdProd).Cells("idProductoPedaceria").Value, Integer)
            If IdProd >= 0 Then
                txtIdentificador.Text = CType(sender.Rows(IdProd).Cells("Pedaceria").Value, String)
                arrDatosProducto = fnDatosProducto(IdPedaceria)
            End If
        Catch ex As Exception
            ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        txtCantidad.Focus()
    End Sub

    ''' <summary>
    ''' Selects the first row on entry so keyboard users start with a current row.
    ''' </summary>
    Private Sub dgProductos_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgPedaceria.Enter
        If dgPedaceria.RowCount > 0 Then
            dgPedaceria.Rows(0).Selected = True
            dgPedaceria.CurrentCell = dgPedaceria.Rows(0).Cells(2)
        End If
    End Sub

    ''' <summary>
    ''' Marking Enter handled keeps the grid from moving to the next row, so KeyUp acts on the row
    ''' the user chose.
    ''' </summary>
    Private Sub dgProductos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgPedaceria.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Moving focus to the quantity makes the grid lose focus, and dgProductos_Leave then loads the
    ''' selected row.
    ''' </summary>
    Private Sub dgProductos_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgPedaceria.KeyUp
        If e.KeyCode = Keys.Enter Then
            txtCantidad.Focus()
        End If
    End Sub

    ''' <summary>
    ''' On leaving, the selected row's item becomes the current item and the grid is hidden;
    ''' txtCantidad_Enter also hides it.
    ''' </summary>
    Private Sub dgProductos_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgPedaceria.Leave
        If dgPedaceria.RowCount > 0 Then
            If dgPedaceria.SelectedCells.Count > 0 Then
                Dim IdProd As Integer
                Dim IdPedaceria As Integer
                Try
                    IdProd = dgPedaceria.SelectedCells(2).RowIndex
                    IdPedaceria = CType(dgPedaceria.Rows(IdProd).Cells("idProductoPedaceria").Value, Integer)
                    If IdProd >= 0 Then
                        txtIdentificador.Text = CType(dgPedaceria.Rows(IdProd).Cells("Pedaceria").Value, String)
                        arrDatosProducto = fnDatosProducto(IdPedaceria)
                    End If
                Catch ex As Exception
                    ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
                End Try
            End If
        End If
        dgPedaceria.Visible = False
    End Sub

    Private Sub txtCantidad_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCantidad.Enter
        dgPedaceria.Visible = False
    End Sub

    ''' <summary>
    ''' Prints only a document that has an id in txtidPedaceriaMovimiento, which is set by a save
    ''' and used by the print form.
    ''' </summary>
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        If Not String.IsNullOrEmpty(txtidPedaceriaMovimiento.Text) Then
            Dim f As New frmImprimirPedaceriaMovimiento(CType(txtidPedaceriaMovimiento.Text, Integer))
            f.StartPosition = FormStartPosition.CenterScreen
            f.ShowDialog()
            f.Dispose()
            f = Nothing
            GC.Collect()
        Else
            ShowErrorMessage("Debe seleccionar una operación.", DatosEmpresa.Nombre)
            Exit Sub
        End If
    End Sub
#End Region

End Class
