' Lists, adds, edits and deletes the PedidoViaje trip rows of the single order id given to the
' constructor. Load fills the unit combo, builds hsFields and triggers the first search. hsFields
' maps each control name to a column name and two codes, and is handed to the shared helpers that
' clear, validate, insert, update, fill from the grid and delete. strOptType is the shared mode:
' empty means the next save inserts, and "U", set by picking a grid row, means it updates. Every
' save or delete ends by clearing the fields and searching again.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos.datos

Public Class frmPedidoViaje

    Dim Buscando As Boolean = False
    Private vidPedido As Integer
    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())

    ''' <summary>
    ''' The shape and border are set before InitializeComponent. The id is kept for Load, clearing
    ''' and searching.
    ''' </summary>
    Sub New(ByVal idPedido As Integer)
        Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        vidPedido = idPedido

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub frmAjusteExistencias_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ModuleGenerales.FillUnidaddesTransportista(cbUnidad)

        txtidPedido.Text = vidPedido
        ' Reads the supplier name from the default instance of frmTransporteOrdenCompra, so it
        ' shows whatever that form currently holds.
        lblCliente.Text = frmTransporteOrdenCompra.txtNombreProveedor.Text

        'Configuracion del form.
        strTableName = "PedidoViaje"
        ' Keys must match control names on this form, because the helpers locate the controls by
        ' these strings.
        hsFields.Add("txtidPedidoViaje", {"idPedidoViaje", "KA", "V"})
        hsFields.Add("txtidPedido", {"idPedido", "M", "V"})
        hsFields.Add("txtOrigen", {"Origen", "M", "V"})
        hsFields.Add("txtDestino", {"Destino", "M", "V"})
        hsFields.Add("cbUnidad", {"idUnidad", "M", "N"})
        hsFields.Add("txtFechaViaje", {"FechaViaje", "M", "D"})

        ' Loads the grid once the combo is filled. It runs with the combo's initial selection.
        btnBuscar.PerformClick()

    End Sub

    ''' <summary>
    ''' Clearing the mode makes the next save an insert. Rewriting the order id keeps new rows tied
    ''' to this order.
    ''' </summary>
    Private Sub btnLimpiar_Click(sender As System.Object, e As System.EventArgs) Handles btnLimpiar.Click
        AddItem(dgPedidoViaje, hsFields, Me)
        strOptType = String.Empty
        txtidPedido.Text = vidPedido
        LimpiaTodo()
    End Sub

    Private Sub LimpiaTodo()
        cbUnidad.SelectedValue = "0"
        txtOrigen.Text = ""
        txtDestino.Text = ""
        ' The mask's empty text trims to "/  /", which is exactly the value txtFecha_Leave skips.
        txtFechaViaje.Text = "  /  /    "
        cbUnidad.Focus()
    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        Try
            Using objConn As New SqlConnection(StringConection)
                ' An empty mode inserts and "U" updates. Any other value saves nothing.
                If String.IsNullOrEmpty(strOptType) Then
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The key field is forced to "0" before the insert.
                        txtidPedidoViaje.Text = "0"
                        CreateItem(hsFields, strTableName, Me, objConn)
                    End If
                Else
                    If strOptType = "U" Then
                        If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                            UpdateItem(dgPedidoViaje, hsFields, strTableName, Me, objConn, DatosEmpresa.Nombre)
                        End If
                        ' The mode resets even when validation fails, so the next save after a
                        ' rejected update inserts.
                        strOptType = String.Empty
                    End If
                End If
            End Using
            ' These run whether or not validation passed, so the typed values are cleared either
            ' way.
            btnLimpiar.PerformClick()
            btnBuscar.PerformClick()
            LimpiaTodo()

        Catch ex As Exception
            ' A message naming the unique index idx_ProductoSerie gets a short text. All others
            ' are shown as raised.
            If InStr(ex.Message, "idx_ProductoSerie") > 0 Then
                ShowErrorMessage("Serie existe.", DatosEmpresa.Nombre)
            Else
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub

    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub dgAjuste_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgPedidoViaje.CellClick
        Try
            ' Update mode is entered only when the grid has rows.
            If dgPedidoViaje.RowCount > 0 Then
                FillControlsOnSelectRow(sender, hsFields, Me)
                strOptType = "U"
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgAjuste_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles dgPedidoViaje.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                ' Needs at least two selected cells. Fewer throws, and the Catch below reports it.
                Dim iRowIndex As Integer = dgPedidoViaje.SelectedCells(1).RowIndex
                Dim nKey As Integer = e.KeyValue
                ' Reloads the fields only after Up, Down, Enter, PageUp or
                ' PageDown. Other keys leave them as they are.
                If nKey = Keys.Up Or nKey = Keys.Down Or nKey = Keys.Enter Or nKey = Keys.PageUp Or nKey = Keys.PageDown Then
                    FillControlsOnSelectRow(sender, hsFields, Me)
                    strOptType = "U"
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Buscando = True
        Using objConn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim strQuery As New StringBuilder

                strQuery.Append("SELECT idPedidoViaje  ")
                strQuery.Append(",idPedido  ")
                strQuery.Append(",idUnidad  ")
                strQuery.Append(",TU.Unidad  ")
                strQuery.Append(",Origen  ")
                strQuery.Append(",Destino  ")
                strQuery.Append(",FechaViaje  ")
                strQuery.Append("FROM PedidoViaje PV   with (NOLOCK) ")
                strQuery.Append("INNER JOIN TransportistaUnidades TU  with (NOLOCK) ON TU.idTransporteUnidad = PV.idUnidad  ")
                ' The order id and unit are appended as integers. For order 15 and unit 3 the tail
                ' reads "WHERE idPedido = 15 AND idUnidad = 3 ORDER BY FechaViaje".
                strQuery.Append("WHERE idPedido =  ")
                strQuery.Append(vidPedido)

                ' Index 0 leaves out the unit filter and lists every trip of the order.
                If cbUnidad.SelectedIndex > 0 Then
                    strQuery.Append(" AND idUnidad = ")
                    strQuery.Append(CInt(cbUnidad.SelectedValue))
                End If
                strQuery.Append(" ORDER BY FechaViaje")
                dgPedidoViaje.DataSource = LoadDataSet(strQuery.ToString, objConn)
                ' These names must match the SELECT list. "Unidad" comes from TU.Unidad.
                dgPedidoViaje.Columns("idPedidoViaje").Visible = False
                dgPedidoViaje.Columns("idPedido").Visible = False
                dgPedidoViaje.Columns("idUnidad").Visible = False
                dgPedidoViaje.Columns("Origen").Width = 250
                dgPedidoViaje.Columns("Destino").Width = 250
                dgPedidoViaje.Columns("Unidad").Width = 250
                dgPedidoViaje.ClearSelection()
                strQuery = Nothing

            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Finally restores the flag and cursor even when the query or the column setup
                ' throws.
                Buscando = False
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnEliminar_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminar.Click
        Using objConn As New SqlConnection(StringConection)
            Dim rowsEffected As Integer = DeleteItemLocal(dgPedidoViaje, hsFields, strTableName, objConn, DatosEmpresa.Nombre)
            ' The mode is reset only when one row was removed and the grid is now empty. The clear
            ' below resets it in any case.
            If rowsEffected = 1 And dgPedidoViaje.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
        btnLimpiar.PerformClick()
        btnBuscar.PerformClick()
    End Sub

    ''' <summary>
    ''' Enter in the unit combo or the origin box saves. Destination and date are not wired to this.
    ''' </summary>
    Private Sub txtSerie_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cbUnidad.KeyPress, txtOrigen.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            btnGuardar.PerformClick()
        End If
    End Sub
    Private Sub txtFecha_Leave(sender As System.Object, e As System.EventArgs) Handles txtFechaViaje.Leave
        ' Only text that is not the empty mask is checked.
        If txtFechaViaje.Text.Trim <> "/  /" Then
            Try
                ' Ten characters without spaces means every mask position was filled. A partial
                ' entry is rejected and focus returns to the box.
                If txtFechaViaje.Text.Trim.Replace(" ", "").Length = 10 Then
                    ' The assignment converts the text to a Date with the current culture. Text
                    ' that cannot be read as a date throws and reaches the same message.
                    Dim date2 As Date = txtFechaViaje.Text
                Else
                    ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                    txtFechaViaje.Focus()
                    Exit Sub
                End If
            Catch ex As Exception
                ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                txtFechaViaje.Focus()
            End Try
        End If
    End Sub

End Class
