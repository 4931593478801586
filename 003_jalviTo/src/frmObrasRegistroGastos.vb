' Captures one expense record for a given obra and client: a header (document type, responsible
' and other employee, money origin, folio, date, observations) plus a grid of expense lines, each
' tied to a product. Typing or picking a product identifier fills arrDatosProducto and the amount
' box, and Agregar turns that into a dgDetalle row. Every grid change recomputes the currency
' total and its amount in words. Saving either inserts a new header through SPInsertObrasGasto or
' updates the existing one, then rewrites every grid row through InsertDetalleSQL in one
' transaction; txtidGastoObra being empty or not decides which path runs. The Buscando flag mutes
' change tracking and live product search while a record is loaded, and HuboCambios drives the
' unsaved-changes prompt on close.
Imports System.Text
Imports System.Data.SqlClient
Imports Telerik.WinControls
Imports ClassDatos


Public Class frmObrasRegistroGastos
    ''' <summary>
    ''' Obra and client ids received in the constructor; they are sent with every new header and
    ''' passed on to the search form so it can look only within this obra.
    ''' </summary>
    Dim ld_idObra As String
    Dim ld_idCliente As String
    ''' <summary>
    ''' Set by text edits in observations and the identifier box; cleared after a successful save or
    ''' a full reset. btnCerrar_Click asks before closing while it is True.
    ''' </summary>
    Public HuboCambios As Boolean
    ''' <summary>
    ''' True while the search dialog is open, so that controls filled by a loaded record neither
    ''' mark HuboCambios nor fire the live product search.
    ''' </summary>
    Dim Buscando As Boolean = False
    ''' <summary>
    ''' Holds the product currently picked for the next detail line, 21 slots (0 to 20). Slot 0 is
    ''' idProducto, 2 Identificador, 3 Producto, 4 Precio, 5 Familia, 8 Modelo; the rest stay empty.
    ''' An empty slot 0 means no product is picked.
    ''' </summary>
    Public arrDatosProducto(20) As String
    Sub New(ByVal vidObra As String, ByVal vidCliente As String)
        ' The rounded Telerik shape is assigned before InitializeComponent, and the ids are stored
        ' before the form loads, so later handlers can rely on them.
        Shape = New RoundRectShape(12)
        ld_idObra = vidObra
        ld_idCliente = vidCliente
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Looks up an active product of the current company whose barcode or identifier equals
    ''' codProd, and returns it in the arrDatosProducto layout. As a side effect it shows the
    ''' product name and puts its price in txtImporte. If nothing matches, or any error occurs, the
    ''' error is swallowed and every slot that was not filled stays "".
    ''' </summary>
    Private Function fnDatosProducto(ByVal codProd As String) As String()
        Dim mReturn(20) As String
        Using Sql_Conn As New SqlClient.SqlConnection(StringConection)

            Try

                ' Pre-filling all 21 slots with "" makes a failed lookup leave slot 0 empty, which
                ' ValidaCamposDetalle treats as "no concept selected".
                For Contador As Integer = 0 To 20
                    mReturn(Contador) = ""
                Next

                Using DbCommand As New SqlClient.SqlCommand
                    With DbCommand
                        .CommandType = CommandType.Text
                        .CommandText = "Select idProducto,Identificador,Producto,Precio,TP.Descripcion as Familia, isnull(Modelo,'') as Modelo FROM Productos P Inner join TipoProducto TP On TP.idTipoProducto = P.idTipoProducto WHERE (CodigoDeBarras = @CodProd or Identificador = @CodProd) And P.idEmpresa = @idEmp  and isNull(P.Estatus,'A') = 'A' "
                        .Parameters.AddWithValue("@codProd", codProd)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                        .Connection = Sql_Conn
                        .Connection.Open()
                        Using Sql_Reader As SqlClient.SqlDataReader = .ExecuteReader
                            With Sql_Reader
                                ' Only the first matching row is used; if a barcode and an
                                ' identifier match different products, which one comes first
                                ' depends on the database.
                                .Read()
                                If .HasRows Then
                                    mReturn(0) = Sql_Reader.Item("idProducto")
                                    mReturn(1) = ""
                                    mReturn(2) = Sql_Reader.Item("Identificador")
                                    mReturn(3) = Sql_Reader.Item("Producto")
                                    mReturn(4) = Sql_Reader.Item("Precio")
                                    mReturn(5) = Sql_Reader.Item("Familia")
                                    mReturn(6) = ""
                                    mReturn(7) = ""
                                    mReturn(8) = Sql_Reader.Item("Modelo")

                                    lblNombreProducto.Text = mReturn(3)
                                    Dim dblprec As Double
                                    dblprec = 0
                                    ' Precio arrives as a string in slot 4 and goes back to Double
                                    ' before being shown. For example, a Precio of 125.5 puts
                                    ' "125.5" in txtImporte, using the current culture's decimal
                                    ' separator.
                                    dblprec = CType(mReturn(4), Double)
                                    txtImporte.Text = dblprec
                                End If
                            End With
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If Sql_Conn.State = ConnectionState.Open Then
                    Sql_Conn.Close()
                End If
            End Try
        End Using

        Return mReturn
    End Function
    ''' <summary>
    ''' Same result layout and side effects as the string overload, but it matches on idProducto
    ''' alone, with no company filter. Grid selections call it, because they already hold the
    ''' product id; typed text calls the string overload.
    ''' </summary>
    Private Function fnDatosProducto(ByVal idProd As Integer) As String()
        Dim mReturn(20) As String
        Using Sql_Conn As New SqlClient.SqlConnection(StringConection)

            Try

                For Contador As Integer = 0 To 20
                    mReturn(Contador) = ""
                Next

                Using DbCommand As New SqlClient.SqlCommand
                    With DbCommand
                        .CommandType = CommandType.Text
                        .CommandText = "Select idProducto,Identificador,Producto,Precio,TP.Descripcion as Familia, isnull(Modelo,'') as Modelo FROM Productos P Inner join TipoProducto TP On TP.idTipoProducto = P.idTipoProducto WHERE idProducto = @idProd  and isNull(P.Estatus,'A') = 'A' "
                        .Parameters.AddWithValue("@idProd", idProd)
                        .Connection = Sql_Conn
                        .Connection.Open()
                        Using Sql_Reader As SqlClient.SqlDataReader = .ExecuteReader
                            With Sql_Reader
                                .Read()
                                If .HasRows Then
                                    mReturn(0) = Sql_Reader.Item("idProducto")
                                    mReturn(1) = ""
                                    mReturn(2) = Sql_Reader.Item("Identificador")
                                    mReturn(3) = Sql_Reader.Item("Producto")
                                    mReturn(4) = Sql_Reader.Item("Precio")
                                    mReturn(5) = Sql_Reader.Item("Familia")
                                    mReturn(6) = ""
                                    mReturn(7) = ""
                                    mReturn(8) = Sql_Reader.Item("Modelo")

                                    lblNombreProducto.Text = mReturn(3)
                                    Dim dblprec As Double
                                    dblprec = 0
                                    dblprec = CType(mReturn(4), Double)
                                    txtImporte.Text = dblprec
                                End If
                            End With
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If Sql_Conn.State = ConnectionState.Open Then
                    Sql_Conn.Close()
                End If
            End Try
        End Using

        Return mReturn
    End Function

    ''' <summary>
    ''' Resets the form to a blank new expense. The id box is emptied so the next save inserts
    ''' rather than updates, the detail grid and picked product are cleared, and the total is
    ''' recomputed to zero. HuboCambios is cleared last, because clearing text boxes above fires the
    ''' TextChanged handlers that set it.
    ''' </summary>
    Public Sub LimpiaTodo()
        Buscando = False
        btnGuardar.Enabled = True
        btnEliminar.Enabled = False
        dgProductos.Visible = False
        txtidGastoObra.Text = ""
        dtpFecha.Value = Now
        lblEstatus.Text = "Activa"
        lblEstatus.BackColor = Me.BackColor
        lblEstatus.ForeColor = Color.Black
        txtFolio.Text = ""
        txtObservaciones.Text = ""
        PanelDetalle.Enabled = True

        LimpiaCamposDetalle()

        For Contador As Integer = 0 To 20
            arrDatosProducto(Contador) = ""
        Next

        ' Zero is the "nothing selected" value that ValidaCamposEncabezado, btnGuardar_Click and
        ' btnLimpiar_Click test for.
        cbEmpleadoResponsable.SelectedValue = 0
        cbEmpleado.SelectedValue = 0
        dgDetalle.RowCount = 0
        ActualizaTotal()

        HuboCambios = False
    End Sub
    ''' <summary>
    ''' The header counts as complete once a responsible employee is chosen; the other combos are
    ''' not checked here.
    ''' </summary>
    Private Function ValidaCamposEncabezado() As Boolean
        If cbEmpleadoResponsable.SelectedValue = 0 Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' A detail line needs a product found by one of the fnDatosProducto lookups and a non-empty
    ''' amount. Each failure shows its own message and moves focus to the field to fix.
    ''' </summary>
    Private Function ValidaCamposDetalle() As Boolean
        If arrDatosProducto(0) = "" Then
            MessageBox.Show("Debe seleccionar el concepto.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtIdentificador.Focus()
            Return False
        End If
        If String.IsNullOrEmpty(txtImporte.Text) Then
            MessageBox.Show("Debe seleccionar precio.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtImporte.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Clears only the line being entered, not the grid. The amount goes back to "0" rather than
    ''' empty, so it never fails the empty-amount check by itself.
    ''' </summary>
    Private Sub LimpiaCamposDetalle()
        txtIdentificador.Text = ""
        lblNombreProducto.Text = ""
        txtImporte.Text = "0"

        For Contador As Integer = 0 To 20
            arrDatosProducto(Contador) = ""
        Next
    End Sub
    ''' <summary>
    ''' Sums the clImporte cell of every grid row, rounds to two decimals, shows it as currency, and
    ''' writes the amount in words. For example, rows of 100.25 and 49.5 give 149.75, shown as
    ''' "$149.75" where the culture uses that symbol; stripping "$" and "," gives back 149.75 for
    ''' the words.
    ''' </summary>
    Private Sub ActualizaTotal()
        Dim GranTotal As Double = 0

        For r = 0 To dgDetalle.Rows.Count - 1
            GranTotal = GranTotal + CDbl(dgDetalle.Rows(r).Cells("clImporte").Value)
        Next
        GranTotal = Math.Round(GranTotal, 2)
        txtTotal.Text = Format(GranTotal, "c")

        Dim numLetras As New Numalet
        ' Numalet is set with "Pesos " as the separator between the whole part and the cents, and
        ' "00/100 MXN" as the mask for the cents.
        numLetras.MascaraSalidaDecimal = "00/100 MXN"
        numLetras.SeparadorDecimalSalida = "Pesos "
        ' Parsing the displayed text instead of GranTotal means the words follow the rounded value
        ' shown on screen. Removing "$" and "," assumes a currency format that uses those two
        ' symbols.
        lblCantidadLetras.Text = numLetras.ToCustomCardinal(CType(txtTotal.Text.Replace("$", "").Replace(",", ""), Double)).ToUpper
    End Sub
    ''' <summary>
    ''' Binds a fixed list of four document types, built as a UNION of literal selects so it comes
    ''' back as a data source. Value and display are the same text, so SelectedValue is the literal
    ''' stored in TipoDocumento.
    ''' </summary>
    Private Sub FillTipoDocumentoObra(ByVal ctrlList As ListControl)
        Using cn As New SqlConnection(StringConection)
            Try
                Dim strSQL As New StringBuilder("")

                strSQL.Append("select 'VALE DE VIATICO' as id, 'VALE DE VIATICO' as Descripcion UNION ")
                strSQL.Append("select 'VALE GM' as id, 'VALE GM' as Descripcion UNION ")
                strSQL.Append("select 'RECIBO' as id, 'RECIBO' as Descripcion UNION ")
                strSQL.Append("select 'PAGO ELECTRONICO' as id, 'PAGO ELECTRONICO' as Descripcion ")

                ctrlList.DataSource = datos.LoadDataSet(strSQL.ToString, cn)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "id"
                ' UNION also removes duplicate rows, and without ORDER BY the database picks the
                ' order the options appear in.
                strSQL = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Same pattern as FillTipoDocumentoObra, for the two money origins CAJA and BANCO; the
    ''' selected text is saved as origenDinero.
    ''' </summary>
    Private Sub FillOrigenDinero(ByVal ctrlList As ListControl)
        Using cn As New SqlConnection(StringConection)
            Try
                Dim strSQL As New StringBuilder("")

                strSQL.Append("select 'CAJA' as id, 'CAJA' as Descripcion UNION ")
                strSQL.Append("select 'BANCO' as id, 'BANCO' as Descripcion  ")

                ctrlList.DataSource = datos.LoadDataSet(strSQL.ToString, cn)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "id"
                strSQL = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Fills every combo before computing the total, so the form opens showing zero both as
    ''' currency and in words.
    ''' </summary>
    Private Sub frmFactura_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        dtpFecha.Value = Now
        'Llena combos
        FillEmpleados(cbEmpleadoResponsable)
        FillEmpleados(cbEmpleado)

        FillTipoDocumentoObra(cbTipoDocumento)
        FillOrigenDinero(cbOrigenDinero)

        ActualizaTotal()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCerrar.Click
        If HuboCambios Then
            ' Only a Yes answer closes the form when there are unsaved edits; any other answer
            ' keeps it open unchanged.
            If MessageBox.Show("Existen cambios sin guardar." & vbCr & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub txtIdentificador_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIdentificador.KeyPress
        ' Enter treats the typed text as an exact barcode or identifier, loads that product into
        ' arrDatosProducto, then moves on to the amount.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            arrDatosProducto = fnDatosProducto(txtIdentificador.Text)
            txtImporte.Focus()
        End If
    End Sub
    Private Sub btnBuscarProducto_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBuscarProducto.Click
        ' The product catalog opens only once a responsible employee is chosen. Whatever
        ' identifier the catalog form leaves in its own text box is copied here, which starts the
        ' live search through txtIdentificador_TextChanged.
        If ValidaCamposEncabezado() Then
            Dim f As New frmProductos
            f.StartPosition = FormStartPosition.CenterScreen
            f.ShowDialog()
            'si el proecto se agrego el método anterior pone IDentificador en el textbox 0
            txtIdentificador.Text = f.txtIdentificador.Text
            txtIdentificador.Focus()
        Else
            datos.ShowErrorMessage("Información incompleta en los datos de la factura.", DatosEmpresa.Nombre)
        End If
    End Sub
    ''' <summary>
    ''' Handles txtImporte despite its name. NumConFracTextBox sees each key first, and Enter then
    ''' acts as a click on Agregar, so a line can be entered entirely from the keyboard.
    ''' </summary>
    Private Sub txtCantidad_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtImporte.KeyPress
        NumConFracTextBox(sender, e)
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            btnAgregar.PerformClick()
        End If
    End Sub

    Private Sub btnAgregar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAgregar.Click
        'Valida campos antes de agregar detalle
        If ValidaCamposDetalle() Then
            ' txtImporte is converted with CType, so text that is not a number raises here;
            ' ValidaCamposDetalle only checks that it is not empty.
            Dim Importe As Double = CType(txtImporte.Text, Double)
            ' Values are positional and must follow the grid's column order, the same order
            ' BuscarDetalles uses: product id, identifier, model, family, description, amount,
            ' observations, supplier, payment form, document type, document number, document date,
            ' bank, bank account. Supplier data starts at placeholder values until set from the
            ' clProveedor column.
            dgDetalle.Rows.Add(
                               arrDatosProducto(0),
                               arrDatosProducto(2),
                               arrDatosProducto(8),
                               arrDatosProducto(5),
                               arrDatosProducto(3),
                               Importe,
                               "",
                               0,
                               0,
                               0,
                               "",
                               Now,
                               "0",
                               "0")
            ' The total is refreshed before the inputs are cleared, and focus returns to the
            ' identifier so the next line can be typed.
            ActualizaTotal()
            LimpiaCamposDetalle()
            txtIdentificador.Focus()
        End If
    End Sub

    Private Sub dgDetalle_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentDoubleClick
    End Sub

    ''' <summary>
    ''' One click handler serves three action columns of the detail grid. A click on the header row
    ''' has RowIndex -1, so each branch checks it before touching a row.
    ''' </summary>
    Private Sub dgDetalle_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        If dgDetalle.Columns(e.ColumnIndex).Name = "clProveedor" Then
            If e.RowIndex >= 0 Then
                Dim irow As Integer = e.RowIndex
                ' The row's supplier and payment values are copied into shared variables that
                ' frmObraProveedor receives. They are read back into the same row after the dialog
                ' closes, so any change made to those variables while it was open ends up in the
                ' row.
                ObraidProveedor = CType(sender.Rows(irow).Cells("clidProveedor").Value, String)
                ObraidFormaPago = CType(sender.Rows(irow).Cells("clidFormaPago").Value, String)
                ObraidTipoDocumento = CType(sender.Rows(irow).Cells("clidTipoDocumento").Value, String)
                ObraNumeroDocumento = CType(sender.Rows(irow).Cells("clNumeroDocumento").Value, String)
                ObraFechaDocumento = CType(sender.Rows(irow).Cells("clFechaDocumento").Value, String)
                ObraidBanco = CType(sender.Rows(irow).Cells("clidBanco").Value, String)
                ObraidCuentaBanco = CType(sender.Rows(irow).Cells("clidCuentaBanco").Value, String)

                Dim f As New frmObraProveedor(ObraidProveedor, ObraidFormaPago, ObraidTipoDocumento, ObraNumeroDocumento, ObraFechaDocumento, ObraidBanco, ObraidCuentaBanco)
                f.StartPosition = FormStartPosition.CenterScreen
                f.ShowDialog()
                f.Dispose()
                f = Nothing
                GC.Collect()

                sender.Rows(irow).Cells("clidProveedor").Value = ObraidProveedor
                sender.Rows(irow).Cells("clidFormaPago").Value = ObraidFormaPago
                sender.Rows(irow).Cells("clidTipoDocumento").Value = ObraidTipoDocumento
                sender.Rows(irow).Cells("clNumeroDocumento").Value = ObraNumeroDocumento
                sender.Rows(irow).Cells("clFechaDocumento").Value = ObraFechaDocumento
                sender.Rows(irow).Cells("clidBanco").Value = ObraidBanco
                sender.Rows(irow).Cells("clidCuentaBanco").Value = ObraidCuentaBanco

            End If
        End If
        'Si la columna clicqueada es OBSERVACIONES, permite editar la información del detalle
        If dgDetalle.Columns(e.ColumnIndex).Name = "clObserva" Then
            If e.RowIndex >= 0 Then
                Dim irow As Integer = e.RowIndex
                ' VB's InputBox returns "" when the user cancels, so cancelling clears the line's
                ' existing observations.
                Dim res = InputBox("Observaciones al producto seleccionado", "Observaciones", sender.Rows(irow).Cells("clObservaciones").Value)
                If res.Length > 500 Then
                    res = res.Substring(0, 499)
                End If
                sender.Rows(irow).Cells("clObservaciones").Value = res
            End If
        End If
        'Si la columna clicqueada es ELIMINAR, quita el detalle del pedido
        If dgDetalle.Columns(e.ColumnIndex).Name = "Eliminar" Then
            If e.RowIndex >= 0 Then
                Dim irow As Integer = e.RowIndex
                ' Removing a row changes the total, so it is recomputed right away.
                dgDetalle.Rows.RemoveAt(e.RowIndex)
                ActualizaTotal()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order: responsible employee, at least one line, then connectivity, each
    ''' stopping the save with its own message. An empty txtidGastoObra means the record was never
    ''' saved, so it is inserted; otherwise the stored id is updated.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        If cbEmpleadoResponsable.SelectedValue = 0 Then
            MessageBox.Show("Debe seleccionar el responsable.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbEmpleadoResponsable.Focus()
            Exit Sub
        End If
        If dgDetalle.RowCount = 0 Then
            MessageBox.Show("Debe agregar al comprobante a menos un concepto. " & vbNewLine & "Presione el botón Agregar al carrito.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtIdentificador.Focus()
            Exit Sub
        End If
        If IsConnectionAvailable() = False Then
            datos.ShowErrorMessage("No hay conexion a internet, reintente cuando se solucione el problema.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' The responsible check was already done above, so this branch is reached with a valid
        ' header; the else message remains as a guard.
        If ValidaCamposEncabezado() Then
            If txtidGastoObra.Text = "" Then
                If GuardarGastoObra() Then
                    btnEliminar.Enabled = True
                    HuboCambios = False
                Else
                    datos.ShowErrorMessage("Error al guardar el gasto.", DatosEmpresa.Nombre)
                End If
            Else
                If ModificarGastoObra() Then
                    btnEliminar.Enabled = True
                    HuboCambios = False
                Else
                    datos.ShowErrorMessage("Error al guardar el gasto.", DatosEmpresa.Nombre)
                End If
            End If
        Else
            datos.ShowErrorMessage("Información incompleta.", DatosEmpresa.Nombre)
        End If

        ' The wait cursor set above is restored on every path through the save, including the
        ' failure messages.
        Windows.Forms.Cursor.Current = Cursors.Default

    End Sub
    ''' <summary>
    ''' Rewrites a saved expense inside one transaction. It updates the header row, deletes every
    ''' detail line through SPEliminarObrasGastoDetalle, then inserts each grid row again. Any
    ''' exception shows its message and rolls everything back, so the header change and the deletion
    ''' are undone together. Returns True only after the commit.
    ''' </summary>
    Private Function ModificarGastoObra() As Boolean
        Dim blnReturn As Boolean = False
        Dim fechaCorte As String
        Using Sql_Conn As New SqlClient.SqlConnection(StringConection)
            Sql_Conn.Open()
            Using Sql_Cmd As SqlClient.SqlCommand = Sql_Conn.CreateCommand

                Dim strSQL As String = ""

                'Inicia la transaccion 
                Dim Sql_Tran As SqlClient.SqlTransaction
                Sql_Tran = Sql_Conn.BeginTransaction
                Sql_Cmd.Connection = Sql_Conn
                Sql_Cmd.Transaction = Sql_Tran

                ' The picker value goes through a String and back to Date with the current
                ' culture, then gets the pattern FechaISOconHora expects, with the day first.
                fechaCorte = dtpFecha.Value

                Try
                With Sql_Cmd
                    .CommandType = CommandType.Text
                    ''se actualiza la información del cabecero
                    strSQL = "Update ObrasGasto Set " _
                              & "TipoDocumento=@TipoDocumento, " _
                              & "idEmpleadoResponsable=@idEmpleadoResponsable," _
                              & "idEmpleado = @idEmpleado ," _
                              & "origenDinero = @origenDinero, " _
                              & "Folio=@Folio," _
                              & "Fecha=@Fecha, " _
                              & "Total=@Total, " _
                              & "Observaciones = @Observaciones ," _
                              & "TotalLetras = @TotalLetras " _
                              & "Where idObraGasto= @idObraGasto"
                    .CommandText = strSQL.ToString

                    .Parameters.AddWithValue("@TipoDocumento", cbTipoDocumento.SelectedValue)
                    .Parameters.AddWithValue("@idEmpleadoResponsable", cbEmpleadoResponsable.SelectedValue)
                    .Parameters.AddWithValue("@idEmpleado", cbEmpleado.SelectedValue)
                    .Parameters.AddWithValue("@origenDinero", cbOrigenDinero.SelectedValue)
                    .Parameters.AddWithValue("@Folio", txtFolio.Text)
                    .Parameters.AddWithValue("@Fecha", FechaISOconHora(Format(CType(fechaCorte, Date), "dd/MM/yyyyTHH:mm:ss")))
                    ' The total is stored from the on-screen text with "$" and "," removed, the
                    ' same value the amount in words was built from.
                    .Parameters.AddWithValue("@Total", txtTotal.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@Observaciones", txtObservaciones.Text)
                    .Parameters.AddWithValue("@TotalLetras", lblCantidadLetras.Text)
                    .Parameters.AddWithValue("@idObraGasto", txtidGastoObra.Text)

                    .ExecuteNonQuery()

                    ' The same command is reused for the stored procedure, so the update's
                    ' parameters are cleared first; otherwise they would be sent along with
                    ' @idGasto.
                    .Parameters.Clear()
                    .CommandType = CommandType.StoredProcedure
                    'se borra el detalle
                    strSQL = "SPEliminarObrasGastoDetalle"
                    .Parameters.AddWithValue("@idGasto", txtidGastoObra.Text)
                    .CommandText = strSQL
                    .ExecuteNonQuery()
                End With
                Dim detalleSQL As ArrayList

                ' The id text is converted to Integer to fill @idObraGasto on every line.
                detalleSQL = GuardarDetalle(txtidGastoObra.Text)
                'inserta todo el detalle
                Sql_Cmd.CommandType = CommandType.Text
                    ' Each row brings its own new parameter array. The collection is cleared
                    ' before each insert because a SqlParameter can belong to only one parameter
                    ' collection at a time.
                    For Each parametrosDetalle As SqlClient.SqlParameter() In detalleSQL
                        Sql_Cmd.Parameters.Clear()
                        Sql_Cmd.CommandText = InsertDetalleSQL
                        Sql_Cmd.Parameters.AddRange(parametrosDetalle)
                        Sql_Cmd.ExecuteNonQuery()
                    Next

                    Sql_Tran.Commit()
                    blnReturn = True
                    datos.ShowMessage("Información guardada correctamente  ", DatosEmpresa.Nombre)
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Sql_Tran.Rollback()
                    blnReturn = False
                Finally
                    If Sql_Conn.State = ConnectionState.Open Then
                        Sql_Conn.Close()
                    End If
                End Try
                Return blnReturn
            End Using
        End Using

    End Function
    Public Function GuardarGastoObra() As Boolean
        Dim blnReturn As Boolean = False
        Dim idGastoObra As Integer = 0
        Using Sql_Conn As New SqlClient.SqlConnection(StringConection)
            Sql_Conn.Open()
            Using Sql_Cmd As SqlClient.SqlCommand = Sql_Conn.CreateCommand
                Dim strSQL As String = ""

                'Inicia la transaccion 
                Dim Sql_Tran As SqlClient.SqlTransaction
                Sql_Tran = Sql_Conn.BeginTransaction
                Sql_Cmd.Connection = Sql_Conn
                Sql_Cmd.Transaction = Sql_Tran

                Dim fechaCorte As String = dtpFecha.Value

                Try
                    With Sql_Cmd
                        .CommandType = CommandType.StoredProcedure
                        ' A CommandTimeout of 0 lets the insert procedure run with no time limit.
                        .CommandTimeout = 0
                        'se inserta el cabecero de 
                        .CommandText = "SPInsertObrasGasto"
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Parameters.AddWithValue("@idObra", ld_idObra)
                        .Parameters.AddWithValue("@TipoDocumento", cbTipoDocumento.SelectedValue)
                        .Parameters.AddWithValue("@idCliente", ld_idCliente)
                        .Parameters.AddWithValue("@idEmpleadoResponsable", cbEmpleadoResponsable.SelectedValue)
                        .Parameters.AddWithValue("@idEmpleado", cbEmpleado.SelectedValue)
                        .Parameters.AddWithValue("@origenDinero", cbOrigenDinero.SelectedValue)
                        .Parameters.AddWithValue("@Folio", txtFolio.Text)
                        .Parameters.AddWithValue("@Fecha", FechaISOconHora(Format(CType(fechaCorte, Date), "dd/MM/yyyyTHH:mm:ss")))
                        .Parameters.AddWithValue("@Total", txtTotal.Text.Replace("$", "").Replace(",", ""))
                        .Parameters.AddWithValue("@Observaciones", txtObservaciones.Text)
                        ' New records always start active ("A"), the same status LimpiaTodo shows
                        ' as "Activa".
                        .Parameters.AddWithValue("@Estatus", "A")
                        .Parameters.AddWithValue("@TotalLetras", lblCantidadLetras.Text)
                        .Parameters.AddWithValue("@idUsuario", idUsuario)

                        'Envia el id generado en el insert
                        Dim objParameters As SqlClient.SqlParameter
                        objParameters = New SqlClient.SqlParameter("@idObraGasto", SqlDbType.Int)
                        objParameters.Direction = ParameterDirection.Output
                        Sql_Cmd.Parameters.Add(objParameters)

                        .ExecuteNonQuery()
                        ' The output value is available only after ExecuteNonQuery; it is turned
                        ' into text and then into Integer for the detail rows.
                        idGastoObra = (Sql_Cmd.Parameters("@idObraGasto").Value.ToString)
                        txtidGastoObra.Text = idGastoObra
                    End With
                    'Proceso para insertar detalle en el pedido
                    Dim detalleSQL As ArrayList
                    'se inserta todo el detalle
                    detalleSQL = GuardarDetalle(idGastoObra)
                    ' The stored-procedure parameters stay on the command until the first Clear
                    ' inside the loop. Switching to Text here prepares the command for the plain
                    ' INSERT.
                    Sql_Cmd.CommandType = CommandType.Text

                    For Each parametrosDetalle As SqlClient.SqlParameter() In detalleSQL
                        Sql_Cmd.Parameters.Clear()
                        Sql_Cmd.CommandText = InsertDetalleSQL
                        Sql_Cmd.Parameters.AddRange(parametrosDetalle)
                        Sql_Cmd.ExecuteNonQuery()
                    Next

                    Sql_Tran.Commit()
                    blnReturn = True
                    datos.ShowMessage("Información guardada correctamente  ", DatosEmpresa.Nombre)
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Sql_Tran.Rollback()
                    txtidGastoObra.Text = ""
                    blnReturn = False
                Finally
                    If Sql_Conn.State = ConnectionState.Open Then
                        Sql_Conn.Close()
                    End If
                End Try
            End Using
        End Using
        Return blnReturn
    End Function
    ''' <summary>
    ''' Parameterized insert of one detail line, with 15 named parameters that GuardarDetalle fills
    ''' for each grid row. ModificarGastoObra and GuardarGastoObra both use it inside their
    ''' transactions.
    ''' </summary>
    Private Const InsertDetalleSQL As String = "INSERT INTO ObrasGastoDetalle (idObraGasto,idProducto,Identificador,Modelo, Descripcion,Importe,Observaciones, Familia, idProveedor, idFormaPago, idTipoDocumento, NumeroDocumento, FechaDocumento, idBanco, idCuentaBanco) " _
        & "VALUES (@idObraGasto,@idProducto,@Identificador,@Modelo,@Descripcion,@Importe,@Observaciones,@Familia,@idProveedor,@idFormaPago,@idTipoDocumento,@NumeroDocumento,@FechaDocumento,@idBanco,@idCuentaBanco);"
    ''' <summary>
    ''' Turns every grid row into one SqlParameter array for InsertDetalleSQL, all tied to idGasto,
    ''' and returns them in grid order. Nothing touches the database here, so the callers decide
    ''' when the inserts run and inside which transaction.
    ''' </summary>
    Private Function GuardarDetalle(ByVal idGasto As Integer) As ArrayList
        Dim miArray As New ArrayList

        For renglon As Integer = 0 To dgDetalle.Rows.Count - 1
            'se obtienen todos los datos
            Dim idproducto As Integer = CType(dgDetalle.Rows(renglon).Cells("clidProducto").Value, Integer)
            Dim Identificador As String = CType(dgDetalle.Rows(renglon).Cells("clIdentificador").Value, String)
            Dim Modelo As String = CType(dgDetalle.Rows(renglon).Cells("clModelo").Value, String)
            Dim Producto As String = CType(dgDetalle.Rows(renglon).Cells("clProducto").Value, String)
            Dim Familia As String = CType(dgDetalle.Rows(renglon).Cells("clFamilia").Value, String)
            ' The amount is read as text and turned into a number by CDbl below, which covers both
            ' numbers typed in and currency text loaded by BuscarDetalles. For example,
            ' "$1,250.00" becomes 1250 under a culture that uses those symbols.
            Dim Importe As String = CType(dgDetalle.Rows(renglon).Cells("clImporte").Value, String)
            Dim Observaciones As String = CType(dgDetalle.Rows(renglon).Cells("clObservaciones").Value, String)
            Dim idprovee As String = CType(dgDetalle.Rows(renglon).Cells("clidProveedor").Value, String)
            Dim idformaPag As String = CType(dgDetalle.Rows(renglon).Cells("clidFormaPago").Value, String)
            Dim idtipodoc As String = CType(dgDetalle.Rows(renglon).Cells("clidTipoDocumento").Value, String)
            Dim NumeroDocumento As String = CType(dgDetalle.Rows(renglon).Cells("clNumeroDocumento").Value, String)
            Dim FechaDocumento As String = CType(dgDetalle.Rows(renglon).Cells("clFechaDocumento").Value, String)
            Dim idbanco As String = CType(dgDetalle.Rows(renglon).Cells("clidBanco").Value, String)
            Dim idCuentaBanco As String = CType(dgDetalle.Rows(renglon).Cells("clidCuentaBanco").Value, String)

            ' Empty cells come back as Nothing; If(value, "") swaps them for "" so most text
            ' columns get an empty string instead of no value.
            Dim parametros As SqlClient.SqlParameter() = {
                New SqlClient.SqlParameter("@idObraGasto", idGasto),
                New SqlClient.SqlParameter("@idProducto", idproducto),
                New SqlClient.SqlParameter("@Identificador", If(Identificador, "")),
                New SqlClient.SqlParameter("@Modelo", If(Modelo, "")),
                New SqlClient.SqlParameter("@Descripcion", If(Producto, "")),
                New SqlClient.SqlParameter("@Importe", CDbl(Importe)),
                New SqlClient.SqlParameter("@Observaciones", If(Observaciones, "")),
                New SqlClient.SqlParameter("@Familia", If(Familia, "")),
                New SqlClient.SqlParameter("@idProveedor", idprovee),
                New SqlClient.SqlParameter("@idFormaPago", If(idformaPag, "")),
                New SqlClient.SqlParameter("@idTipoDocumento", idtipodoc),
                New SqlClient.SqlParameter("@NumeroDocumento", If(NumeroDocumento, "")),
                New SqlClient.SqlParameter("@FechaDocumento", If(ModuleGenerales.FechaISO(FechaDocumento), "")),
                New SqlClient.SqlParameter("@idBanco", If(idbanco, "")),
                New SqlClient.SqlParameter("@idCuentaBanco", If(idCuentaBanco, ""))
            }
            miArray.Add(parametros)
        Next
        Return miArray
    End Function
    Private Function EscapaTexto(ByVal valor As String) As String
        If valor Is Nothing Then
            Return valor
        End If
        Return valor.Replace("'", "''")
    End Function
    'btnLimpiar
    Private Sub btnLimpiar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLimpiar.Click
        'Si ya comenzó a generar un CFDi, primero limpia los datos
        If cbEmpleadoResponsable.SelectedValue <> 0 Then
            'Si hay cambios sin guardar, avisa al usuario antes de limpiar pantalla
            If MessageBox.Show("Existe un documento en proceso. ¿Seguro desea continuar?", "Nuevo documento", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                LimpiaTodo()
            End If
        Else
            LimpiaTodo()
        End If
    End Sub

    ''' <summary>
    ''' The whole form is disabled, and Buscando is raised, while the search dialog is open. The
    ''' dialog gets a reference to this form, so a record it loads fills these controls without
    ''' marking changes or starting a product search.
    ''' </summary>
    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBuscar.Click
        Me.Enabled = False
        Buscando = True
        Dim pf As New frmObrasRegistroGastos(ld_idObra, ld_idCliente)
        pf = Me
        Dim f As New frmBuscarObraRegistroGasto(ld_idObra, ld_idCliente, pf)
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
        f.Dispose()
        f = Nothing
        pf = Nothing
        GC.Collect()
        Buscando = False
        Me.Enabled = True
    End Sub
    ''' <summary>
    ''' Only observation edits are wired here; the identifier box marks changes from its own
    ''' TextChanged handler.
    ''' </summary>
    Private Sub opHuboCambios(ByVal sender As Object, ByVal e As EventArgs) Handles txtObservaciones.TextChanged
        If Buscando = False Then
            HuboCambios = True
        End If
    End Sub

    ''' <summary>
    ''' Runs the live product search once the typed text is longer than the configured
    ''' CantidadCaracteresBusqueda. For example, with a setting of 3, "CEME" shows and refreshes
    ''' dgProductos while "CEM" hides it. Typing that triggers a search also marks the form as
    ''' changed.
    ''' </summary>
    Private Sub txtIdentificador_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtIdentificador.TextChanged
        If Buscando = False Then
            If txtIdentificador.Text.Length > CType(ContaConfiguracion.CantidadCaracteresBusqueda, Integer) Then
                dgProductos.Visible = True
                BuscarProductos()
                HuboCambios = True
            Else
                dgProductos.Visible = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Repeats the search when focus returns to a box that already holds enough text, without
    ''' marking changes, since entering the box edits nothing.
    ''' </summary>
    Private Sub txtIdentificador_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtIdentificador.Enter
        If Buscando = False Then
            If txtIdentificador.Text.Length > CType(ContaConfiguracion.CantidadCaracteresBusqueda, Integer) Then
                dgProductos.Visible = True
                BuscarProductos()
            Else
                dgProductos.Visible = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Fills dgProductos with active products of the current company, ordered by name. With search
    ''' text, a row matches when the text appears in the identifier, Producto2, barcode or model, or
    ''' when the condition returned by fnDameFiltroBusquedaNombreProducto holds.
    ''' </summary>
    Private Sub BuscarProductos()
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim strSQL As New StringBuilder

                strSQL.Append("SELECT P.idProducto,  isnull(Modelo,'') as Modelo, ")
                strSQL.Append("P.identificador,P.Producto,")
                strSQL.Append("P.PrecioConIVA as Importe ")
                strSQL.Append("FROM Productos P ")
                strSQL.Append("Where isNull(P.Estatus,'A') = 'A' and  P.idEmpresa =")
                strSQL.Append(DatosEmpresa.idEmpresa)


                If txtIdentificador.Text.Trim.Length > 0 Then
                    Dim strSQLFil As String = ""
                    strSQLFil = fnDameFiltroBusquedaNombreProducto(txtIdentificador.Text)
                    ' Single quotes are doubled because the text is put straight into the SQL
                    ' string as a literal.
                    Dim textoBusqueda As String = txtIdentificador.Text.Trim.Replace("'", "''")

                    strSQL.Append(" and (identificador like '%" & textoBusqueda & "%' ")
                    strSQL.Append(" OR " & strSQLFil)
                    strSQL.Append(" Or  Producto2 like '%" & textoBusqueda & "%' ")
                    strSQL.Append(" Or  CodigoDeBarras like '%" & textoBusqueda & "%' ")
                    strSQL.Append(" Or  Modelo like '%" & textoBusqueda & "%') ")
                End If


                strSQL.Append(" ORDER BY Producto")
                dgProductos.DataSource = datos.LoadDataSet(strSQL.ToString, cn)

                ' The id stays in the data source but is hidden; the grid's click, enter and leave
                ' handlers read it to load the full product.
                dgProductos.Columns("idProducto").Visible = False
                dgProductos.Columns("identificador").Width = 100
                dgProductos.Columns("Producto").Width = 250

                dgProductos.ClearSelection()
                strSQL = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Selecting a product with a click copies its identifier into the text box and loads it by id.
    ''' Any error, including a click on the header row (RowIndex -1, which fails when the id is
    ''' read), shows the "select a product" message. Focus always moves to the amount box.
    ''' </summary>
    Private Sub dgProductos_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProductos.CellContentClick
        Dim fila As Integer
        Dim idProducto As Integer
        Try
            fila = e.RowIndex
            idProducto = sender.Rows(fila).Cells("idProducto").Value
            If fila >= 0 Then
                'Ejecuta el método para llenar los datos del nuevo detalle en las controles
                txtIdentificador.Text = sender.Rows(fila).Cells("Identificador").Value
                arrDatosProducto = fnDatosProducto(idProducto)
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        txtImporte.Focus()
    End Sub
    ''' <summary>
    ''' Entering the amount box ends the product search, so the results grid is hidden.
    ''' </summary>
    Private Sub txtPrecio_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtImporte.Enter
        dgProductos.Visible = False
    End Sub

    Private Sub dgProductos_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles dgProductos.Enter
        If dgProductos.RowCount > 0 Then
            dgProductos.Rows(0).Selected = True
            ' Column 0 (idProducto) is hidden, and the grid refuses a hidden cell as CurrentCell,
            ' so the current cell is placed on the next column.
            dgProductos.CurrentCell = dgProductos.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgProductos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProductos.KeyDown
        ' Marking Enter as handled stops the grid's usual move to the next row, so the selected
        ' row stays on the product the user picked.
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub

    Private Sub dgProductos_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProductos.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Enter moves focus to the amount box, which fires dgProductos_Leave; that handler
            ' loads the selected product.
            txtImporte.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Leaving the results grid by any route loads the product of the selected row, then hides the
    ''' grid. This is how keyboard selection ends up filling arrDatosProducto.
    ''' </summary>
    Private Sub dgProductos_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles dgProductos.Leave
        If dgProductos.RowCount > 0 Then
            If dgProductos.SelectedCells.Count > 0 Then
                Dim fila As Integer = dgProductos.SelectedCells(1).RowIndex
                Dim idProducto As Integer = CType(dgProductos.Rows(fila).Cells("idProducto").Value, Integer)
                If fila >= 0 Then
                    'Ejecuta el método para llenar los datos del nuevo detalle en las controles
                    txtIdentificador.Text = dgProductos.Rows(fila).Cells("Identificador").Value
                    arrDatosProducto = fnDatosProducto(idProducto)
                End If
            End If
        End If
        dgProductos.Visible = False
    End Sub

    ''' <summary>
    ''' Loads every saved detail line of one expense into dgDetalle, after emptying the grid. Rows
    ''' go in the same column order btnAgregar_Click uses, so GuardarDetalle can save loaded and new
    ''' lines the same way. Errors are swallowed, and the grid keeps whatever rows were read before
    ''' the failure.
    ''' </summary>
    Public Sub BuscarDetalles(ByVal idObraGast As Integer)
        dgDetalle.RowCount = 0
        Using Sql_Conn As New SqlClient.SqlConnection(StringConection)
            Try
                Using DbCommand As New SqlClient.SqlCommand

                    'Busca el detalle
                    With DbCommand
                        .CommandType = CommandType.Text
                        ' isnull gives stored lines without supplier data the same placeholders a
                        ' new line gets: 0 for ids, "" for the document number, and the current
                        ' server date for the document date.
                        .CommandText = "SELECT idObraGastoDetalle  ,idObraGasto ,idProducto ,Identificador ,Modelo  ,Familia ,Descripcion,Importe,Observaciones, isNull(idProveedor,0) as idProveedor, isNull(idFormaPago,0) as idFormaPago ,isnull(idTipoDocumento,0) as idTipoDocumento, isnull(NumeroDocumento,'') as NumeroDocumento ,isnull(FechaDocumento,getdate()) as FechaDocumento ,isnull(idBanco,0) as idBanco ,isnull(idCuentaBanco,0) as idCuentaBanco FROM ObrasGastoDetalle Where idObraGasto= @idObraGasto "
                        .Parameters.AddWithValue("@idObraGasto", idObraGast)
                        .Connection = Sql_Conn
                        .Connection.Open()
                        Using Sql_Reader_det As SqlClient.SqlDataReader = .ExecuteReader

                            Dim idObraGastoDetalle As Integer
                            Dim idObraGasto As Integer
                            Dim idProducto As Integer
                            Dim Identificador As String
                            Dim Modelo As String
                            Dim Familia As String
                            Dim Descripcion As String
                            Dim Importe As String
                            Dim Observaciones As String
                            Dim idProveedor As String
                            Dim idformaPago As String
                            Dim idtipodoc As String
                            Dim NumeroDocumento As String
                            Dim FechaDocumento As String
                            Dim idbanco As String
                            Dim idCuentaBanco As String

                            With Sql_Reader_det
                                Do While .Read
                                    idObraGastoDetalle = Sql_Reader_det.Item("idObraGastoDetalle")
                                    idObraGasto = Sql_Reader_det.Item("idObraGasto")
                                    idProducto = Sql_Reader_det.Item("idProducto")
                                    Identificador = Sql_Reader_det.Item("Identificador")
                                    Modelo = Sql_Reader_det.Item("Modelo")
                                    Familia = Sql_Reader_det.Item("Familia")
                                    Descripcion = Sql_Reader_det.Item("Descripcion")
                                    ' Loaded amounts are kept as currency text, such as "$350.00",
                                    ' not as numbers; ActualizaTotal and GuardarDetalle convert
                                    ' them back with CDbl.
                                    Importe = Format(CType(Sql_Reader_det.Item("Importe"), Double), "c")
                                    Observaciones = Sql_Reader_det.Item("Observaciones")
                                    idProveedor = Sql_Reader_det.Item("idProveedor")
                                    idformaPago = Sql_Reader_det.Item("idFormaPago")
                                    idtipodoc = Sql_Reader_det.Item("idTipoDocumento")
                                    NumeroDocumento = Sql_Reader_det.Item("NumeroDocumento")
                                    FechaDocumento = Sql_Reader_det.Item("FechaDocumento")
                                    idbanco = Sql_Reader_det.Item("idBanco")
                                    idCuentaBanco = Sql_Reader_det.Item("idCuentaBanco")

                                    dgDetalle.Rows.Add(
                                       idProducto,
                                           Identificador,
                                           Modelo,
                                           Familia,
                                           Descripcion,
                                           Importe,
                                           Observaciones,
                                           idProveedor,
                                           idformaPago,
                                           idtipodoc,
                                           NumeroDocumento,
                                           FechaDocumento,
                                           idbanco,
                                           idCuentaBanco)
                                    ' The total is recomputed after each added row, so once the
                                    ' loop ends it reflects every loaded line.
                                    ActualizaTotal()
                                    dgDetalle.PerformLayout()
                                Loop
                                Sql_Reader_det.Close()
                            End With
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If Sql_Conn.State = ConnectionState.Open Then
                    Sql_Conn.Close()
                End If
            End Try
        End Using
    End Sub
    'Eliminar pedido
    Private Sub btnEliminar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEliminar.Click
        'Muestra mensaje de confirmación
        If MessageBox.Show("¿Seguro desea eliminar este gasto?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' Val turns the id text into a number, so an empty box becomes 0. After the delete the
            ' form is reset to a new blank expense.
            EjecutarQuerySinResultados("Delete from ObrasGasto Where idObraGasto = " & Val(txtidGastoObra.Text))
            LimpiaTodo()
        End If
    End Sub
End Class
