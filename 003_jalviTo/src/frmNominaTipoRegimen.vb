' A maintenance form for the NOMINA_TipoRegimen table that lists, filters, inserts, updates and
' deletes rows through shared helpers driven by the hsFields map. Selecting a grid row copies its
' values into the text boxes and switches to update mode. Clearing the form switches to insert
' mode. strOptType chooses whether Guardar inserts or updates, and HuboCambios tracks unsaved
' edits so that Cerrar can ask before closing.
Imports ClassDatos
Imports System.Data.SqlClient
Public Class frmNominaTipoRegimen
    ''' <summary>
    ''' Filled in Load and passed to every save and delete helper as the target table.
    ''' </summary>
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means the next save inserts a new row, and "U" means it updates the selected grid row.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by text box name, each entry holds the column name and two codes read by the shared
    ''' helpers, so every helper call works on the same control-to-column layout.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    ''' <summary>
    ''' Set by edits to the key or description boxes and reset after any step that fills or clears
    ''' them in code, because those writes also raise TextChanged.
    ''' </summary>
    Public HuboCambios As Boolean
    Sub New()
        ' The rounded shape and border are set before InitializeComponent.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub
    Private Sub frmTipoProducto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        strTableName = "NOMINA_TipoRegimen"
        hsFields.Clear()
        hsFields.Add("txtIdTipoRegimen", New String() {"idTipoRegimen", "KA", "N"})
        hsFields.Add("txtClaveTipoRegimen", New String() {"ClaveTipoRegimen", "M", "V"})
        hsFields.Add("txtTipoRegimen", New String() {"TipoRegimen", "M", "V"})
        ' Filling the grid here needs the field map built on the lines above.
        btnBuscar.PerformClick()
        ' Clears any flag raised while the form was being set up.
        HuboCambios = False
    End Sub
    Private Sub dgTipoProducto_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgTipoRegimen.CellClick
        Try
            If dgTipoRegimen.RowCount > 0 Then
                ' Copying the row into the text boxes raises TextChanged, so HuboCambios is reset
                ' after it.
                FillControlsOnSelectRow(sender, hsFields, Me)
                strOptType = "U"
                HuboCambios = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub dgTipoProducto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgTipoRegimen.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Select Case e.KeyValue
                    ' These keys can move the current row, so the boxes are refilled from the
                    ' newly selected row.
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        FillControlsOnSelectRow(sender, hsFields, Me)
                        strOptType = "U"
                        HuboCambios = False
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using dbConection As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim sb As New Text.StringBuilder
                sb.Append("SELECT idTipoRegimen,ClaveTipoRegimen,TipoRegimen ")
                sb.Append("FROM NOMINA_TipoRegimen WHERE 1=1 ")
                If txtTipoRegimen.Text.Trim.Length > 0 Then
                    ' Single quotes are doubled so typed text stays inside the SQL string literal.
                    sb.Append(" And TipoRegimen like '%")
                    sb.Append(txtTipoRegimen.Text.Trim().Replace("'", "''")).Append("%' ")
                End If
                If txtClaveTipoRegimen.Text.Trim.Length > 0 Then
                    sb.Append(" And ClaveTipoRegimen = ")
                    Dim nClave As Integer
                    ' A key that does not parse, such as "ab", becomes "ClaveTipoRegimen = NULL",
                    ' which matches no rows.
                    If Integer.TryParse(txtClaveTipoRegimen.Text.Trim(), nClave) Then
                        sb.Append(nClave.ToString())
                    Else
                        sb.Append("NULL")
                    End If
                End If

                sb.Append(" ORDER BY ClaveTipoRegimen")
                ' The header, width and visibility lines below need the three selected columns to
                ' exist in the result. A missing one throws, and the Catch shows the message.
                dgTipoRegimen.DataSource = LoadDataSet(sb.ToString, dbConection)
                dgTipoRegimen.Columns("TipoRegimen").HeaderText = "Tipo de régimen"
                dgTipoRegimen.Columns("ClaveTipoRegimen").HeaderText = "Clave"
                dgTipoRegimen.Columns("idTipoRegimen").Visible = False
                dgTipoRegimen.Columns("TipoRegimen").Width = 400
                dgTipoRegimen.Columns("ClaveTipoRegimen").Width = 80
                dgTipoRegimen.ClearSelection()
                sb = Nothing
            Catch ex As Exception
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' Runs on success or failure, so the button cursor is always restored.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub
    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        ' Clears the boxes for a new entry and puts the form back in insert mode.
        AddItem(dgTipoRegimen, hsFields, Me)
        strOptType = String.Empty
        HuboCambios = False
        txtClaveTipoRegimen.Focus()
    End Sub
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' A one-digit key is padded, so "5" becomes "05".
        If Me.txtClaveTipoRegimen.Text.Length = 1 Then
            Me.txtClaveTipoRegimen.Text = Me.txtClaveTipoRegimen.Text.PadLeft(2, "0"c)
        End If
        Try
            ' This conversion throws for empty or non-numeric text, which stops the save before
            ' any database work.
            Dim nValue As Integer = Me.txtClaveTipoRegimen.Text
        Catch ex As Exception
            ShowErrorMessage("la clave debe ser numérica a dos caracteres ", DatosEmpresa.Nombre)
            Exit Sub
        End Try

        Try
            Using dbConection As New SqlConnection(StringConection)
                If String.IsNullOrEmpty(strOptType) Then
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' Sets the id box to "0" for the new row before CreateItem runs.
                        txtidTipoRegimen.Text = "0"
                        CreateItem(hsFields, strTableName, Me, dbConection)
                    Else
                        Exit Sub
                    End If
                ElseIf strOptType = "U" Then
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        UpdateItem(dgTipoRegimen, hsFields, strTableName, Me, dbConection, DatosEmpresa.Nombre)
                    Else
                        Exit Sub
                    End If
                End If
            End Using
            ' Clearing runs before the search, so the refreshed list is not narrowed by the text
            ' that was just saved.
            btnLimpiar.PerformClick()
            btnBuscar.PerformClick()
            HuboCambios = False
        Catch ex As Exception
            ' An error that names the idx_TipoRegimen index is shown as a duplicate entry. Any
            ' other error shows its own message.
            If InStr(ex.Message, "idx_TipoRegimen") > 0 Then
                ShowErrorMessage("Tipo de Regimen existe.", DatosEmpresa.Nombre)
            Else
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Using dbConection As New SqlConnection(StringConection)
            Dim resulValue As Integer = DeleteItem(dgTipoRegimen, hsFields, strTableName, dbConection, DatosEmpresa.Nombre)
            ' Insert mode is restored only when the delete returns 1 and the grid has no rows
            ' left.
            If resulValue = 1 And dgTipoRegimen.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
        HuboCambios = False
    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        If HuboCambios Then
            ' Asks before closing only when HuboCambios is set. Answering No keeps the form open.
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub txtDescripcion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTipoRegimen.TextChanged, txtClaveTipoRegimen.TextChanged
        ' Description and key edits mark pending changes.
        HuboCambios = True
    End Sub

    Private Sub txtClaveTipoRegimen_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtClaveTipoRegimen.KeyPress
        ' Each key typed in the key box is passed to ModuleGenerales.SoloEnterosPositivos with its
        ' event arguments.
        ModuleGenerales.SoloEnterosPositivos(sender, e)
    End Sub

End Class
