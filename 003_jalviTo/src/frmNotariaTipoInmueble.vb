' Maintains the property-type lookup table from a Windows form. A grid lists the table's rows, and
' selecting a row fills the edit boxes. Buttons filter, clear, save or delete rows. The field map
' built on load ties each box to a column and is handed to the shared helpers that fill, validate,
' insert, update and delete. strOptType decides whether Save inserts (empty) or updates ("U").
' HuboCambios tracks unsaved edits so that Close can ask before discarding them.
Imports ClassDatos.datos
Imports System.Data.SqlClient
Imports System.Text

Public Class frmNotariaTipoInmueble

    ''' <summary>
    ''' Table name passed to the shared create, update and delete helpers; it is set in Load.
    ''' </summary>
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Save mode: empty makes the next save insert, and "U" makes it update the grid's selected
    ''' row.
    ''' </summary>
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())
    ''' <summary>
    ''' True once the description box changes after the last fill, save, clear or delete.
    ''' </summary>
    Public HuboCambios As Boolean


#Region "Formulario"

    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        InitializeComponent()

    End Sub

    Private Sub frmTipoProducto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        strTableName = "NOTARIA_TipoInmueble"
        hsFields.Clear()
        ' Each entry maps a box name to its column name plus two code letters that the shared
        ' helpers read.
        hsFields.Add("txtIdTipoInmueble", New String() {"idTipoInmueble", "KA", "N"})
        hsFields.Add("txtClaveTipoInmueble", New String() {"ClaveTipoInmueble", "M", "V"})
        hsFields.Add("txtTipoInmueble", New String() {"TipoInmueble", "M", "V"})
        ' Runs the search while the filter boxes are still empty, so the grid opens with every
        ' row. The flag is reset afterwards so the form starts with no pending changes.
        btnBuscar.PerformClick()
        HuboCambios = False
    End Sub

    Private Sub dgTipoProducto_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgTipoInmueble.CellClick
        Try
            ' The guard skips filling from an empty grid. The flag is cleared after the fill so
            ' that values loaded from the row do not count as edits.
            If dgTipoInmueble.RowCount > 0 Then
                FillControlsOnSelectRow(sender, hsFields, Me)
                strOptType = "U"
                HuboCambios = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub dgTipoProducto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgTipoInmueble.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Dim k As Integer = e.KeyValue
                ' Only navigation keys reload the boxes. Handling KeyUp means the grid has already
                ' moved to its new current row.
                If k = Keys.Up Or k = Keys.Down Or k = Keys.Enter Or k = Keys.PageUp Or k = Keys.PageDown Then
                    FillControlsOnSelectRow(sender, hsFields, Me)
                    strOptType = "U"
                    HuboCambios = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Botones"

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Dim cnConnection As New SqlConnection(StringConection)
        Try
            btnBuscar.Cursor = Cursors.WaitCursor

            Dim sbSql As New StringBuilder
            sbSql.Append("SELECT idTipoInmueble,ClaveTipoInmueble,TipoInmueble ")
            ' WHERE 1=1 lets each optional filter be appended with " And ".
            sbSql.Append("FROM NOTARIA_TipoInmueble WHERE 1=1 ")
            If txtTipoInmueble.Text.Trim.Length > 0 Then
                ' Quotes are doubled for the SQL literal, and the text is matched as a substring.
                sbSql.Append(" And TipoInmueble like '%").Append(txtTipoInmueble.Text.Trim.Replace("'", "''")).Append("%' ")
            End If

            If txtClaveTipoInmueble.Text.Trim.Length > 0 Then
                Dim clave As Long
                ' Text that parses as a Long is compared as a number, so "07" appends "= 7". Other
                ' text is compared as a quoted string.
                If Long.TryParse(txtClaveTipoInmueble.Text.Trim, clave) Then
                    sbSql.Append(" And ClaveTipoInmueble = ").Append(clave)
                Else
                    sbSql.Append(" And ClaveTipoInmueble = '").Append(txtClaveTipoInmueble.Text.Trim.Replace("'", "''")).Append("'")
                End If
            End If

            sbSql.Append(" ORDER BY idTipoInmueble")
            dgTipoInmueble.DataSource = LoadDataSet(sbSql.ToString, cnConnection)
            ' These columns are looked up by name, so they must match the SELECT list above.
            dgTipoInmueble.Columns("TipoInmueble").HeaderText = "Tipo de inmueble"
            dgTipoInmueble.Columns("ClaveTipoInmueble").HeaderText = "CLAVE"
            dgTipoInmueble.Columns("idTipoInmueble").Visible = False
            dgTipoInmueble.Columns("TipoInmueble").Width = 400
            ' Clears the selection because the boxes are filled only on a click or navigation key.
            dgTipoInmueble.ClearSelection()
            sbSql = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            btnBuscar.Cursor = Cursors.Hand
            ' Runs even when loading fails, so the connection is always released.
            If cnConnection IsNot Nothing Then cnConnection.Dispose()
        End Try
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        ' Mode becomes empty here, so the next Save inserts.
        AddItem(dgTipoInmueble, hsFields, Me)
        strOptType = String.Empty
        HuboCambios = False
        txtClaveTipoInmueble.Focus()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Dim cnConnection As SqlConnection
            cnConnection = New SqlConnection(StringConection)

            Try
                If String.IsNullOrEmpty(strOptType) Then
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The id box is set to "0" before CreateItem reads the boxes through the
                        ' field map.
                        txtidTipoInmueble.Text = "0"
                        CreateItem(hsFields, strTableName, Me, cnConnection)
                    End If
                ElseIf strOptType = "U" Then
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        UpdateItem(dgTipoInmueble, hsFields, strTableName, Me, cnConnection, DatosEmpresa.Nombre)
                    End If
                End If
            Finally
                If cnConnection IsNot Nothing Then cnConnection.Dispose()
            End Try

            ' Reached only when no exception occurs, including when validation fails. The form is
            ' cleared and the grid refreshed.
            btnLimpiar.PerformClick()
            btnBuscar.PerformClick()
            HuboCambios = False
        Catch ex As Exception
            ' An error whose text names idx_TipoInmueble is reported as a duplicate property type;
            ' any other error shows its own message.
            If InStr(ex.Message, "idx_TipoInmueble") > 0 Then
                ShowErrorMessage("Tipo de Inmueble existe.", DatosEmpresa.Nombre)

            Else
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim cnConnection As New SqlConnection(StringConection)
        Dim resultado As Integer
        Try
            resultado = DeleteItem(dgTipoInmueble, hsFields, strTableName, cnConnection, DatosEmpresa.Nombre)
            ' Mode is reset only when DeleteItem returns 1 and the grid is left empty; otherwise
            ' it stays "U".
            If resultado = 1 And dgTipoInmueble.RowCount = 0 Then strOptType = String.Empty
        Finally
            If cnConnection IsNot Nothing Then cnConnection.Dispose()
        End Try
        ' Skipped if DeleteItem throws, since the exception leaves the method after the Finally.
        HuboCambios = False
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & ControlChars.Cr & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then Me.Close()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub txtDescripcion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTipoInmueble.TextChanged
        ' Only the description box sets the flag, so edits to the clave box alone do not prompt on
        ' close.
        HuboCambios = True
    End Sub

    Private Sub txtClaveTipoRegimen_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtClaveTipoInmueble.KeyPress
        ' Keystrokes go through SoloEnterosPositivos. The search still keeps a string branch for
        ' clave text that fails to parse.
        SoloEnterosPositivos(sender, e)
    End Sub

#End Region

End Class
