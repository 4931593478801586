' A dialog for editing the "otro pago" rows of one payroll movement, whose id comes in through the
' constructor. On load it reads the stored rows from NOMINA_MovimientosOtroPago into
' dgDetalleOtroPago and shows their total. The user picks a type from NOMINA_TipoOtroPago, either
' by typing a key or through the filtered lookup grid dgTipoOtroPago, fills in the amounts and
' adds rows to the detail grid. Saving deletes every stored row for the movement and inserts the
' grid rows again in one transaction. The chosen type lives in arrOtroPago between handlers: index
' 0 is the id, 1 the key and 2 the description; fnDatosOtroPago fills it and LimpiaCamposOtroPago
' clears it.
Imports ClassDatos.datos
Imports System.Data.SqlClient
Imports System.Text

Public Class frmOtrosPagos33
    ''' <summary>
    ''' Movement id given to the constructor. Both the load and the save use it, so the rows that
    ''' are read are the same rows that get rewritten.
    ''' </summary>
    Dim ld_idNominaMovimiento As Integer
    ''' <summary>
    ''' Declares six elements, indexes 0 to 5. Only 0 to 2 are ever read, and an empty index 0 means
    ''' no type matched.
    ''' </summary>
    Dim arrOtroPago(5) As String
    Public Sub New(idNominaMovimiento As Integer)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        ld_idNominaMovimiento = idNominaMovimiento
    End Sub
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Recomputes the total from every detail row on each call instead of adjusting a running
    ''' value, so adds and deletes cannot drift. For example, rows of 100 and 250.5 give 350.5,
    ''' shown as currency in the current culture's format.
    ''' </summary>
    Private Sub ActualizaTotal()
        Dim dTotal As Double = 0

        For i As Integer = 0 To dgDetalleOtroPago.Rows.Count - 1
            dTotal += CDbl(dgDetalleOtroPago.Rows(i).Cells("clImporteOtroPago").Value)
        Next

        txtTotalOtroPago.Text = Format(dTotal, "c")
    End Sub
    ''' <summary>
    ''' Clears the grid and refills it from the database. The values passed to Rows.Add must follow
    ''' the grid's column order: stored id first, then type, key, concept and the amounts.
    ''' </summary>
    Public Sub BuscarDetallesOtroPago(ByVal idNominaMov As Integer)
        dgDetalleOtroPago.RowCount = 0
        Using _sqlConexion As New SqlConnection(StringConection)
            Try
                Dim _sqlComand As New SqlCommand
                Using _sqlComand
                    With _sqlComand
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT  idNominaOtroPago,idNominaMovimiento ,TipoOtroPago  ,ClaveOtroPago ,ConceptoOtroPago  ,ImporteOtroPago,SubsidioCausado ,SaldoAFavor ,Anno ,RemanenteSalFav " & _
                                        "FROM NOMINA_MovimientosOtroPago WHERE idNominaMovimiento = @idMov  "

                        .Parameters.AddWithValue("@idMov", idNominaMov)

                        .Connection = _sqlConexion
                        .Connection.Open()
                        Dim dr As SqlDataReader = .ExecuteReader()
                        Using dr
                            While dr.Read
                                dgDetalleOtroPago.Rows.Add(dr("idNominaOtroPago"), dr("TipoOtroPago"), dr("ClaveOtroPago"), dr("ConceptoOtroPago"), dr("ImporteOtroPago"), dr("SubsidioCausado"), dr("SaldoAFavor"), dr("Anno"), dr("RemanenteSalFav"))
                                ' The total is recomputed after each row is read, so the last call
                                ' leaves the full sum. With no stored rows this line never runs
                                ' and the total box keeps its previous text.
                                ActualizaTotal()
                            End While
                            dr.Close()
                        End Using
                    End With
                End Using

            Catch ex As Exception
                ' Saving deletes all stored rows and re-inserts whatever the grid holds. Disabling
                ' Guardar after a failed load stops a partly filled grid from replacing the stored
                ' rows.
                btnGuardar.Enabled = False
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If _sqlConexion.State = ConnectionState.Open Then
                    _sqlConexion.Close()
                End If
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Each command from GuardarDetalleOtroPago is given this connection and transaction before it
    ''' runs, so the delete and the inserts are committed together or rolled back together.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Using _sqlConexion = New SqlConnection(StringConection)
            _sqlConexion.Open()
            Using _sqlCommand = _sqlConexion.CreateCommand

                Dim _sqlTran As SqlTransaction = _sqlConexion.BeginTransaction
                _sqlCommand.Connection = _sqlConexion
                _sqlCommand.Transaction = _sqlTran

                Try
                    'Guardar detalle.
                    ''--------------------------------------------
                    For Each det As SqlCommand In GuardarDetalleOtroPago(ld_idNominaMovimiento)
                        det.Connection = _sqlConexion
                        det.Transaction = _sqlTran
                        det.ExecuteNonQuery()
                    Next

                    _sqlTran.Commit()

                Catch ex As Exception

                    MessageBox.Show(ex.Message)

                    ' On any failure the rollback also undoes the initial DELETE, which leaves the
                    ' stored rows as they were before the save.
                    _sqlTran.Rollback()

                Finally
                    If _sqlConexion.State = ConnectionState.Open Then
                        _sqlConexion.Close()
                    End If

                End Try
            End Using
        End Using
        ' The form closes whether the transaction committed or rolled back.
        Me.Close()
    End Sub
    ''' <summary>
    ''' Builds, without running them, a DELETE of every row for the movement followed by one INSERT
    ''' per grid row. The caller runs them in list order, so the delete must stay first. Otherwise
    ''' it would also remove the rows just inserted. The commands have no connection here.
    ''' btnGuardar_Click attaches one.
    ''' </summary>
    Private Function GuardarDetalleOtroPago(ByVal idRecibo As Integer) As ArrayList
        Dim sqlCmd As SqlCommand
        Dim listSqlCmd As New ArrayList

        sqlCmd = New SqlCommand("DELETE FROM NOMINA_MovimientosOtroPago WHERE idNominaMovimiento = @idRecibo")
        sqlCmd.Parameters.AddWithValue("@idRecibo", idRecibo)
        listSqlCmd.Add(sqlCmd)

        For i As Integer = 0 To dgDetalleOtroPago.Rows.Count - 1
            ' All values are held as String, so numeric cells loaded from the database and text
            ' typed into the form both arrive here in string form.
            Dim TipoOtroPago, ClaveOtroPago, ConceptoOtroPago, ImporteOtroPago, SubsidioCausado, SaldoAFavor, Anno, RemanenteSalFav As String

            TipoOtroPago = dgDetalleOtroPago.Rows(i).Cells("clTipoOtroPago").Value
            ClaveOtroPago = dgDetalleOtroPago.Rows(i).Cells("clClaveOtroPago").Value
            ConceptoOtroPago = dgDetalleOtroPago.Rows(i).Cells("clConceptoOtroPago").Value
            ImporteOtroPago = dgDetalleOtroPago.Rows(i).Cells("clImporteOtroPago").Value
            SubsidioCausado = dgDetalleOtroPago.Rows(i).Cells("clSubsidioCausado").Value
            SaldoAFavor = dgDetalleOtroPago.Rows(i).Cells("clSaldoAFavor").Value
            Anno = dgDetalleOtroPago.Rows(i).Cells("clAnno").Value
            RemanenteSalFav = dgDetalleOtroPago.Rows(i).Cells("clRemanente").Value

            sqlCmd = New SqlCommand("INSERT INTO NOMINA_MovimientosOtroPago (idNominaMovimiento,TipoOtroPago,ClaveOtroPago ,ConceptoOtroPago,ImporteOtroPago,SubsidioCausado ,SaldoAFavor ,Anno ,RemanenteSalFav) " & _
                     " VALUES (@idRecibo,@TipoOtroPago,@ClaveOtroPago,@ConceptoOtroPago,@ImporteOtroPago,@SubsidioCausado,@SaldoAFavor,@Anno,@RemanenteSalFav);")
            With sqlCmd.Parameters
                .AddWithValue("@idRecibo", idRecibo)
                ' Empty cells come back as Nothing, and If(x, "") stores an empty string instead
                ' for the three text columns.
                .AddWithValue("@TipoOtroPago", If(TipoOtroPago, ""))
                .AddWithValue("@ClaveOtroPago", If(ClaveOtroPago, ""))
                .AddWithValue("@ConceptoOtroPago", If(ConceptoOtroPago, ""))
                ' Removes thousands separators and dollar signs so that a currency-formatted entry
                ' such as "$1,234.50" is sent as "1234.50".
                .AddWithValue("@ImporteOtroPago", ImporteOtroPago.Replace(",", "").Replace("$", ""))
                .AddWithValue("@SubsidioCausado", SubsidioCausado.Replace(",", "").Replace("$", ""))
                .AddWithValue("@SaldoAFavor", SaldoAFavor.Replace(",", "").Replace("$", ""))
                .AddWithValue("@Anno", Anno.Replace(",", "").Replace("$", ""))
                .AddWithValue("@RemanenteSalFav", RemanenteSalFav.Replace(",", "").Replace("$", ""))
            End With
            listSqlCmd.Add(sqlCmd)
        Next

        Return listSqlCmd
    End Function
    ''' <summary>
    ''' When focus returns to a type box that already holds text, the lookup grid is shown again and
    ''' refreshed. An empty box keeps it hidden.
    ''' </summary>
    Private Sub txtTipoOtroPago_Enter(sender As Object, e As EventArgs) Handles txtTipoOtroPago.Enter
        dgTipoOtroPago.Visible = False
        If txtTipoOtroPago.Text.Length > 0 Then
            dgTipoOtroPago.Visible = True
            BuscarTipoOtroPago()
        Else
            dgTipoOtroPago.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Fills the lookup grid with the types whose key or description contains the typed text,
    ''' ordered by key. "1=1" lets the optional filter start with " and" whether or not it is added.
    ''' Single quotes are doubled so the typed text stays inside the LIKE literal.
    ''' </summary>
    Private Sub BuscarTipoOtroPago()
        Using _sqlConexion As New System.Data.SqlClient.SqlConnection(StringConection)
            Try
                Dim _sqlComand As New StringBuilder
                With _sqlComand

                    .Append("SELECT idTipoOtroPago,ClaveTipoOtroPago,TipoOtroPago  ")
                    .Append("FROM NOMINA_TipoOtroPago ")
                    .Append(" Where  1=1 ")

                    If txtTipoOtroPago.Text.Trim.Length > 0 Then
                        .Append(" and (ClaveTipoOtroPago like '%")
                        .Append(txtTipoOtroPago.Text.Trim.Replace("'", "''")).Append("%' ")
                        .Append(" Or  TipoOtroPago like '%")
                        .Append(txtTipoOtroPago.Text.Trim.Replace("'", "''")).Append("%') ")
                    End If
                    .Append(" ORDER BY ClaveTipoOtroPago")

                End With

                dgTipoOtroPago.DataSource = ClassDatos.datos.LoadDataSet(_sqlComand.ToString, _sqlConexion)

                ' The column names come from the query's fields, so this layout can only be set
                ' after binding. The id column is hidden but stays available to the grid.
                dgTipoOtroPago.Columns("TipoOtroPago").Width = 250
                dgTipoOtroPago.Columns("idTipoOtroPago").Visible = False
                dgTipoOtroPago.Columns("TipoOtroPago").HeaderText = "Concepto otro pago"
                dgTipoOtroPago.Columns("ClaveTipoOtroPago").HeaderText = "Clave"
                dgTipoOtroPago.ClearSelection()

            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Enter (character 13) looks up the typed text as an exact type key. The label shows the
    ''' description, or is cleared when nothing matches, because index 2 is then empty. Focus moves
    ''' on only when a match was found.
    ''' </summary>
    Private Sub txtTipoOtroPago_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTipoOtroPago.KeyPress
        If e.KeyChar = Convert.ToChar(13) Then
            arrOtroPago = fnDatosOtroPago(txtTipoOtroPago.Text)

            lblTipoOtroPago.Text = arrOtroPago(2)

            If arrOtroPago(0) <> "" Then
                txtClaveOtroPago.Text = arrOtroPago(1)
                txtClaveOtroPago.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns a six-element array that starts as all empty strings. It is filled from the first
    ''' matching type, if any. With no match or a database error the entries stay empty, which
    ''' callers detect through index 0. The lookup label is also updated here directly.
    ''' </summary>
    Private Function fnDatosOtroPago(ByVal clave As String) As String()
        Dim arr(5) As String

        Using _sqlConexion As New System.Data.SqlClient.SqlConnection(StringConection)
            Try

                For i As Integer = 0 To 5
                    arr(i) = ""
                Next

                Using _sqlComand As New System.Data.SqlClient.SqlCommand
                    With _sqlComand
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT idTipoOtroPago,ClaveTipoOtroPago,TipoOtroPago " & _
                                                "FROM NOMINA_TipoOtroPago WHERE ClaveTipoOtroPago = @Clave  "

                        .Parameters.AddWithValue("@Clave", clave)

                        .Connection = _sqlConexion
                        .Connection.Open()
                        Dim dr As SqlDataReader = .ExecuteReader()
                        Using dr
                            ' Read is called once, before HasRows, so when there is a match the
                            ' first row's fields are current for the reads below.
                            dr.Read()
                            If dr.HasRows Then
                                arr(0) = dr("idTipoOtroPago")
                                arr(1) = dr("ClaveTipoOtroPago")
                                arr(2) = dr("TipoOtroPago")
                                arr(3) = ""
                                arr(4) = ""

                                lblTipoOtroPago.Text = arr(2)
                            End If
                        End Using
                    End With
                End Using

            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If _sqlConexion.State = ConnectionState.Open Then
                    _sqlConexion.Close()
                End If
            End Try
        End Using
        Return arr
    End Function
    ''' <summary>
    ''' The lookup query runs again on every change to the text, and the grid is hidden once the box
    ''' is empty.
    ''' </summary>
    Private Sub txtTipoOtroPago_TextChanged(sender As Object, e As EventArgs) Handles txtTipoOtroPago.TextChanged
        If txtTipoOtroPago.Text.Length > 0 Then
            dgTipoOtroPago.Visible = True
            BuscarTipoOtroPago()
        Else
            dgTipoOtroPago.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Does the same exact-key lookup as pressing Enter. It also shows only the extra fields that
    ''' belong to the matched key: the subsidy for "002", and the balance, year and remainder fields
    ''' for "004".
    ''' </summary>
    Private Sub txtTipoOtroPago_Leave(sender As Object, e As EventArgs) Handles txtTipoOtroPago.Leave
        arrOtroPago = fnDatosOtroPago(txtTipoOtroPago.Text)

        lblTipoOtroPago.Text = arrOtroPago(2)

        If arrOtroPago(0) <> "" Then
            txtClaveOtroPago.Text = arrOtroPago(1)
            If arrOtroPago(1) = "002" Then
                lblSubsidioCausado.Visible = True
                txtSubsidioCausado.Visible = True
            Else
                lblSubsidioCausado.Visible = False
                txtSubsidioCausado.Visible = False
            End If
            If arrOtroPago(1) = "004" Then
                lblSaldoAFavor.Visible = True
                txtSaldoAFavor.Visible = True
                lblAnno.Visible = True
                txtAnno.Visible = True
                lblRemanenteSalFav.Visible = True
                txtRemanenteSalFav.Visible = True
            Else
                lblSaldoAFavor.Visible = False
                txtSaldoAFavor.Visible = False
                lblAnno.Visible = False
                txtAnno.Visible = False
                lblRemanenteSalFav.Visible = False
                txtRemanenteSalFav.Visible = False
            End If
            txtClaveOtroPago.Focus()
        End If
    End Sub
    ''' <summary>
    ''' The lookup grid is hidden whenever focus reaches the key or amount boxes.
    ''' </summary>
    Private Sub txtClaveOtroPago_Enter(sender As Object, e As EventArgs) Handles txtClaveOtroPago.Enter, txtImporteOtroPago.Enter
        dgTipoOtroPago.Visible = False
    End Sub
    ''' <summary>
    ''' Setting Handled keeps Enter from reaching the text box, and the sent Tab moves focus to the
    ''' next control in tab order.
    ''' </summary>
    Private Sub SimularTeclaTAB(sender As Object, e As KeyPressEventArgs) Handles txtClaveOtroPago.KeyPress
        If e.KeyChar = Convert.ToChar(13) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub
    ''' <summary>
    ''' Shared by all the amount boxes. Enter in any of them triggers the same add as the Agregar
    ''' button.
    ''' </summary>
    Private Sub txtImporteOtroPago_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtImporteOtroPago.KeyPress, txtSubsidioCausado.KeyPress, txtSaldoAFavor.KeyPress, txtRemanenteSalFav.KeyPress

        NumConFracTextBox(sender, e)

        If e.KeyChar = Convert.ToChar(13) Then
            btnAgregarOtroPago.PerformClick()
        End If

    End Sub
    ''' <summary>
    ''' The type box holds the type key at this point, so the checks compare it against "002" and
    ''' "004". VB's And evaluates both sides, so each CDbl runs for every type. That means the
    ''' amount, balance, year and remainder boxes must hold parseable numbers even when hidden,
    ''' which LimpiaCamposOtroPago ensures by resetting them to "0".
    ''' </summary>
    Private Sub btnAgregarOtroPago_Click(sender As Object, e As EventArgs) Handles btnAgregarOtroPago.Click

        ' For type "002" an amount of exactly 0.01 is rewritten as "0.00" before the row is added.
        If txtTipoOtroPago.Text = "002" And CDbl(txtImporteOtroPago.Text) = 0.01 Then
            txtImporteOtroPago.Text = "0.00"
        End If

        ' For type "004" the balance, year and remainder are checked in that order, and focus goes
        ' to the first one that is zero.
        If txtTipoOtroPago.Text = "004" And CDbl(txtSaldoAFavor.Text) = 0 Then
            ShowErrorMessage("Debe capturar la información de compensación anual.", DatosEmpresa.Nombre)
            txtSaldoAFavor.Focus()
        Else
            If txtTipoOtroPago.Text = "004" And CDbl(txtAnno.Text) = 0 Then
                ShowErrorMessage("Debe capturar la información de compensación anual.", DatosEmpresa.Nombre)
                txtAnno.Focus()
            Else
                If txtTipoOtroPago.Text = "004" And CDbl(txtRemanenteSalFav.Text) = 0 Then
                    ShowErrorMessage("Debe capturar la información de compensación anual.", DatosEmpresa.Nombre)
                    txtRemanenteSalFav.Focus()
                Else
                    If txtClaveOtroPago.Text.Length < 3 Then
                        ShowErrorMessage("La clave debe ser de 3 a 15 caracteres.", DatosEmpresa.Nombre)
                        txtClaveOtroPago.Focus()
                    Else

                        ' New rows get an empty id in the first column, which
                        ' GuardarDetalleOtroPago never reads. The type column takes the key from
                        ' arrOtroPago(1) and the concept takes the description from
                        ' arrOtroPago(2), not the typed text.
                        dgDetalleOtroPago.Rows.Add("", arrOtroPago(1), txtClaveOtroPago.Text, arrOtroPago(2), txtImporteOtroPago.Text, txtSubsidioCausado.Text, txtSaldoAFavor.Text, txtAnno.Text, txtRemanenteSalFav.Text)
                        ActualizaTotal()
                        LimpiaCamposOtroPago()
                        Me.txtTipoOtroPago.Focus()

                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Numeric boxes go back to "0" rather than empty so the CDbl calls in btnAgregarOtroPago_Click
    ''' can still parse them. arrOtroPago is cleared so the next row cannot reuse the previous type.
    ''' </summary>
    Private Sub LimpiaCamposOtroPago()
        txtTipoOtroPago.Text = ""
        lblTipoOtroPago.Text = ""
        txtImporteOtroPago.Text = "0"
        txtClaveOtroPago.Text = ""
        txtSubsidioCausado.Text = "0"
        txtAnno.Text = "0"
        txtRemanenteSalFav.Text = "0"
        txtSaldoAFavor.Text = "0"
        For i As Integer = 0 To 5
            arrOtroPago(i) = ""
        Next
    End Sub
    ''' <summary>
    ''' A header click has RowIndex -1. It skips the lookup but still copies whatever arrOtroPago
    ''' already holds into the key box and label.
    ''' </summary>
    Private Sub dgTipoOtroPago_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgTipoOtroPago.CellContentClick
        Dim rowIndex As Integer = e.RowIndex
        Dim s_ClaveTipoOtroPago As String

        If rowIndex >= 0 Then
            s_ClaveTipoOtroPago = sender.Rows(rowIndex).Cells("ClaveTipoOtroPago").Value
            txtTipoOtroPago.Text = s_ClaveTipoOtroPago
            arrOtroPago = fnDatosOtroPago(s_ClaveTipoOtroPago)
        End If

        txtClaveOtroPago.Text = arrOtroPago(1)
        lblTipoOtroPago.Text = arrOtroPago(2)

        txtClaveOtroPago.Focus()
    End Sub
    ''' <summary>
    ''' Column 0 is the hidden id, and a hidden cell cannot become the current cell, so the first
    ''' visible column, the key, is used.
    ''' </summary>
    Private Sub dgTipoOtroPago_Enter(sender As Object, e As EventArgs) Handles dgTipoOtroPago.Enter
        If dgTipoOtroPago.RowCount > 0 Then
            dgTipoOtroPago.Rows(0).Selected = True
            dgTipoOtroPago.CurrentCell = dgTipoOtroPago.Rows(0).Cells(1)
        End If
    End Sub
    ''' <summary>
    ''' Marking Enter as handled stops the grid from moving to the next row. Otherwise KeyUp and
    ''' Leave would act on a different type than the one highlighted.
    ''' </summary>
    Private Sub dgTipoOtroPago_KeyDown(sender As Object, e As KeyEventArgs) Handles dgTipoOtroPago.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub
    Private Sub dgTipoOtroPago_KeyUp(sender As Object, e As KeyEventArgs) Handles dgTipoOtroPago.KeyUp
        If e.KeyCode = Keys.Enter Then
            txtClaveOtroPago.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Takes the type key from the selected row, reloads arrOtroPago from the database, and then
    ''' shows or hides the extra fields by key, as txtTipoOtroPago_Leave does. It runs when focus
    ''' leaves the grid, so a choice made with the keyboard is applied.
    ''' </summary>
    Private Sub dgTipoOtroPago_Leave(sender As Object, e As EventArgs) Handles dgTipoOtroPago.Leave
        Dim i As Integer

        If dgTipoOtroPago.RowCount > 0 Then
            If dgTipoOtroPago.SelectedCells.Count > 0 Then
                i = dgTipoOtroPago.SelectedCells.Item(1).RowIndex
                If i >= 0 Then
                    txtTipoOtroPago.Text = dgTipoOtroPago.Rows(i).Cells("ClaveTipoOtroPago").Value
                    arrOtroPago = fnDatosOtroPago(txtTipoOtroPago.Text)
                End If
            End If
        End If

        If arrOtroPago(1) = "002" Then
            lblSubsidioCausado.Visible = True
            txtSubsidioCausado.Visible = True
        Else
            lblSubsidioCausado.Visible = False
            txtSubsidioCausado.Visible = False
        End If
        If arrOtroPago(1) = "004" Then
            lblSaldoAFavor.Visible = True
            txtSaldoAFavor.Visible = True
            lblAnno.Visible = True
            txtAnno.Visible = True
            lblRemanenteSalFav.Visible = True
            txtRemanenteSalFav.Visible = True
        Else
            lblSaldoAFavor.Visible = False
            txtSaldoAFavor.Visible = False
            lblAnno.Visible = False
            txtAnno.Visible = False
            lblRemanenteSalFav.Visible = False
            txtRemanenteSalFav.Visible = False
        End If

        txtClaveOtroPago.Text = arrOtroPago(1)
        lblTipoOtroPago.Text = arrOtroPago(2)

        dgTipoOtroPago.Visible = False
    End Sub

    ''' <summary>
    ''' Loads the stored rows before the user can add any, then puts the caret in the type box.
    ''' </summary>
    Private Sub frmOtrosPagos12_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BuscarDetallesOtroPago(ld_idNominaMovimiento)
        txtTipoOtroPago.Select()
    End Sub

    ''' <summary>
    ''' Only the delete column reacts to clicks. A removed row disappears from the grid and the
    ''' total at once, and the database changes only when Guardar runs.
    ''' </summary>
    Private Sub dgDetalleOtroPago_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetalleOtroPago.CellContentClick
        Select Case dgDetalleOtroPago.Columns(e.ColumnIndex).Name
            Case "clEliminarOtroPago"
                dgDetalleOtroPago.Rows.RemoveAt(e.RowIndex)
                ActualizaTotal()
        End Select
    End Sub

    ''' <summary>
    ''' The year box has its own keystroke filter, separate from the one shared by the amount boxes.
    ''' </summary>
    Private Sub TextBox4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAnno.KeyPress
        SoloEnterosTextBox(sender, e)
    End Sub
End Class
