' Lets the user pick a customer, load its stored record and open dialogs to search for and print
' quotations. A customer is resolved by RFC through fnBuscarCliente, by the live-filtered grid
' dgClientes, or through the frmClientes dialog. Each path ends in fnDatosCliente, whose returned
' array replaces arrDatosCliente. Slot 0 of that array holds the customer id, and an empty slot 0
' means no customer is resolved. The Buscando flag turns off the live grid search once the
' quotation search dialog has been opened, and LimpiaTodo turns it back on.
Imports ClassDatos

Public Class frmPolizasCliente

    ''' <summary>
    ''' Shared customer record with slots 0 to 32; fnDatosCliente fills slots 0 to 25 in the order
    ''' of its reader columns, and the tooltip reads slots 3 to 14 by position, so both must change
    ''' together.
    ''' </summary>
    Public arrDatosCliente(32) As String
    ''' <summary>
    ''' Set True by btnBuscar_Click and False only by LimpiaTodo; while True, typing in or entering
    ''' txtCodigoCliente does not run BuscarClientes.
    ''' </summary>
    Private Buscando As Boolean = False
    Private fecha As Date
    ''' <summary>
    ''' The Telerik shape and border are set before InitializeComponent, giving rounded corners with
    ''' a 12 radius and no visible border width.
    ''' </summary>
    Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)

        'This property is used to set the border color of the form.
        Me.BorderColor = Color.Gray

        Me.BorderWidth = 0

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Writes only arrDatosCliente(0) and returns the number of rows SPBuscarCliente gives for this
    ''' RFC in the current company. Slot 0 keeps an id only on an exact single match: with two rows,
    ''' the first sets the id and the second blanks it. With no rows, slot 0 is left as it was, so
    ''' callers must clear it first. On an error it is blanked and the message shown.
    ''' </summary>
    Private Function fnBuscarCliente(ByVal RFCCli As String) As Integer
        Dim intRows As Integer = 0

        Using cnCliente As New SqlClient.SqlConnection(StringConection)
            Try
                Using cmdCliente As New SqlClient.SqlCommand
                    With cmdCliente
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of 0 lets the stored procedure run with no time limit.
                        .CommandTimeout = 0
                        .CommandText = "SPBuscarCliente"
                        .Parameters.AddWithValue("@RFCCli", RFCCli)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                        .Connection = cnCliente
                        .Connection.Open()

                        Using drCliente As SqlClient.SqlDataReader = .ExecuteReader
                            Do While drCliente.Read
                                intRows += 1
                                arrDatosCliente(0) = drCliente.Item("idCliente")
                                If intRows > 1 Then arrDatosCliente(0) = ""
                            Loop
                        End Using
                    End With
                End Using
            Catch ex As Exception
                arrDatosCliente(0) = ""
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If cnCliente.State = ConnectionState.Open Then cnCliente.Close()
            End Try
        End Using

        Return intRows
    End Function

    ''' <summary>
    ''' Builds and returns a new array rather than writing arrDatosCliente, so callers must assign
    ''' the result. Only the first row of SPBuscarClienteXID is read. With no row, every slot from 0
    ''' to 31 is blank and txtNombreCliente is left unchanged. Exceptions are swallowed, so a
    ''' failure partway returns the slots filled so far with the rest blank.
    ''' </summary>
    Public Function fnDatosCliente(ByVal idCli As String) As String()
        Dim arrDatos(32) As String
        Dim i As Integer
        Using cnCliente As New SqlClient.SqlConnection(StringConection)
            Try
                ' Pre-blanking makes an empty or failed lookup return empty strings instead of
                ' Nothing in slots 0 to 31.
                For i = 0 To 31
                    arrDatos(i) = ""
                Next
                Using cmdCliente As New SqlClient.SqlCommand
                    With cmdCliente
                        .CommandType = CommandType.StoredProcedure
                        .CommandTimeout = 0
                        .CommandText = "SPBuscarClienteXID"
                        .Parameters.AddWithValue("@idCli", idCli)
                        .Connection = cnCliente
                        If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                        Using drCliente As SqlClient.SqlDataReader = .ExecuteReader
                            ' Read is called once before HasRows, so only the first row can be
                            ' copied.
                            drCliente.Read()
                            If drCliente.HasRows Then
                                arrDatos(0) = drCliente.Item("idCliente")
                                arrDatos(1) = drCliente.Item("idEmpresa")
                                arrDatos(2) = drCliente.Item("CodigoCliente")
                                arrDatos(3) = drCliente.Item("Nombre")
                                arrDatos(4) = drCliente.Item("RFC")
                                arrDatos(5) = drCliente.Item("Calle")
                                arrDatos(6) = drCliente.Item("NumeroExterior")
                                arrDatos(7) = drCliente.Item("NumeroInterior")
                                arrDatos(8) = drCliente.Item("Colonia")
                                arrDatos(9) = drCliente.Item("Localidad")
                                arrDatos(10) = drCliente.Item("Referencia")
                                arrDatos(11) = drCliente.Item("Municipio")
                                arrDatos(12) = drCliente.Item("Estado")
                                arrDatos(13) = drCliente.Item("Pais")
                                arrDatos(14) = drCliente.Item("CodigoPostal")
                                arrDatos(15) = drCliente.Item("Contacto")
                                arrDatos(16) = drCliente.Item("Telefonos")
                                arrDatos(17) = drCliente.Item("email")
                                arrDatos(18) = drCliente.Item("PaginaWeb")
                                arrDatos(19) = drCliente.Item("NumCtaPago")
                                arrDatos(20) = drCliente.Item("isMayorista")
                                arrDatos(21) = drCliente.Item("Saldo")
                                arrDatos(22) = drCliente.Item("LimiteCredito")
                                arrDatos(23) = drCliente.Item("PorcentajeDescuento")
                                arrDatos(24) = drCliente.Item("ClaveEstado")
                                arrDatos(25) = drCliente.Item("ClavePais")
                                ' The name box is filled here as a side effect, so every caller
                                ' that loads a customer also refreshes the displayed name.
                                Me.txtNombreCliente.Text = arrDatos(3)
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If cnCliente.State = ConnectionState.Open Then cnCliente.Close()
            End Try
        End Using


        Return arrDatos
    End Function

    ''' <summary>
    ''' Sets the company id, resets the form, which also preloads the default customer, and then
    ''' puts focus on the customer search button.
    ''' </summary>
    Private Sub frmCotizaciones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
        Call LimpiaTodo()
        btnBuscarCliente.Focus()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Passes the current text to the dialog as its RFC and, after it closes, copies back its RFC
    ''' and loads the customer whose id is in the dialog's txtidCliente. The load runs even if the
    ''' dialog was cancelled, using whatever id it holds.
    ''' </summary>
    Private Sub btnBuscarCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarCliente.Click
        Using frmClientes As New jalviTo.frmClientes
        With frmClientes
            .StartPosition = FormStartPosition.CenterScreen
            .txtRFC.Text = Me.txtCodigoCliente.Text
            .ShowDialog()
            Me.txtCodigoCliente.Text = .txtRFC.Text
            Me.arrDatosCliente = Me.fnDatosCliente(.txtidCliente.Text)
            Me.txtNombreCliente.Focus()
        End With
        End Using
    End Sub

    ''' <summary>
    ''' An empty box shows a hint to type the RFC. Otherwise the tooltip lists slots 3 to 14 of the
    ''' loaded record, one field per line separated by vbCr.
    ''' </summary>
    Private Sub txtCodigoCliente_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoCliente.MouseEnter

        If String.IsNullOrEmpty(Me.txtCodigoCliente.Text) Then
            ToolTip1.SetToolTip(Me.txtCodigoCliente, "Teclee RFC del cliente.")
        Else
            Dim strToolTipText As String = "Nombre    : " & arrDatosCliente(3) & vbCr & _
            "RFC       : " & arrDatosCliente(4) & vbCr & _
            "Calle     : " & arrDatosCliente(5) & vbCr & _
            "No.Ext    : " & arrDatosCliente(6) & vbCr & _
            "No.Int    : " & arrDatosCliente(7) & vbCr & _
            "Colonia   : " & arrDatosCliente(8) & vbCr & _
            "Localidad : " & arrDatosCliente(9) & vbCr & _
            "Referencia: " & arrDatosCliente(10) & vbCr & _
            "Municipio : " & arrDatosCliente(11) & vbCr & _
            "Estado    : " & arrDatosCliente(12) & vbCr & _
            "País      : " & arrDatosCliente(13) & vbCr & _
            "C.Postal  : " & arrDatosCliente(14) & vbCr
            ToolTip1.SetToolTip(Me.txtCodigoCliente, strToolTipText)

        End If
    End Sub

    ''' <summary>
    ''' Returns True only when a customer id is loaded in slot 0 and the RFC box is not empty.
    ''' </summary>
    Private Function ValidaCamposEncabezado() As Boolean
        If arrDatosCliente(0) = "" Or _
           String.IsNullOrEmpty(txtCodigoCliente.Text) Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Restores the blank state, takes the date from the server, disables printing and clears slots
    ''' 0 to 31. It then loads a fixed default RFC.
    ''' </summary>
    Public Sub LimpiaTodo()
        Me.btnImprimir.Enabled = False
        Me.txtidPoliza.Text = ""
        Me.txtFecha.Text = fnFechaServidor()
        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
        Me.txtNumeroPoliza.Text = ""
        Me.txtCodigoCliente.Text = ""
        Me.txtObservaciones.Text = ""
        Me.txtNombreCliente.Text = ""
        Me.txtRutaPDF.Text = ""
        Dim i As Integer
        For i = 0 To 31
            arrDatosCliente(i) = ""
        Next
        ' Reset before the RFC is assigned, so the TextChanged below runs the live grid search
        ' again.
        Buscando = False

        ' Assigning Text raises txtCodigoCliente_TextChanged, which shows the grid and runs
        ' BuscarClientes for this RFC before the lookup below.
        Me.txtCodigoCliente.Text = "XAXX010101000"
        Call Me.fnBuscarCliente(Me.txtCodigoCliente.Text)

        ' The details are loaded only when fnBuscarCliente found exactly one match, because
        ' otherwise slot 0 stays blank from the loop above.
        If arrDatosCliente(0) <> "" Then Me.arrDatosCliente = Me.fnDatosCliente(arrDatosCliente(0))

    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        Call LimpiaTodo()
    End Sub

    ''' <summary>
    ''' The quotation id in txtidPoliza must be numeric for CInt. Together with the PDF path, it is
    ''' passed to the print dialog.
    ''' </summary>
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        If Not String.IsNullOrEmpty(txtidPoliza.Text) Then
            Me.Refresh()

            Dim frmImpCot As New jalviTo.frmImprimirCotizacion(CInt(txtidPoliza.Text), _
                                                                  txtRutaPDF.Text)
            With frmImpCot
                .StartPosition = FormStartPosition.CenterScreen
                .ShowDialog()
            End With
            frmImpCot = Nothing
            GC.Collect()
        Else
            datos.ShowErrorMessage("Debe seleccionar una cotización.", DatosEmpresa.Nombre)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Turns off the live customer search from here on. Only LimpiaTodo turns it back on.
    ''' </summary>
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Buscando = True
        Dim frmBuscarCot As New frmBuscarCotizacion
        With frmBuscarCot
            .StartPosition = FormStartPosition.CenterScreen
            .ShowDialog()
        End With
        frmBuscarCot = Nothing
        GC.Collect()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Cursor.Current = Cursors.WaitCursor

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' A trimmed text of "/  /" means only the separators are present, and it is accepted as an
    ''' empty date. Otherwise the text must be exactly 10 characters, as in a dd/mm/yyyy pattern,
    ''' and must convert with CDate. The parsed value is discarded because this is validation only.
    ''' Either failure shows the same message and returns focus to the box.
    ''' </summary>
    Private Sub txtFecha_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFecha.Leave

        If txtFecha.Text.Trim() <> "/  /" Then
            Try
                If txtFecha.Text.Trim().Length = 10 Then
                    Dim dtFecha As Date = CDate(txtFecha.Text)
                Else
                    datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                    txtFecha.Focus()
                    Exit Sub
                End If
            Catch ex As Exception
                datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                txtFecha.Focus()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The grid is hidden first, so it reappears only when a search actually runs.
    ''' </summary>
    Private Sub txtCodigoCliente_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoCliente.Enter

        dgClientes.Visible = False
        If Not Buscando Then
            If txtCodigoCliente.Text.Length > 0 Then
                dgClientes.Visible = True
                Call Me.BuscarClientes()

            Else
                dgClientes.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lists the current company's customers with their last observation and seller name. The left
    ''' join keeps customers that have no commissioner, with an empty Vendedor. Non-empty text is
    ''' matched as a substring of the RFC or the name, and results are sorted by name. The search
    ''' button shows a wait cursor during the query and gets the hand cursor back in Finally, even
    ''' when the query fails.
    ''' </summary>
    Private Sub BuscarClientes()
        Using dbConn As New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                Dim strSQL As New System.Text.StringBuilder

                strSQL.Append("SELECT idCliente,RFC,C.Nombre,Calle,Colonia,Municipio, ")
                strSQL.Append("isNull(dbo.fnUltimaObservacionCliente(idCliente),'') as Observaciones,   ")
                strSQL.Append("isNull(CM.Nombre,'') as Vendedor ")
                strSQL.Append("FROM Cliente  C ")
                strSQL.Append("LEFT OUTER JOIN  Comisionista CM On C.idComisionista= CM.idComisionista ")
                strSQL.Append(" Where  C.idEmpresa =")
                strSQL.Append(DatosEmpresa.idEmpresa)
                If txtCodigoCliente.Text.Trim().Length > 0 Then
                    ' Doubling single quotes keeps the SQL literal intact, so typing a'b becomes
                    ' a''b inside the LIKE pattern.
                    Dim strFiltro As String = Me.txtCodigoCliente.Text.Trim().Replace("'", "''")
                    strSQL.Append(" and (RFC like '%")
                    strSQL.Append(strFiltro).Append("%' ")
                    strSQL.Append(" Or  C.Nombre like '%")

                    strSQL.Append(strFiltro).Append("%') ")

                End If
                strSQL.Append(" ORDER BY C.Nombre")

                dgClientes.DataSource = datos.LoadDataSet(strSQL.ToString, dbConn)
                ' The id column stays in the data source so the click and leave handlers can read
                ' it, but it is hidden from view.
                dgClientes.Columns("idCliente").Visible = False
                dgClientes.Columns("RFC").Width = 100
                dgClientes.Columns("Nombre").Width = 400
                dgClientes.Columns("Calle").Width = 100
                dgClientes.Columns("Colonia").Width = 100
                dgClientes.Columns("Municipio").Width = 100
                dgClientes.ClearSelection()

                strSQL = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Re-queries the grid on every text change, including changes made by code such as LimpiaTodo
    ''' and the grid handlers.
    ''' </summary>
    Private Sub txtCodigoCliente_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoCliente.TextChanged

        If Not Buscando Then
            If txtCodigoCliente.Text.Length > 0 Then
                dgClientes.Visible = True
                Call Me.BuscarClientes()

            Else
                dgClientes.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' A RowIndex of -1 means the header was clicked and is ignored. Setting the RFC text fires
    ''' TextChanged, which re-runs the search with that RFC before the customer is loaded.
    ''' </summary>
    Private Sub dgClientes_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgClientes.CellContentClick

        Try
            Dim intidCliente As Integer
            Dim intRowIndex As Integer = e.RowIndex()
            If Not intRowIndex < 0 Then
                intidCliente = sender.Rows(intRowIndex).Cells("idCliente").Value
                Me.txtCodigoCliente.Text = sender.Rows(intRowIndex).Cells("RFC").Value
                Me.arrDatosCliente = Me.fnDatosCliente(intidCliente)
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione el cliente.", DatosEmpresa.Nombre)
        End Try

    End Sub

    ''' <summary>
    ''' Column 1 is RFC, following the SELECT order. It is used because the hidden idCliente column
    ''' cannot be the current cell.
    ''' </summary>
    Private Sub dgClientes_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgClientes.Enter
        If dgClientes.RowCount > 0 Then
            dgClientes.Rows(0).Selected = True
            dgClientes.CurrentCell = dgClientes.Rows(0).Cells(1)
        End If
    End Sub

    ''' <summary>
    ''' Marking Enter as handled keeps the grid from moving down a row, so the row that is current
    ''' when the key is released stays selected.
    ''' </summary>
    Private Sub dgClientes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgClientes.KeyDown
        If e.KeyCode = Keys.Enter Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Moving focus away raises dgClientes_Leave, which loads the selected row's customer.
    ''' </summary>
    Private Sub dgClientes_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgClientes.KeyUp
        If e.KeyCode = Keys.Enter Then
            Me.txtNombreCliente.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Loads the selected row's customer when the grid loses focus. With no rows, it clears the
    ''' record and the name box and reports that the customer does not exist. Any error shows a
    ''' prompt to select a customer. The grid is hidden in every case.
    ''' </summary>
    Private Sub dgClientes_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgClientes.Leave
        Dim intRowIndex As Integer
        Dim intidCliente As Integer
        Try
            If dgClientes.RowCount > 0 Then
                If dgClientes.SelectedCells.Count > 0 Then
                    intRowIndex = dgClientes.SelectedCells(1).RowIndex()
                    intidCliente = dgClientes.Rows(intRowIndex).Cells("idCliente").Value
                    ' The row's id is read before this check, so a negative index would already
                    ' have thrown into the Catch.
                    If intRowIndex >= 0 Then
                        Me.txtCodigoCliente.Text = dgClientes.Rows(intRowIndex).Cells("RFC").Value
                        Me.arrDatosCliente = Me.fnDatosCliente(intidCliente)
                    End If
                End If

            Else
                Dim i As Integer
                For i = 0 To 31
                    arrDatosCliente(i) = ""
                Next
                Me.txtNombreCliente.Text = ""
                MessageBox.Show("Cliente no existe", DatosEmpresa.Nombre)
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione Cliente", DatosEmpresa.Nombre)
        End Try
        dgClientes.Visible = False
    End Sub

    ''' <summary>
    ''' Hides the search grid when focus moves to the observations box.
    ''' </summary>
    Private Sub txtObservaciones_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtObservaciones.Enter
        dgClientes.Visible = False
    End Sub

    ''' <summary>
    ''' Enter resolves the typed RFC directly. Slot 0 is blanked first, so a missing or ambiguous
    ''' RFC passes an empty id to fnDatosCliente, which returns a blank record.
    ''' </summary>
    Private Sub txtCodigoCliente_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigoCliente.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            Me.arrDatosCliente(0) = ""
            Call Me.fnBuscarCliente(Me.txtCodigoCliente.Text)
            Me.arrDatosCliente = Me.fnDatosCliente(Me.arrDatosCliente(0))
            Me.txtNombreCliente.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Entering the name box hides the search grid, including after an Enter key in the grid moves
    ''' focus here.
    ''' </summary>
    Private Sub txtNombreCliente_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNombreCliente.Enter
        dgClientes.Visible = False
    End Sub

    Private Sub btnMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMail.Click
    End Sub
 End Class
