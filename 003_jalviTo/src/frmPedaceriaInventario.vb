' Keeps the list of offcut pieces (table ProductoPedaceria), each linked to a product, and lets
' the user create, update and delete them from a grid and a set of edit controls. hsFields maps
' each edit control's name to its database column and flags, and it is the one description passed
' to the shared fill, validate, create, update and delete helpers, so it must match both the
' form's controls and the grid's columns. strOptType carries the mode between events: it is empty
' for an insert and becomes "U" whenever a grid row is loaded into the controls. A popup product
' grid finds the parent product by identifier, barcode, name or model text and writes its id, name
' and cost into the form. Area in square metres is recalculated from length times width whenever
' those boxes are left or a row is loaded.
Imports ClassDatos.datos
Imports ClassDatos.Validation
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports System.Text
Imports Telerik.WinControls
Imports Telerik.WinControls.UI

Public Class frmPedaceriaInventario

    Inherits ShapedForm

    Public Sub New()
        ' The rounded shape and border are set before InitializeComponent, so any of these
        ' properties also set in the designer take the designer's value.
        Me.Shape = New RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Set only in the Load handler, so the data helpers see an empty table name if they run before
    ''' the form has loaded.
    ''' </summary>
    Protected strTableName As String = String.Empty ' Tabla o tablas que se van a afectar

    ''' <summary>
    ''' This form uses only two states: empty, which btnGuardar treats as an insert, and "U"; any
    ''' other value makes a save do nothing.
    ''' </summary>
    Protected strOptType As String = String.Empty   ' Tipo de operación Create or Update Or Delete (C/U/D)
    ''' <summary>
    ''' In this form only "K"/"KF" in slot 1 and "NC" in slot 2 are tested; the other codes are read
    ''' by the shared helpers.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String()) '0:campo en la BD, 1: Key, 2: Required

    ''' <summary>
    ''' Clearing the map first keeps Add from throwing on duplicate keys if Load runs again; the
    ''' keys must equal control names on this form and the values' slot 0 must equal grid column
    ''' names, because FillControlsOnSelectRow looks up both by these strings.
    ''' </summary>
    Private Sub frmGiroComercial_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        strTableName = "ProductoPedaceria"
        hsFields.Clear()
        ' The key is flagged "KA", which matches neither "K" nor "KF", so FillControlsOnSelectRow
        ' leaves this box enabled.
        hsFields.Add("txtidProductoPedaceria", New String() {"idProductoPedaceria", "KA", "N"})
        hsFields.Add("txtPrecioLargo", New String() {"Largo", "M", "V"})
        hsFields.Add("txtPrecioAncho", New String() {"Ancho", "M", "V"})
        hsFields.Add("txtDescripcion", New String() {"Descripcion", "M", "V"})
        hsFields.Add("txtidProducto", New String() {"idProducto", "M", "V"})
        hsFields.Add("txtPrecioCosto", New String() {"Costo", "M", "V"})
        hsFields.Add("txtExistencia", New String() {"Existencia", "M", "V"})

        ' Runs the same query as the search button so the grid is filled as soon as the form
        ' opens.
        btnBuscar.PerformClick()
    End Sub


    ''' <summary>
    ''' Holds 61 slots (indexes 0 to 60); the lookup functions fill only 0 to 4 and leave the rest
    ''' as "", and slot 0 being "" is how a failed lookup shows.
    ''' </summary>
    Private arrDatosProducto(60) As String      '0:idproducto, 1:idempresa, 2:codigo, 3:producto 4:precioCosto

    ''' <summary>
    ''' Loads the clicked row into the edit controls and switches to update mode, so the next save
    ''' updates this row instead of inserting.
    ''' </summary>
    Private Sub dgGiroComercial_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgPedaceria.CellClick
        Try
            If dgPedaceria.RowCount > 0 Then
                FillControlsOnSelectRow(sender, hsFields, Me)
                txtMetroCuadrado.Text = CalculaM2()
                strOptType = "U"
            End If
        Catch exc As Exception
            MessageBox.Show(exc.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the row of dg's current cell, not any clicked-row argument, into the controls named
    ''' by the map's keys, choosing how to assign by the control's type as it appears in its
    ''' lowercase ToString text. frm is late bound, so a key with no matching control fails only at
    ''' run time, inside the caller's Catch.
    ''' </summary>
    Private Sub FillControlsOnSelectRow(ByVal dg As DataGridView, ByVal fields As Dictionary(Of String, String()), ByVal frm As Object)
        Dim value As String = String.Empty, str As String = String.Empty, col As Integer

        col = dg.CurrentCell.RowIndex

        For Each par As String In fields.Keys
            Dim comp() As String = fields(par)  '0: campo en la BD,1: Key(KF:Foreign Key, K:Primary Key,U: Unique),2:Required (V, NV, NC)

            str = frm.Controls(par).ToString().ToLower()

            value = dg.Rows(col).Cells(comp(0)).Value.ToString()
            If IsNothing(value) Then
                value = ""
            End If

            If (str.IndexOf("combobox") >= 0 Or str.IndexOf("listbox") >= 0) Then

                CType(frm.Controls(par), ListControl).SelectedValue = value
            ElseIf str.IndexOf("raddatetimepicker") >= 0 And value <> "" Then

                frm.Controls(par).value = value
            ElseIf str.IndexOf("groupbox") >= 0 Then
                ' For a group box the cell value selects the child whose Name or Tag equals it; a
                ' child with no Tag compares against an empty string, and each child is cast to
                ' RadioButton, so the group must hold only radio buttons.
                Dim opt As String
                Dim indRdb As Integer = 0, totRdb As Integer = frm.Controls(par).Controls.Count - 1

                For i As Integer = indRdb To totRdb
                    If Not IsNothing(CType(frm.Controls(par).Controls(i), RadioButton).Tag) Then
                        opt = CStr(CType(frm.Controls(par).Controls(i), RadioButton).Tag)
                    Else
                        opt = String.Empty
                    End If

                    If CType(frm.Controls(par).Controls(i), RadioButton).Name.Equals(value) Or opt.Equals(value) Then
                        CType(frm.Controls(par).Controls(i), RadioButton).Checked = True
                    End If
                Next
            ElseIf str.IndexOf("numbartextbox") >= 0 Then
                frm.Controls(par).Value = value
            ElseIf comp(2).Equals("NC") And value.Length > 0 Then
                frm.Controls(par).Text = CDbl(value) * 100  'Porcentaje
            Else
                frm.Controls(par).Text = value
            End If

            ' Key columns are disabled after loading so the identity of the row being updated
            ' cannot be edited.
            If comp(1).Equals("K") Or comp(1).Equals("KF") Then
                frm.Controls(par).Enabled = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Keyboard version of the cell click; it runs on KeyUp, after the grid has already moved its
    ''' current cell, which is why the fill reads the newly reached row.
    ''' </summary>
    Private Sub dgGiroComercial_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgPedaceria.KeyUp
        Dim Key As Integer

        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Key = e.KeyValue
                Select Case Key
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageDown, Keys.PageUp
                        FillControlsOnSelectRow(sender, hsFields, Me)
                        txtMetroCuadrado.Text = CalculaM2()
                        strOptType = "U"
                End Select
            End If
        Catch exc As Exception
            MessageBox.Show(exc.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the offcut list joined to product names and ordered by idProducto; any error is
    ''' shown in a message box and the button cursor is restored in Finally.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Using conn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                Dim Query As New StringBuilder
                Query.Append("SELECT PP.idProductoPedaceria ")
                Query.Append(",PP.idProducto ")
                Query.Append(",P.Producto ")
                Query.Append(",PP.Descripcion ")
                Query.Append(",PP.Largo ")
                Query.Append(",PP.Ancho ")
                Query.Append(",isnull(PP.Costo,0) as Costo ")
                Query.Append(",PP.Existencia as Existencia ")
                Query.Append("FROM ProductoPedaceria PP, Productos P ")
                Query.Append("WHERE PP.idProducto = P.idProducto ")

                ' The description box doubles as the search filter: any text in it narrows the
                ' list with a contains-match, and single quotes are doubled so text with an
                ' apostrophe stays inside the SQL literal.
                If txtDescripcion.Text.Trim.Length > 0 Then
                    Query.Append(" and PP.Descripcion like '%").Append(txtDescripcion.Text.Trim.Replace("'", "''")).Append("%' ")
                End If

                Query.Append(" ORDER BY PP.idProducto")

                dgPedaceria.DataSource = LoadDataSet(Query.ToString, conn)

                ' These column names must match the aliases in the SELECT above, or the lookup
                ' throws and the Catch shows the message.
                dgPedaceria.Columns("idProductoPedaceria").Visible = False
                dgPedaceria.Columns("idProducto").Visible = False
                dgPedaceria.Columns("Producto").Width = 250
                dgPedaceria.Columns("Descripcion").Width = 250
                ' Four decimals for quantity and dimensions, six for cost; for example 1234.5
                ' shows as 1,234.5000.
                dgPedaceria.Columns("Existencia").DefaultCellStyle.Format = "###,###,##0.0000"
                dgPedaceria.Columns("Largo").DefaultCellStyle.Format = "###,###,##0.0000"
                dgPedaceria.Columns("Ancho").DefaultCellStyle.Format = "###,###,##0.0000"
                dgPedaceria.Columns("Costo").DefaultCellStyle.Format = "###,###,##0.000000"
                dgPedaceria.Columns("Existencia").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgPedaceria.Columns("Largo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgPedaceria.Columns("Ancho").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgPedaceria.Columns("Costo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight


                ' No row is left selected after a reload, so the controls and mode change only
                ' when the user picks a row.
                dgPedaceria.ClearSelection()

                Query = Nothing

            Catch exc As Exception
                MessageBox.Show(exc.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Returns the form to insert mode: AddItem receives the field map, the mode is emptied, and
    ''' the length, width, stock and cost boxes get "0" rather than blank so the CDbl calls in
    ''' CalculaM2 get a number.
    ''' </summary>
    Private Sub btnLimpiar_Click(sender As System.Object, e As System.EventArgs) Handles btnLimpiar.Click
        AddItem(dgPedaceria, hsFields, Me)

        strOptType = String.Empty

        txtPrecioLargo.Text = "0"
        txtPrecioAncho.Text = "0"
        txtExistencia.Text = "0"
        txtIdentificador.Text = ""
        lblNombreProducto.Text = ""

        txtPrecioCosto.Text = "0"
        txtidProducto.Text = ""

    End Sub

    ''' <summary>
    ''' Saves according to strOptType: empty inserts and "U" updates the row loaded from the grid;
    ''' both validate first and on success clear the form and then reload the list, so the reload
    ''' runs with the mode already back to insert and with whatever text remains in the description
    ''' filter.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        Try
            Using conn As New SqlConnection(StringConection)
                Dim bolAux As Boolean
                If String.IsNullOrEmpty(strOptType) Then
                    bolAux = ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre)
                    If bolAux Then
                        ' The key box is given "0" just before CreateItem reads the form's
                        ' controls.
                        txtidProductoPedaceria.Text = "0"
                        CreateItem(hsFields, strTableName, Me, conn)
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                    End If
                ElseIf strOptType = "U" Then
                    bolAux = ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre)
                    If bolAux Then
                        UpdateItem(dgPedaceria, hsFields, strTableName, Me, conn, DatosEmpresa.Nombre)
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                    End If
                End If
            End Using
        Catch exc As Exception
            ' A duplicate is recognized only by the index name in the database error text; any
            ' other failure shows the raw message.
            If InStr(exc.Message, "idx_Pedaceria") > 0 Then
                ShowErrorMessage("Pedacería existe.", DatosEmpresa.Nombre)
            Else
                MessageBox.Show(exc.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Mode goes back to insert only when exactly one row was removed and the grid is then empty;
    ''' otherwise strOptType keeps its value.
    ''' </summary>
    Private Sub btnEliminar_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminar.Click
        Using conn As New SqlConnection(StringConection)
            Dim deletedRows As Integer
            deletedRows = DeleteItem(dgPedaceria, hsFields, strTableName, conn, DatosEmpresa.Nombre)
            If deletedRows = 1 And dgPedaceria.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
    End Sub

    Private Sub btnExport_Click(sender As System.Object, e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgPedaceria)
    End Sub

    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The popup appears only when the typed text is longer than the configured minimum: with a
    ''' minimum of 3, "ABC" hides it and "ABCD" runs the search, and each further keystroke runs
    ''' another query.
    ''' </summary>
    Private Sub txtIdentificador_TextChanged(sender As Object, e As System.EventArgs) Handles txtIdentificador.TextChanged
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgProductos.Visible = True
            BuscarProductos()
        Else
            dgProductos.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Enter (character 13) does an exact lookup by barcode or identifier; focus moves to the
    ''' description box only when a product was found.
    ''' </summary>
    Private Sub txtIdentificador_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar = Convert.ToChar(13) Then
            arrDatosProducto = fnDatosProducto(txtIdentificador.Text)
            If arrDatosProducto(0) <> "" Then
                txtDescripcion.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as TextChanged, so returning to the box with enough text reopens the list.
    ''' </summary>
    Private Sub txtIdentificador_Enter(sender As Object, e As System.EventArgs) Handles txtIdentificador.Enter
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgProductos.Visible = True
            BuscarProductos()
        Else
            dgProductos.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Fills the popup with active products of the current company (a null status counts as
    ''' active), matching the typed text anywhere in identifier, name, second name, barcode or
    ''' model.
    ''' </summary>
    Private Sub BuscarProductos()
        Using conn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                Dim Query As New StringBuilder()
                Query.Append("SELECT P.idProducto, ")
                Query.Append("P.identificador,P.Producto,P.idAlmacen, A.Almacen,")
                ' When no stored PrecioConIVA exists, tax is added with AplicaIVA as a multiplier:
                ' Precio 100, AplicaIVA 1 and a rate of 16 give 116, while AplicaIVA 0 gives 100.
                Query.Append("isnull(P.PrecioConIVA,P.Precio + (P.AplicaIVA * P.Precio * (dbo.fnIvaVigente(P.idEmpresa)/100))) as PrecioConIVA, ")
                Query.Append("isnull(P.PrecioCompra,0) as Costo ")
                Query.Append("FROM Productos P ")
                Query.Append("left outer JOIN Almacenes A on A.idAlmacen=P.idAlmacen  ")
                Query.Append("Where isNull(P.Estatus,'A') = 'A' and  P.idEmpresa =")
                Query.Append(DatosEmpresa.idEmpresa)

                If txtIdentificador.Text.Trim.Length > 0 Then
                    Query.Append(" and (identificador like '%").Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    Query.Append(" Or  Producto like '%").Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    Query.Append(" Or  Producto2 like '%").Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    Query.Append(" Or  CodigoDeBarras like '%").Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    Query.Append(" Or  Modelo like '%").Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%') ")
                End If

                Query.Append(" ORDER BY identificador")

                dgProductos.DataSource = LoadDataSet(Query.ToString, conn)
                ' Column 0 is hidden here, leaving identificador at index 1 as the first visible
                ' column, which dgProductos_Enter relies on.
                dgProductos.Columns("idProducto").Visible = False
                dgProductos.Columns("idAlmacen").Visible = False
                dgProductos.Columns("PrecioConIVA").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("PrecioConIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("identificador").Width = 100
                dgProductos.Columns("Producto").Width = 250
                dgProductos.Columns("PrecioConIVA").Width = 70
                dgProductos.ClearSelection()

                Query = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Looks up one active product by id, without a company filter, and both returns its data and
    ''' writes name, id, description and cost into the form. Every slot starts as "", so when no row
    ''' matches or an error is swallowed by the empty Catch, the caller gets an all-blank array.
    ''' </summary>
    Private Function fnDatosProducto(ByVal idProd As Integer) As String()

        Dim Datos(60) As String

        Using conn As New SqlConnection(StringConection)
            Try

                Dim iCount As Integer = 0

                While iCount <= 60
                    Datos(iCount) = ""
                    iCount = iCount + 1
                End While

                Using comm As SqlCommand = New SqlCommand()
                    With comm
                        .CommandType = CommandType.Text
                        .CommandText = "Select idProducto,idEmpresa,Identificador,Producto, isnull(PrecioCompra,0) as Costo FROM Productos P " &
                                            " WHERE idProducto = @idProd  and isNull(P.Estatus,'A') = 'A' "
                        .Parameters.AddWithValue("@idProd", idProd)


                        .Connection = conn
                        .Connection.Open()

                        Using oDr As SqlDataReader = .ExecuteReader()
                            ' Read is called before HasRows; with no result Read returns False and
                            ' the slots stay blank.
                            oDr.Read()
                            If oDr.HasRows Then
                                Datos(0) = oDr("idProducto")        'Id Producto
                                Datos(1) = oDr("idEmpresa")         'Id Empresa
                                Datos(2) = oDr("Identificador")     'Identificador
                                Datos(3) = oDr("Producto")          'Producto
                                ' The query's isnull makes Costo 0 instead of NULL, so this
                                ' assignment gets a number.
                                Datos(4) = oDr("Costo")             'Precio Costo
                                lblNombreProducto.Text = Datos(3)
                                txtidProducto.Text = Datos(0)
                                ' The description is preset to the product name, replacing
                                ' whatever was typed there.
                                txtDescripcion.Text = Datos(3)
                                txtPrecioCosto.Text = Datos(4)


                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception

            Finally
                If conn.State = ConnectionState.Open Then conn.Close()
            End Try
        End Using

        Return Datos

    End Function

    ''' <summary>
    ''' Same as the id version but matches the text against barcode or identifier within the current
    ''' company; if several products match, only the first row read is used.
    ''' </summary>
    Private Function fnDatosProducto(ByVal codProd As String) As String()

        Dim Datos(60) As String

        Using conn As New SqlConnection(StringConection)
            Try

                Dim iCount As Integer = 0

                While iCount <= 60
                    Datos(iCount) = ""
                    iCount = iCount + 1
                End While

                Using comm As SqlCommand = New SqlCommand()
                    With comm
                        .CommandType = CommandType.Text
                        .CommandText = "Select idProducto,idEmpresa,Identificador,Producto, isnull(PrecioCompra,0) as Costo FROM Productos P " &
                                               " WHERE (CodigoDeBarras = @CodProd or Identificador = @CodProd) And idEmpresa = @idEmp  and isNull(P.Estatus,'A') = 'A' "
                        .Parameters.AddWithValue("@codProd", codProd)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)


                        .Connection = conn
                        .Connection.Open()

                        Using oDr As SqlDataReader = .ExecuteReader()
                            oDr.Read()
                            If oDr.HasRows Then
                                Datos(0) = oDr("idProducto")        'Id Producto
                                Datos(1) = oDr("idEmpresa")         'Id Empresa
                                Datos(2) = oDr("Identificador")     'Identificador
                                Datos(3) = oDr("Producto")          'Producto
                                Datos(4) = oDr("Costo")             'Precio Costo

                                lblNombreProducto.Text = Datos(3)
                                txtidProducto.Text = Datos(0)
                                txtDescripcion.Text = Datos(3)
                                txtPrecioCosto.Text = Datos(4)

                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception

            Finally
                If conn.State = ConnectionState.Open Then conn.Close()
            End Try
        End Using

        Return Datos

    End Function

    ''' <summary>
    ''' Copies the chosen product's identifier into the search box, which fires TextChanged and
    ''' reruns the search, then loads the product by id; focus moves to the description even after
    ''' an error, which hides the popup through txtDescripcion_Enter.
    ''' </summary>
    Private Sub dgProductos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgProductos.CellContentClick
        Dim rowIndex As Integer
        Dim Id As Integer
        Try
            rowIndex = e.RowIndex
            If rowIndex >= 0 Then
                Id = sender.Rows(rowIndex).Cells("idProducto").Value
                txtIdentificador.Text = sender.Rows(rowIndex).Cells("Identificador").Value
                arrDatosProducto = fnDatosProducto(Id)
            End If

        Catch ex As Exception
            ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        txtDescripcion.Focus()
    End Sub

    ''' <summary>
    ''' Makes the first row current on column 1 because column 0 is hidden, and a hidden cell cannot
    ''' be the current cell.
    ''' </summary>
    Private Sub dgProductos_Enter(sender As Object, e As System.EventArgs) Handles dgProductos.Enter
        If dgProductos.RowCount > 0 Then
            dgProductos.Rows(0).Selected = True
            dgProductos.CurrentCell = dgProductos.Rows(0).Cells(1)
        End If
    End Sub

    ''' <summary>
    ''' Marking Enter handled stops the grid from moving to the next row; KeyUp then moves focus
    ''' away, and the resulting Leave loads the highlighted product.
    ''' </summary>
    Private Sub dgProductos_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgProductos.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub

    Private Sub dgProductos_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgProductos.KeyUp
        If e.KeyCode = Keys.Enter Then

            txtDescripcion.Focus()
        End If
    End Sub

    ''' <summary>
    ''' When focus leaves the popup the product on the selected row is loaded and the popup hidden;
    ''' a failure while reading the row shows a prompt instead.
    ''' </summary>
    Private Sub dgProductos_Leave(sender As Object, e As System.EventArgs) Handles dgProductos.Leave
        Dim rowIndex As Integer
        Dim Id As Integer
        Try
            If dgProductos.RowCount > 0 Then
                If dgProductos.SelectedCells.Count > 0 Then

                    rowIndex = dgProductos.SelectedCells(1).RowIndex
                    Id = dgProductos.Rows(rowIndex).Cells("idProducto").Value
                    If rowIndex >= 0 Then
                        txtIdentificador.Text = dgProductos.Rows(rowIndex).Cells("Identificador").Value
                        arrDatosProducto = fnDatosProducto(Id)
                    End If
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        dgProductos.Visible = False
    End Sub

    ''' <summary>
    ''' Hides the popup however the user reaches the description box.
    ''' </summary>
    Private Sub txtDescripcion_Enter(sender As Object, e As System.EventArgs) Handles txtDescripcion.Enter
        dgProductos.Visible = False
    End Sub

    ''' <summary>
    ''' Area is length times width: 2.5 and 1.2 give 3.0; the result stays 0 unless both are
    ''' positive.
    ''' </summary>
    Private Function CalculaM2() As Double
        CalculaM2 = 0

        If CDbl(txtPrecioLargo.Text.Trim) > 0 And CDbl(txtPrecioAncho.Text.Trim) > 0 Then
            Try
                CalculaM2 = CDbl(txtPrecioLargo.Text.Trim) * CDbl(txtPrecioAncho.Text.Trim)
            Catch ex As Exception
                ShowErrorMessage("Teclee número valido.", DatosEmpresa.Nombre)
                CalculaM2 = 0
            End Try
        End If
    End Function

    ''' <summary>
    ''' Shared by the length and width boxes; blank text passes without a message, while zero,
    ''' negative or non-numeric text shows a prompt and returns focus to the box that was left.
    ''' </summary>
    Private Sub txtPrecioLargo_Leave(sender As Object, e As System.EventArgs) Handles txtPrecioLargo.Leave, txtPrecioAncho.Leave
        If sender.Text <> "" Then
            Try
                If CDbl(sender.Text.Trim.Replace(" ", "")) > 0 Then
                    txtMetroCuadrado.Text = CalculaM2()
                Else
                    ShowErrorMessage("Teclee número.", DatosEmpresa.Nombre)
                    sender.Focus()
                    Exit Sub
                End If
            Catch ex As Exception
                ShowErrorMessage("Teclee número.", DatosEmpresa.Nombre)
                sender.Focus()
                Exit Sub
            End Try

        End If
    End Sub

End Class
