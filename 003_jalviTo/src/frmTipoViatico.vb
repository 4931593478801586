' Maintains the TipoViatico table from a WinForms dialog with a grid and a single text box. The
' Load handler names the table, maps each text box to its column in hsFields, and runs a search
' that fills the grid. Clicking or moving through the grid copies the row into the boxes and sets
' strOptType to "U". Guardar then either creates a row (strOptType empty) or updates one ("U") and
' reloads the grid. HuboCambios records unsaved edits so that Cerrar can ask before closing.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos
Public Class frmTipoViatico

#Region "   Variables "

    ''' <summary>Contiene el nombre del determinado de la tabla a trabajar.</summary>
    Protected strTableName As String = String.Empty
    ''' <summary>Contiene la operación a realizar sobre la tabla.</summary>
    ''' <remarks>Vacío: Nuevo registro. 'U': Actualización de registro</remarks>
    Protected strOptType As String = String.Empty
    ''' <summary>Contiene informacion para insertar y actualizar</summary>
    Protected hsFields As New Dictionary(Of String, String())

#End Region

#Region "   Campos   "

    ''' <summary>Usado para indicar si se hicieron cambios para preguntar si quiere salir sin guardar</summary>
    Public HuboCambios As Boolean

#End Region

    Public Sub New()
        ' The rounded shape and border are set before InitializeComponent runs.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmTipoViatico_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '# Seteamos el valor de la tabla a trabajar.
        strTableName = "TipoViatico"

        '# Inicializamos el Dictionary
        hsFields.Clear()
        ' The second and third entries ("KA"/"N", "M"/"V") are flags read by the datos routines.
        hsFields.Add("txtIdTipoViatico", New String() {"idTipoViatico", "KA", "N"})
        hsFields.Add("txtTipoViatico", New String() {"TipoViatico", "M", "V"})
        'limpiamos
        HuboCambios = False

        '// Buscamos los datos.
        btnBuscar.PerformClick()

    End Sub

    Private Sub dgTipoViatico_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgTipoViatico.CellClick

        Try

            ' An empty grid has no row to copy, so the handler skips filling the controls and
            ' leaves the operation unchanged.
            If dgTipoViatico.RowCount > 0 Then
                '# Llenamos los controles con los datos del Grid.
                datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                '# Seteamos la operación
                strOptType = "U"

                'limpiamos
                HuboCambios = False
            End If
        Catch ex As Exception
            '# Mensaje del error.
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub dgTipoObra_KeyUp(sender As Object, e As KeyEventArgs) Handles dgTipoViatico.KeyUp

        Dim keyCode As Integer
        Try
            ' KeyUp fires after the arrow or paging key has moved the selection, so the controls
            ' are filled from the newly selected row.
            If CType(sender, DataGridView).RowCount > 0 Then
                keyCode = e.KeyValue
                If keyCode = Keys.Up Or keyCode = Keys.Down Or keyCode = Keys.Enter Or keyCode = Keys.PageUp Or keyCode = Keys.PageDown Then
                    '# Llenamos los controles con los datos del Grid.
                    datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                    '# Seteamos la operación
                    strOptType = "U"
                    'limpiamos
                    HuboCambios = False
                End If
            End If
        Catch ex As Exception
            '# Mensaje del error.
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        '# Generamos nuestro objeto de conexión.
        Using cnn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                Dim strSQL As New StringBuilder
                '# Generamos el select
                strSQL.Append("SELECT idTipoViatico,TipoViatico ")
                strSQL.Append("FROM TipoViatico   ")
                ' The filter is a substring match on the trimmed text. For example, " Hotel "
                ' gives WHERE TipoViatico like '%Hotel%', and with an empty box every row is
                ' listed. Doubling single quotes keeps a value such as O'Neil inside the SQL
                ' literal as 'O''Neil'.
                If (txtTipoViatico.Text.Trim.Length > 0) Then
                    strSQL.Append(" WHERE TipoViatico like '%")
                    strSQL.Append(txtTipoViatico.Text.Trim.Replace("'", "''")).Append("%' ")
                End If
                strSQL.Append(" ORDER BY TipoViatico")

                '# Ejecutamos la consulta y asignamos el resultado a el DataSource de nuestro datagrid.
                dgTipoViatico.DataSource = datos.LoadDataSet(strSQL.ToString(), cnn)
                '# Formateamos el grid.
                dgTipoViatico.Columns.Item("TipoViatico").HeaderText = "Tipo"
                ' The key column stays in the grid so the row's id can still be read, but it is
                ' not displayed.
                dgTipoViatico.Columns.Item("idTipoViatico").Visible = False
                dgTipoViatico.Columns.Item("TipoViatico").Width = 300

                ' No row is selected after loading, so a row only fills the controls after the
                ' user clicks it or moves to it.
                dgTipoViatico.ClearSelection()

                strSQL = Nothing
            Catch ex As Exception
                '# mensaje del Error.
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' Runs on success and on error, so the cursor always returns to the hand.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using

    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgTipoViatico, hsFields, Me)
        strOptType = String.Empty

        HuboCambios = False
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click

        Try
            Using cnn As New SqlConnection(StringConection)
                ' Both branches validate first and leave on failure. In that case neither the form
                ' is cleared nor the grid reloaded.
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The key box is set to "0" before CreateItem reads the fields.
                        txtidTipoViatico.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, cnn)
                    Else
                        Exit Sub
                    End If
                ElseIf strOptType = "U" Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.UpdateItem(dgTipoViatico, hsFields, strTableName, Me, cnn, DatosEmpresa.Nombre)
                    Else
                        Exit Sub
                    End If
                End If
            End Using

            ' The clear runs before the search because btnBuscar uses the text left in
            ' txtTipoViatico as its filter.
            btnLimpiar.PerformClick()
            btnBuscar.PerformClick()

            HuboCambios = False
        Catch ex As Exception
            ' An error whose message mentions idx_TipoViatico is shown as "Tipo de Viático
            ' existe."; any other error shows its raw message.
            If InStr(ex.Message, "idx_TipoViatico") > 0 Then
                datos.ShowErrorMessage("Tipo de Viático existe.", DatosEmpresa.Nombre)
            Else
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Dim intResult As Integer

        Using cnn As New SqlConnection(StringConection)
            intResult = datos.DeleteItem(dgTipoViatico, hsFields, strTableName, cnn, DatosEmpresa.Nombre)

            ' The form goes back to insert mode only when the delete returned 1 and the grid is
            ' left empty; otherwise strOptType keeps its value.
            If (intResult = 1 And dgTipoViatico.RowCount = 0) Then
                strOptType = String.Empty
            End If
        End Using

        HuboCambios = False
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        If HuboCambios Then
            ' Chr(13) splits the prompt into two lines. Answering No keeps the form open with its
            ' edits.
            If MessageBox.Show("Existen cambios sin guardar." + Chr(13) + "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub txtDescripcion_TextChanged(sender As Object, e As EventArgs) Handles txtTipoViatico.TextChanged
        ' Set on any text change, including text copied in from the grid. The grid handlers set
        ' the flag back to False right after they fill the controls.
        HuboCambios = True
    End Sub

End Class
