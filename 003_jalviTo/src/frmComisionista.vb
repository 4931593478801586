' Maintains sales agents (comisionistas) for the current company in one form that combines a
' filtered search grid with an edit panel. The hsFields map links each edit control to a
' Comisionista column, and the shared helpers (ValidateInfo, CreateItem, UpdateItem, DeleteItem,
' AddItem, FillControlsOnSelectRow) use it to move data between controls, grid and database.
' strOptType selects the save path: it is empty for a new record and "U" once a grid row has been
' loaded into the controls. HuboCambios tracks unsaved edits, and it is reset after every load,
' save or delete. Loading the form populates the combos, builds the map and then triggers a
' search.
Imports System.Data.SqlClient
Imports ClassDatos.datos
Imports System.Text
Imports jalviTo.ModuleGenerales

Public Class frmComisionista
    ''' <summary>
    ''' Target table name handed to the shared CRUD helpers; it is assigned in the Load handler.
    ''' </summary>
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Save mode: empty means the next save inserts, and "U" means it updates the row that was
    ''' selected. The grid selection handlers set it to "U", and Limpiar or emptying the grid by a
    ''' delete resets it.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Key is a control name; the value holds the column name followed by two flag strings that the
    ''' shared helpers read.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    ''' <summary>
    ''' Dirty flag. Only the four search text boxes set it, and the close button reads it to ask
    ''' before discarding edits.
    ''' </summary>
    Public HuboCambios As Boolean
    ''' <summary>
    ''' The rounded shape and border are set before InitializeComponent builds the designer
    ''' controls.
    ''' </summary>
    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray : Me.BorderWidth = 0
        InitializeComponent()
    End Sub
    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        ' With unsaved changes the form closes only if the user answers Yes; otherwise it stays
        ' open.
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub
    Private Sub frmComisionista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' For one company RFC value only, the goal, commission-payment percent and leader fields
        ' are shown. The search handler hides the matching grid columns for every other RFC.
        If DatosEmpresa.RFC = "XYZ010101AB1" Then
            lblMeta.Visible = True
            txtPrecioMeta.Visible = True
            lblPorcientoPagoComisiones.Visible = True
            txtPrecioPorcientoPagoComisiones.Visible = True
            lblLiderUDN.Visible = True
            cbLiderUDN.Visible = True
        End If


        btnExport.Enabled = DatosUsuario.ExportarExcel
        txtidUsuario.Text = idUsuario
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        ' The combos are filled before the field map and the first search, because the search
        ' reads their SelectedIndex.
        FillTipoComisionista(cbTipoComisionista)
        FillUsuarios(cbUsuarios)
        FillBancos(cbBanco)
        FillEstatus(cbEstatus)
        FillSiNo(cbLiderUDN)
        strTableName = "Comisionista"
        hsFields.Clear()
        ' The entry order follows the controls on the form; txtidComisionista is the record key
        ' and is set to "0" before an insert.
        hsFields.Add("txtidComisionista", {"idComisionista", "KA", "V"})
        hsFields.Add("txtidEmpresa", {"idEmpresa", "M", "V"})
        hsFields.Add("txtCodigoComisionista", {"CodigoComisionista", "", "V"})
        hsFields.Add("txtNombre", {"Nombre", "M", "V"})
        hsFields.Add("txtTelefonos", {"Telefonos", "M", "V"})
        hsFields.Add("txteMail", {"eMail", "M", "V"})
        hsFields.Add("txtPorcentaje", {"Porcentaje", "M", "V"})
        hsFields.Add("txtDireccion", {"Direccion", "", "V"})
        hsFields.Add("cbUsuarios", {"idUsuario", "M", "V"})
        hsFields.Add("cbEstatus", {"Estatus", "M", "V"})
        hsFields.Add("cbTipoComisionista", {"idTipoComisionista", "", "V"})
        hsFields.Add("cbBanco", {"idBanco", "M", "V"})

        hsFields.Add("txtNumeroCuenta", {"NumeroCuenta", "", "V"})
        hsFields.Add("txtCLABE", {"CLABE", "", "V"})
        hsFields.Add("txtPrecioMeta", {"Meta", "", "V"})
        hsFields.Add("txtPrecioPorcientoPagoComisiones", {"PorcientoPagoComisiones", "", "V"})


        hsFields.Add("txtPrecioSueldoBase", {"SueldoBase", "", "V"})
        hsFields.Add("cbLiderUDN", {"LiderUDN", "M", "V"})

        ' The flag is cleared before the initial search so that loading does not count as a user
        ' edit.
        HuboCambios = False
        btnBuscar.PerformClick()
    End Sub

    ''' <summary>
    ''' Builds a dynamic SELECT filtered by company and by any non-empty criteria, binds the result
    ''' to the grid and hides the id columns. isnull fills missing bank, account, CLABE, goal,
    ''' percent, salary and leader values with 0 or '' and a missing status with 'A'.
    ''' </summary>
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using con As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                With New StringBuilder
                    .Append("SELECT C.idComisionista,C.idEmpresa,C.CodigoComisionista, C.Nombre")
                    .Append(",C.Telefonos,C.email, C.Porcentaje,C.idUsuario, C.Direccion, isnull(C.idTipoComisionista,'') as  idTipoComisionista ")
                    .Append(",U.NombreCompleto as Usuario ")
                    .Append(",isnull(C.idBanco,0) as idBanco, isnull(B.Banco,'') as Banco,  isnull(C.NumeroCuenta,'') as NumeroCuenta ")
                    .Append(",isnull(C.CLABE,'') as CLABE,isnull(C.Meta,0) as Meta ")
                    .Append(",isnull(C.PorcientoPagoComisiones,0) as PorcientoPagoComisiones, isnull(C.Estatus,'A') as Estatus ")
                    .Append(",isnull(C.SueldoBase,0) as SueldoBase, isnull(C.LiderUDN,0) as LiderUDN ")

                    .Append("FROM Comisionista C  with (NOLOCK) ")
                    .Append("Inner join Empresa E  with (NOLOCK) on C.idEmpresa = E.idEmpresa ")
                    .Append("Left outer join Usuarios U  with (NOLOCK) on C.idUsuario = U.idUsuario ")

                    .Append("Left outer join Bancos B  with (NOLOCK) on B.idBanco = C.idBanco ")

                    ' The company filter always applies and is read from txtidEmpresa, so that box
                    ' must hold the id before any search.
                    .Append("WHERE  C.idEmpresa =  ").Append(txtidEmpresa.Text)
                    If txtNombre.Text.Trim.Length > 0 Then
                        ' Single quotes are doubled so the value stays inside the LIKE literal;
                        ' for example, O'Brien becomes C.Nombre like '%O''Brien%'.
                        .Append(" AND C.Nombre like '%").Append(txtNombre.Text.Trim.Replace("'", "''")).Append("%' ")
                    End If
                    If txtCodigoComisionista.Text.Trim.Length > 0 Then
                        .Append(" AND C.CodigoComisionista like '%").Append(txtCodigoComisionista.Text.Trim.Replace("'", "''")).Append("%' ")
                    End If
                    If txtTelefonos.Text.Trim.Length > 0 Then
                        .Append(" AND C.Telefonos like '%").Append(txtTelefonos.Text.Trim.Replace("'", "''")).Append("%' ")
                    End If
                    If txtEmail.Text.Trim.Length > 0 Then
                        .Append(" AND C.Email like '%").Append(txtEmail.Text.Trim.Replace("'", "''")).Append("%' ")
                    End If
                    ' A combo adds a filter only when its SelectedIndex is above 0, so the first
                    ' item acts as "no filter".
                    If cbTipoComisionista.SelectedIndex > 0 Then .Append(" AND C.idTipoComisionista = ").Append(cbTipoComisionista.SelectedValue).Append("")
                    If cbUsuarios.SelectedIndex > 0 Then .Append(" AND C.idUsuario = ").Append(cbUsuarios.SelectedValue).Append("")
                    ' Status is compared through isnull(...,'A'), so rows with a NULL status match
                    ' the 'A' choice.
                    If cbEstatus.SelectedIndex > 0 Then .Append(" AND isnull(C.Estatus,'A') = '").Append(cbEstatus.SelectedValue).Append("'")
                    .Append(" ORDER BY C.Nombre")
                    dgComisionistas.DataSource = LoadDataSet(.ToString, con)
                    dgComisionistas.Columns("idComisionista").Visible = False
                    dgComisionistas.Columns("idTipoComisionista").Visible = False
                    dgComisionistas.Columns("idEmpresa").Visible = False
                    dgComisionistas.Columns("idUsuario").Visible = False
                    dgComisionistas.Columns("idBanco").Visible = False
                    If DatosEmpresa.RFC <> "XYZ010101AB1" Then
                        dgComisionistas.Columns("PorcientoPagoComisiones").Visible = False
                        dgComisionistas.Columns("Meta").Visible = False
                        dgComisionistas.Columns("LiderUDN").Visible = False
                    End If
                    dgComisionistas.Columns("Nombre").Width = 200
                    ' Selection is cleared so that no row looks loaded while strOptType still
                    ' keeps its earlier value.
                    dgComisionistas.ClearSelection()
                End With
            Catch ex As Exception
                ShowErrorMessage(ex.Message, ModuleGenerales.DatosEmpresa.Nombre)
            Finally
                ' The cursor goes back to the hand cursor even when the query fails.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        ' AddItem resets the edit panel through the field map; the user and company ids are then
        ' written back because the search needs txtidEmpresa.
        AddItem(dgComisionistas, hsFields, Me)
        strOptType = String.Empty
        txtidUsuario.Text = idUsuario
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Using con As New SqlConnection(StringConection)
                ' Empty mode inserts: the key is forced to "0", and then the panel is cleared and
                ' the grid is reloaded so the new row shows up.
                If String.IsNullOrEmpty(strOptType) Then
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        txtidComisionista.Text = "0"
                        CreateItem(hsFields, strTableName, Me, con)
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                        HuboCambios = False
                    End If
                ElseIf strOptType = "U" Then
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        UpdateItem(dgComisionistas, hsFields, strTableName, Me, con, DatosEmpresa.Nombre)
                        btnBuscar.PerformClick()
                        HuboCambios = False
                    End If
                End If
            End Using
        Catch e1 As Exception
            ' A database error that names the idx_CodigoComisionista index is shown as a
            ' duplicate-code message; every other error shows its raw text.
            If InStr(e1.Message, "idx_CodigoComisionista") > 0 Then
                ShowErrorMessage("Codigo de Comisionista ya existe.", DatosEmpresa.Nombre)
            Else
                ShowErrorMessage(e1.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgComisionistas)
    End Sub

    Private Sub dgComisionistas_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgComisionistas.CellClick
        Try
            ' Loading a row switches the form to update mode and clears the dirty flag, because
            ' the controls now match the stored data.
            If dgComisionistas.RowCount > 0 Then
                FillControlsOnSelectRow(sender, hsFields, Me)
                HuboCambios = False
                strOptType = "U"
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgComisionistas_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgComisionistas.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Dim intKey = e.KeyValue ' obtiene la tecla presionada
                ' Navigation keys move the selection without raising CellClick, so the controls
                ' are reloaded from the new current row here.
                If intKey = Keys.Up Or intKey = Keys.Down Or intKey = Keys.Enter Or intKey = Keys.PageUp Or intKey = Keys.PageDown Then
                    FillControlsOnSelectRow(sender, hsFields, Me)
                    strOptType = "U"
                    HuboCambios = False
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub


    ''' <summary>
    ''' Only these four text boxes mark the form dirty; edits to the combos or to other fields do
    ''' not set the flag.
    ''' </summary>
    Private Sub opHuboCambios(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoComisionista.TextChanged, txtNombre.TextChanged, txtTelefonos.TextChanged, txtEmail.TextChanged
        HuboCambios = True
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Using con As New SqlConnection(StringConection)
            ' The panel returns to insert mode only when the delete reports 1 and no rows remain
            ' in the grid.
            Dim iRes As Integer = DeleteItem(dgComisionistas, hsFields, strTableName, con, DatosEmpresa.Nombre)
            If iRes = 1 And dgComisionistas.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
        HuboCambios = False
    End Sub

    Private Sub txtPorcentaje_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPorcentaje.KeyPress
        ' Keystrokes are filtered through NumConFracPositivos before they reach the percentage
        ' box.
        NumConFracPositivos(sender, e)
    End Sub

    Private Sub frmComisionista_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' KeyPreview lets the form see F5 before the focused control.
        If e.KeyValue = Keys.F5 Then 'F5 datos generales
            ' The observations dialog opens only when a record key is loaded. e.Handled stops F5
            ' from going on to the focused control.
            If txtidComisionista.Text <> "" Then
                Me.Refresh()
                With New frmComisionistaObservaciones
                    .StartPosition = FormStartPosition.CenterScreen
                    .ShowDialog()
                End With
                e.Handled = True
            Else
                ShowErrorMessage("Debe seleccionar un comisionista.", DatosEmpresa.Nombre)
                Exit Sub
            End If
        End If
    End Sub

    Private Sub btnTipoComisionista_Click(sender As Object, e As EventArgs) Handles btnTipoComisionista.Click
        With New frmTipoComisionista
            .StartPosition = FormStartPosition.CenterScreen
            .ShowDialog()
        End With
        ' The type list is reloaded after the dialog closes, and the last entry of the reloaded
        ' list is selected.
        FillTipoComisionista(cbTipoComisionista)
        cbTipoComisionista.SelectedIndex = cbTipoComisionista.Items.Count - 1
    End Sub

    Private Sub dgComisionistas_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgComisionistas.CellContentClick
        ' The form is disabled while a child dialog is open and re-enabled afterwards, whichever
        ' column was clicked.
        Me.Enabled = False
        If dgComisionistas.Columns(e.ColumnIndex).Name = "clDocumentos" Then
            ' Header clicks come with RowIndex -1 and are ignored; for a data row, the row's id
            ' and name are passed to the documents dialog.
            If e.RowIndex >= 0 Then
                Dim idx = e.RowIndex
                With New frmComisionistaDocumentos(CType(sender.Rows(idx).Cells("idComisionista").Value, Integer), CType(sender.Rows(idx).Cells("Nombre").Value, String))
                    .StartPosition = FormStartPosition.CenterScreen
                    .ShowDialog()
                End With
            End If
        End If
        ' The report column works in the same way and passes the same row id and name to the
        ' report dialog.
        If dgComisionistas.Columns(e.ColumnIndex).Name = "clReporte" Then
            If e.RowIndex >= 0 Then
                Dim idx = e.RowIndex
                With New frmComisionistaReporte(CType(sender.Rows(idx).Cells("idComisionista").Value, Integer), CType(sender.Rows(idx).Cells("Nombre").Value, String))
                    .StartPosition = FormStartPosition.CenterScreen
                    .ShowDialog()
                End With
            End If
        End If
        Me.Enabled = True
    End Sub

    Private Sub txtPrecioMeta_DoubleClick(sender As Object, e As EventArgs) Handles txtPrecioMeta.DoubleClick

        ' The goal dialog needs a saved agent: an empty key or "0", the value used for inserts, is
        ' rejected.
        If String.IsNullOrEmpty(txtidComisionista.Text) Or txtidComisionista.Text = "0" Then
            ShowErrorMessage("Seleccione vendedor", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ' The goal and percent text is converted with CDbl and passed on with the id and name.
        With New frmComisionistaMeta(CInt(txtidComisionista.Text), txtNombre.Text, CDbl(txtPrecioMeta.Text), CDbl(txtPrecioPorcientoPagoComisiones.Text))
            .StartPosition = FormStartPosition.CenterScreen
            .ShowDialog()
        End With
    End Sub
End Class
