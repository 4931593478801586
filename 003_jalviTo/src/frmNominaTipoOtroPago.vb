' Maintains the NOMINA_TipoOtroPago table through a form with a grid, search, save, clear, delete
' and close buttons. Load fills hsFields, the map from control names to column definitions, and
' triggers a search that binds query results to the grid. Picking a row copies it into the text
' boxes and sets strOptType to "U", so save updates. Clear empties it, so save creates.
' HuboCambios records unsaved text edits and decides whether closing asks for confirmation.
Imports ClassDatos

Public Class frmNominaTipoOtroPago
    Inherits Telerik.WinControls.UI.ShapedForm

    'Necesarias para Datos
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' An empty value sends save down the create path and "U" sends it down the update path. Any
    ''' other value skips the database but still clears and reloads.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name; the first array entry is the table column. Every datos call receives
    ''' this map, so it must be filled before any of them run.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    Public HuboCambios As Boolean

    Public Sub New()

        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
    Private Sub frmTipoProducto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        strTableName = "NOMINA_TipoOtroPago"

        ' Clearing first keeps a repeated Load from failing on duplicate keys in Add.
        hsFields.Clear()
        hsFields.Add("txtIdTipoOtroPago", New String() {"idTipoOtroPago", "KA", "N"})
        hsFields.Add("txtTipoOtroPago", New String() {"TipoOtroPago", "M", "V"})
        hsFields.Add("txtClaveTipoOtroPago", New String() {"ClaveTipoOtroPago", "M", "V"})

        ' The initial search runs with whatever filter text is present, then the flag is reset so
        ' the form starts unmodified.
        btnBuscar.PerformClick()
        HuboCambios = False
    End Sub
    Private Sub dgTipoProducto_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgTipoOtroPago.CellClick
        Try
            ' With no rows there is nothing to copy, and the current mode is kept.
            If dgTipoOtroPago.RowCount > 0 Then
                datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                strOptType = "U"
                ' Filling the text boxes raises their TextChanged handler, so the flag is reset
                ' after the copy.
                HuboCambios = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub dgTipoProducto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgTipoOtroPago.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Select Case e.KeyValue
                    ' Only navigation keys reload the boxes; typing other keys in the grid leaves
                    ' them as they are.
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                        strOptType = "U"
                        HuboCambios = False
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Dim cnSAT As New SqlClient.SqlConnection(StringConection)
        Dim strQuery As Text.StringBuilder
        Try
            btnBuscar.Cursor = Cursors.WaitCursor
            strQuery = New Text.StringBuilder
            strQuery.Append("SELECT idTipoOtroPago,isnull(ClaveTipoOtroPago,'') as ClaveTipoOtroPago,TipoOtroPago ")
            ' Because isnull turns NULL into '', rows with a null or an empty clave are both left
            ' out.
            strQuery.Append("FROM NOMINA_TipoOtroPago  WHERE isnull(ClaveTipoOtroPago,'')<> '' ")

            If txtTipoOtroPago.Text.Trim.Length > 0 Then
                strQuery.Append(" AND TipoOtroPago like '%")
                ' Single quotes are doubled so a filter such as d'x becomes d''x inside the
                ' literal.
                strQuery.Append(txtTipoOtroPago.Text.Trim.Replace("'", "''")).Append("%' ")
            End If
            strQuery.Append(" ORDER BY ClaveTipoOtroPago")

            dgTipoOtroPago.DataSource = datos.LoadDataSet(strQuery.ToString, cnSAT)
            dgTipoOtroPago.Columns("TipoOtroPago").HeaderText = "Tipo otro pago"
            dgTipoOtroPago.Columns("ClaveTipoOtroPago").HeaderText = "Clave"
            ' The id column stays in the data source for hsFields but is hidden from the user.
            dgTipoOtroPago.Columns("idTipoOtroPago").Visible = False
            dgTipoOtroPago.Columns("TipoOtroPago").Width = 400
            dgTipoOtroPago.Columns("ClaveTipoOtroPago").Width = 80

            ' No row starts selected, though strOptType keeps its previous value.
            dgTipoOtroPago.ClearSelection()

            strQuery = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            btnBuscar.Cursor = Cursors.Hand
            If cnSAT IsNot Nothing Then cnSAT.Dispose()
        End Try
    End Sub
    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgTipoOtroPago, hsFields, Me)
        strOptType = String.Empty
        HuboCambios = False
        txtTipoOtroPago.Focus()
    End Sub
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' Short claves are left-padded to three characters, so "7" becomes "007" and "12" becomes
        ' "012". Longer values are kept as typed.
        If txtClaveTipoOtroPago.Text.Length = 1 Then
            txtClaveTipoOtroPago.Text = txtClaveTipoOtroPago.Text.PadLeft(3, "0"c)
        End If
        If txtClaveTipoOtroPago.Text.Length = 2 Then
            txtClaveTipoOtroPago.Text = txtClaveTipoOtroPago.Text.PadLeft(3, "0"c)
        End If
        Try
            ' The conversion only checks the value. A clave such as "0A1" raises an exception and
            ' save stops before touching the database.
            Dim val As Integer = CInt(txtClaveTipoOtroPago.Text)
        Catch ex As Exception
            datos.ShowErrorMessage("la clave debe ser numérica a tres caracteres ", DatosEmpresa.Nombre)
            Exit Sub
        End Try
        Try
            Using cnSAT As New SqlClient.SqlConnection(StringConection)
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The id box is set to "0" before the create call for the new row.
                        txtidTipoOtroPago.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, cnSAT)
                    Else
                        Exit Sub
                    End If
                Else
                    If strOptType = "U" Then
                        If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                            datos.UpdateItem(dgTipoOtroPago, hsFields, strTableName, Me, cnSAT, DatosEmpresa.Nombre)
                        Else
                            Exit Sub
                        End If
                    End If
                End If
            End Using
            ' Clearing first returns the form to create mode, then the search reloads the grid
            ' with the saved row.
            btnLimpiar.PerformClick()
            btnBuscar.PerformClick()
            HuboCambios = False
        Catch ex As Exception
            ' A failure whose message names the idx_TipoOtroPago index is shown as a
            ' duplicate-entry message. Every other error is shown as raised.
            If InStr(ex.Message, "idx_TipoOtroPago") > 0 Then
                datos.ShowErrorMessage("Tipo otro pago existe.", DatosEmpresa.Nombre)
            Else
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        End Try
    End Sub
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Using cnSAT As New SqlClient.SqlConnection(StringConection)
            Dim retVal As Integer = datos.DeleteItem(dgTipoOtroPago, hsFields, strTableName, cnSAT, DatosEmpresa.Nombre)
            ' Create mode is restored only when the delete call returns 1 and the grid is left
            ' empty.
            If retVal = 1 And dgTipoOtroPago.RowCount = 0 Then strOptType = String.Empty
        End Using
        HuboCambios = False
    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        ' With unsaved edits, the form closes only if the user answers Yes.
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & vbCr & "¿Seguro desea salir y perder los cambios?", _
                               "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Description and code edits mark the form as changed.
    ''' </summary>
    Private Sub txtDescripcion_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTipoOtroPago.TextChanged, txtClaveTipoOtroPago.TextChanged
        HuboCambios = True
    End Sub

End Class
