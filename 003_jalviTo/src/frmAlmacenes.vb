' Runs a warehouse maintenance form. It lists rows from the Almacenes table, copies the chosen
' grid row into the edit controls, and creates, updates or deletes records through shared helpers
' that all receive the hsFields control-to-column map. strOptType picks what Save does: an empty
' value inserts and "U" updates. Row selection sets it to "U" and Clear empties it again.
' HuboCambios tracks unsaved edits and is checked before the form closes. Load must build the map
' before it triggers the first search.
Imports ClassDatos
Imports System.Data.SqlClient
Imports System.Text

Public Class frmAlmacenes
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Any value other than empty or "U" makes btnGuardar do nothing, because neither branch
    ''' matches.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name. Each value is {column, role code, type code}, and "KA" marks the key
    ''' column used in the WHERE clause.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    ''' <summary>
    ''' Set to True only by txtAlmacen's TextChanged. Row selection, Clear, Save and Delete reset it
    ''' to False.
    ''' </summary>
    Public HuboCambios As Boolean


    ''' <summary>
    ''' The rounded shape and border are set before InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
    End Sub

    Private Sub frmTipoProducto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        btnExport.Enabled = DatosUsuario.ExportarExcel
        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
        strTableName = "Almacenes"

        ' Clearing first keeps a second Load from failing, because Dictionary.Add throws on a
        ' duplicate key.
        hsFields.Clear()
        'WHERE clausule --> KA
        hsFields.Add("txtIdAlmacen", New String() {"idAlmacen", "KA", "N"})
        hsFields.Add("txtAlmacen", New String() {"Almacen", "M", "V"})
        hsFields.Add("txtDireccion", New String() {"Direccion", "M", "V"})
        hsFields.Add("txtIdEmpresa", New String() {"idEmpresa", "M", "N"})

        huboCambios = False
        ' The search runs only after the map and table name are set, and it fills the grid when
        ' the form opens.
        Me.btnBuscar.PerformClick()

    End Sub

    Private Sub dgTipoProducto_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgTipoProducto.CellClick
        Try
            If dgTipoProducto.RowCount > 0 Then
                ' A click on a row switches the form to update mode for that row.
                FillControlsOnSelectRow(CType(sender, System.Windows.Forms.DataGridView), hsFields, Me)
                strOptType = "U"
                huboCambios = False
            End If
        Catch ex As Exception
            ' Unlike the other handlers, this one also shows the stack trace.
            ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgTipoProducto_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgTipoProducto.KeyUp
        Try
            If CType(sender, System.Windows.Forms.DataGridView).RowCount > 0 Then
                Select Case e.KeyValue
                    ' KeyUp fires after the grid has moved its current row, so only navigation
                    ' keys refill the controls.
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown 'ARRIBA, ABAJO, ENTER, PGUP Y PGDOWN
                        FillControlsOnSelectRow(CType(sender, System.Windows.Forms.DataGridView), hsFields, Me)
                        strOptType = "U"
                        huboCambios = False
                End Select
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Windows.Forms.Cursors.WaitCursor
                Dim strQuery As New StringBuilder

                strQuery.Append("SELECT idAlmacen,idEmpresa,Almacen, Direccion ")
                strQuery.Append("FROM Almacenes  ")

                ' A blank filter lists every warehouse. Otherwise it matches names containing the
                ' text, and doubled quotes keep an apostrophe inside the literal: O'Hara becomes
                ' '%O''Hara%'.
                If txtAlmacen.Text.Trim.Length > 0 Then
                    strQuery.Append(" WHERE Almacen like '%")
                    strQuery.Append(txtAlmacen.Text.Trim.Replace("'", "''")).Append("%' ")
                End If

                strQuery.Append(" ORDER BY Almacen")

                dgTipoProducto.DataSource = LoadDataSet(strQuery.ToString, cn)
                ' The id columns are hidden from view but stay in the grid's data.
                dgTipoProducto.Columns("idAlmacen").Visible = False
                dgTipoProducto.Columns("idEmpresa").Visible = False

                dgTipoProducto.Columns("Almacen").Width = 250
                dgTipoProducto.Columns("Direccion").Width = 450

                ' Clearing the selection does not change strOptType.
                dgTipoProducto.ClearSelection()
                strQuery = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The Finally block restores the hand cursor even when the query fails.
                Me.btnBuscar.Cursor = Windows.Forms.Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        AddItem(dgTipoProducto, hsFields, Me)
        strOptType = String.Empty
        ' The company id is restored after AddItem, so a new record is stored under the current
        ' company.
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        huboCambios = False
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Using cn As New SqlClient.SqlConnection(StringConection)
                If String.IsNullOrEmpty(strOptType) Then
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' An insert starts with id "0" in the key control before CreateItem runs.
                        txtidAlmacen.Text = "0"
                        CreateItem(hsFields, strTableName, Me, cn)
                        ' Clear resets the form to insert mode, then Search reloads the grid.
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                    End If
                ElseIf strOptType = "U" Then
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        UpdateItem(dgTipoProducto, hsFields, strTableName, Me, cn, DatosEmpresa.Nombre)
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                    End If
                End If
            End Using
            huboCambios = False
        Catch ex As Exception
            ' The unique index name in the error text is reported as a duplicate warehouse. In
            ' that case HuboCambios stays unchanged.
            If InStr(ex.Message, "idx_NombreAlmacen") > 0 Then
                ShowErrorMessage("Almacén existe.", DatosEmpresa.Nombre)
            Else
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If

        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Using cn As New SqlClient.SqlConnection(StringConection)
            Dim intRetVal = DeleteItem(dgTipoProducto, hsFields, strTableName, cn, DatosEmpresa.Nombre)
            ' The form returns to insert mode only when the helper returns 1 and the grid is
            ' empty. Otherwise it stays in update mode.
            If intRetVal = 1 And dgTipoProducto.RowCount = 0 Then strOptType = String.Empty
        End Using

        huboCambios = False
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgTipoProducto)
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        If huboCambios = True Then
            ' Closing is cancelled unless the user answers Yes.
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Typing a search filter here also counts as an unsaved change.
    ''' </summary>
    Private Sub txtDescripcion_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAlmacen.TextChanged
        huboCambios = True
    End Sub

End Class
