' Maintains the NOMINA_TipoPercepcion table through one form. A search fills the grid. Picking a
' grid row loads its values into the text boxes and switches the form to update mode. Saving then
' either inserts or updates, depending on that mode. hsFields ties each text box to its column and
' is passed to every datos helper, so it must be filled before any of them run. HuboCambios tracks
' unsaved edits and is cleared after each programmatic fill, so that only typing leads to the
' close warning.
Imports ClassDatos

Public Class frmNominaTipoPercepcion
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means the next save inserts a new row, and "U" means it updates the selected one. It
    ''' is set to "U" on row selection and cleared by the clear button.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by text box name. Each value holds the column name followed by two codes that the
    ''' datos helpers read.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    Public HuboCambios As Boolean

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmTipoProducto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strTableName = "NOMINA_TipoPercepcion"
        hsFields.Clear()
        hsFields.Add("txtidTipoPercepcion", New String() {"idTipoPercepcion", "KA", "N"})
        hsFields.Add("txtClaveTipoPercepcion", New String() {"ClaveTipoPercepcion", "M", "V"})
        hsFields.Add("txtClavePercepcion", New String() {"ClavePercepcion", "M", "V"})
        hsFields.Add("txtTipoPercepcion", New String() {"TipoPercepcion", "M", "V"})
        ' Loads the grid through the search handler, so the load applies whatever the filter boxes
        ' hold. HuboCambios is reset afterwards.
        btnBuscar.PerformClick()
        HuboCambios = False
    End Sub

    Private Sub dgTipoProducto_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgTipoPercepcion.CellClick
        Try
            If dgTipoPercepcion.RowCount > 0 Then
                ' Any text the fill writes into the watched boxes raises TextChanged, so
                ' HuboCambios is reset after it.
                datos.FillControlsOnSelectRow(sender, hsFields, Me)
                strOptType = "U"
                HuboCambios = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub dgTipoProducto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgTipoPercepcion.KeyUp
        Dim kn As Integer
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                kn = e.KeyValue
                ' This runs on KeyUp, so the grid's selection has already moved to the new row.
                ' Enter is included because it also moves the current row down.
                If kn = Keys.Up Or kn = Keys.Down Or kn = Keys.Enter Or kn = Keys.PageUp Or kn = Keys.PageDown Then
                    datos.FillControlsOnSelectRow(sender, hsFields, Me)
                    strOptType = "U"
                    HuboCambios = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Dim conn As New SqlClient.SqlConnection(StringConection)
        Dim lsSQL As System.Text.StringBuilder

        Try
            btnBuscar.Cursor = Cursors.WaitCursor
            lsSQL = New System.Text.StringBuilder
            ' isnull shows the type key in the Clave column when ClavePercepcion is null.
            lsSQL.Append("SELECT idTipoPercepcion,ClaveTipoPercepcion,isnull(ClavePercepcion,ClaveTipoPercepcion) as ClavePercepcion,TipoPercepcion ")
            lsSQL.Append("FROM NOMINA_TipoPercepcion WHERE 1=1 ")
            If txtTipoPercepcion.Text.Trim.Length > 0 Then
                lsSQL.Append(" And TipoPercepcion like '%")
                ' Single quotes are doubled so that a name such as O'Neil stays inside the SQL
                ' literal.
                lsSQL.Append(txtTipoPercepcion.Text.Trim.Replace("'", "''")).Append("%' ")
            End If

            If txtClaveTipoPercepcion.Text.Trim.Length > 0 Then
                lsSQL.Append(" And ClaveTipoPercepcion = ")
                ' Val reads the leading digits and CLng makes a whole number, so "12a" searches
                ' for 12 and text with no leading digits searches for 0. A value outside Long's
                ' range makes CLng throw, and the Catch below reports it.
                lsSQL.Append(CLng(Val(txtClaveTipoPercepcion.Text.Trim)))
            End If
            lsSQL.Append(" ORDER BY ClaveTipoPercepcion")
            dgTipoPercepcion.DataSource = datos.LoadDataSet(lsSQL.ToString, conn)
            ' Column setup is repeated on every search because it applies to the newly bound data
            ' source.
            dgTipoPercepcion.Columns("TipoPercepcion").HeaderText = "Concepto percepción"
            dgTipoPercepcion.Columns("ClaveTipoPercepcion").HeaderText = "Tipo"
            dgTipoPercepcion.Columns("ClavePercepcion").HeaderText = "Clave"
            dgTipoPercepcion.Columns("idTipoPercepcion").Visible = False
            dgTipoPercepcion.Columns("TipoPercepcion").Width = 250
            ' No row stays selected, so the mode in strOptType does not change until a row is
            ' picked.
            dgTipoPercepcion.ClearSelection()
            lsSQL = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            btnBuscar.Cursor = Cursors.Hand
            If conn IsNot Nothing Then conn.Dispose()
        End Try
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgTipoPercepcion, hsFields, Me)
        ' Clearing the mode makes the next save an insert.
        strOptType = String.Empty
        HuboCambios = False
        txtClaveTipoPercepcion.Focus()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Dim conn As New SqlClient.SqlConnection(StringConection)
            Try
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' New rows get an id of 0 before CreateItem runs.
                        txtidTipoPercepcion.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, conn)
                    Else
                        ' Leaving here still runs the Finally below, but it skips the clear and
                        ' reload, so the user's input stays on screen.
                        Exit Sub
                    End If
                Else
                    If strOptType = "U" Then
                        If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                            datos.UpdateItem(dgTipoPercepcion, hsFields, strTableName, Me, conn, DatosEmpresa.Nombre)
                        Else
                            Exit Sub
                        End If
                    End If
                End If
            Finally
                If Not conn Is Nothing Then
                    conn.Dispose()
                End If
            End Try
            ' These steps run only after a save, so the form is cleared and the grid reloaded.
            btnLimpiar.PerformClick()
            btnBuscar.PerformClick()
            HuboCambios = False
        Catch ex As Exception
            ' An error naming the index idx_NominaTipoPercepcion is shown as a duplicate-type
            ' message. Any other error shows its own text.
            If InStr(ex.Message, "idx_NominaTipoPercepcion") > 0 Then
                datos.ShowErrorMessage("Tipo de Percepcion existe.", DatosEmpresa.Nombre)
            Else
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim conn As New SqlClient.SqlConnection(StringConection)
        Dim regDeleted As Integer

        Try
            regDeleted = datos.DeleteItem(dgTipoPercepcion, hsFields, strTableName, conn, DatosEmpresa.Nombre)
            ' The mode returns to insert only when one row was deleted and the grid is left empty.
            ' Otherwise it stays as it was.
            If regDeleted = 1 And dgTipoPercepcion.RowCount = 0 Then
                strOptType = String.Empty
            End If
        Finally
            If Not conn Is Nothing Then
                conn.Dispose()
            End If
        End Try
        HuboCambios = False
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        If HuboCambios Then
            ' Closing with unsaved edits needs a Yes answer, and No leaves the form open.
            If MessageBox.Show("Existen cambios sin guardar." + Chr(13) + "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub txtDescripcion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTipoPercepcion.TextChanged, txtClaveTipoPercepcion.TextChanged, txtClavePercepcion.TextChanged
        ' The description and the two key boxes mark changes for the warning on close.
        HuboCambios = True
    End Sub

    Private Sub txtClaveTipoRegimen_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtClaveTipoPercepcion.KeyPress
        ' Each key press in the type key box goes through SoloEnterosPositivos. The search
        ' converts this box to a number.
        SoloEnterosPositivos(sender, e)
    End Sub
End Class
