' Keeps the TipoObra table up to date through a grid and an edit box. The grid lists the rows.
' Clicking or key navigation copies a row into the controls and sets strOptType to "U". Guardar
' creates a record when strOptType is empty and updates one when it is "U". After a save, the form
' clears the controls and reloads the grid. Every data helper receives hsFields and strTableName,
' which Load sets up before its first search. HuboCambios tracks edits in txtTipoObra so that
' closing the form can warn about them.
Imports ClassDatos.datos

Public Class frmTipoObra
#Region "Variables a Nivel de Formulario"

    ''' <summary>
    ''' Assigned in Load and passed to the create, update and delete helpers.
    ''' </summary>
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means the next save creates a record, and "U" means it updates one. Row selection sets
    ''' "U", and Limpiar clears it.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name. Each value holds the field, data type and SQL default, as the comment
    ''' in Load describes.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    ''' <summary>
    ''' Set only by txtTipoObra's TextChanged and read by Cerrar. It is reset after loads, clears,
    ''' saves and deletes.
    ''' </summary>
    Public HuboCambios As Boolean

#End Region
    ''' <summary>
    ''' Sets the rounded shape and a gray 2-pixel border before the designer builds the controls.
    ''' </summary>
    Sub New()
        ' Configuracion de Control Shape
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    Private Sub frmTipoObra_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Nombre de Tabla
        strTableName = "TipoObra"
        'Relacion controles 
        hsFields.Clear()

        hsFields.Add("txtIdTipoObra", {"idTipoObra", "KA", "N"})
        'Campo,TipoDato,CampoxDefectoSQL
        hsFields.Add("txtTipoObra", {"TipoObra", "M", "V"})
        HuboCambios = False
        'Obtener Datos de Tipos de obra
        Me.btnBuscar.PerformClick()

    End Sub

#Region "DataGridView"

    '1. Cargar datos de Tipo de obra al dar click sobre registro en Grid
    Private Sub dgTipoObra_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgTipoObra.CellClick

        Try

            ' Skips the fill when the grid has no rows.
            If dgTipoObra.RowCount > 0 Then
                FillControlsOnSelectRow(sender, hsFields, Me)
                strOptType = "U"
                ' Reset after the fill so a TextChanged raised by loading the row does not count
                ' as an unsaved edit.
                HuboCambios = False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    '3. Cargar datos de Tipo de obra en MANTENIMIENTO si el usuario se desplaza con las teclas arriba o abajo sobre el Grid
    Private Sub dgTipoObra_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgTipoObra.KeyUp

        Try

            If CType(sender, DataGridView).RowCount > 0 Then

                ' Only these navigation keys reload the fields, so other keys leave the current
                ' edit alone.
                Select Case e.KeyValue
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

#End Region

#Region "Botones Barra Herramientas"

    '4. Buscar Tipo de obra
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        ' Using disposes the connection even when the query fails.
        Using cnAreas As New SqlClient.SqlConnection(StringConection)

            Try

                btnBuscar.Cursor = Cursors.WaitCursor
                Dim sConsulta As New System.Text.StringBuilder
                sConsulta.Append("SELECT idTipoObra,TipoObra ")
                sConsulta.Append("FROM TipoObra   ")
                ' The edit box doubles as a search filter. For example, "casa" yields WHERE
                ' TipoObra like '%casa%', and a quote is doubled, so O'Neil becomes O''Neil.
                If Me.txtTipoObra.Text.Trim.Length > 0 Then
                    sConsulta.Append(" WHERE TipoObra like '%").Append(Me.txtTipoObra.Text.Trim.Replace("'", "''")).Append("%' ")
                End If
                sConsulta.Append(" ORDER BY TipoObra")

                Me.dgTipoObra.DataSource = LoadDataSet(sConsulta.ToString, cnAreas)

                ' These names must match the SELECT columns, or Columns returns Nothing and the
                ' failure is reported by the Catch below.
                Me.dgTipoObra.Columns("TipoObra").HeaderText = "Tipo"
                Me.dgTipoObra.Columns("idTipoObra").Visible = False
                Me.dgTipoObra.Columns("TipoObra").Width = 300
                Me.dgTipoObra.ClearSelection()
                sConsulta = Nothing


            Catch ex As Exception
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                'Restaurar Cursor
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try

        End Using

    End Sub

    '5. Limpiar Tipo de obra
    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click

        AddItem(dgTipoObra, hsFields, Me)
        strOptType = String.Empty
        HuboCambios = False
    End Sub

    '6. Crear / Guardar
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        Try

            Dim cnTipoObra As New SqlClient.SqlConnection(StringConection)

            Try

                ' Empty mode means no row is selected, so the values become a new record.
                If String.IsNullOrEmpty(strOptType) Then

                    'Verificar Cambios en Registros
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then

                        ' The key box is forced to "0" before the insert helper reads the mapped
                        ' fields.
                        Me.txtidTipoObra.Text = "0"

                        CreateItem(hsFields, strTableName, Me, cnTipoObra)
                    End If

                ElseIf strOptType = "U" Then

                    'Verificar Cambios en Registros
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        UpdateItem(dgTipoObra, hsFields, strTableName, Me, cnTipoObra, DatosEmpresa.Nombre)
                    End If

                End If

            Finally
                ' Disposal happens in the inner Finally, so errors still reach the outer Catch.
                If Not cnTipoObra Is Nothing Then cnTipoObra.Dispose()
            End Try

            'Por ultimo, limpiar y actualizar Grid.
            btnLimpiar.PerformClick()
            btnBuscar.PerformClick()
            HuboCambios = False

        Catch ex As Exception

            ' Errors whose text names idx_TipoObra are reported as a duplicate type. All other
            ' errors show their raw message.
            If InStr(ex.Message, "idx_TipoObra") > 0 Then

                ShowErrorMessage("Tipo de obra existe.", DatosEmpresa.Nombre)
            Else
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try

    End Sub

    '7. Eliminar Tipo de obra
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click

        Dim cnTipoObra As New SqlClient.SqlConnection(StringConection)
        Dim iDeleted As Integer = 0

        Try
            ' Mode is cleared only when one row was deleted and the grid is now empty. Otherwise
            ' strOptType stays as it was.
            iDeleted = DeleteItem(dgTipoObra, hsFields, strTableName, cnTipoObra, DatosEmpresa.Nombre)

            If iDeleted = 1 And dgTipoObra.RowCount = 0 Then
                strOptType = String.Empty
            End If

        Finally
            If Not cnTipoObra Is Nothing Then cnTipoObra.Dispose()
        End Try
        ' An exception from DeleteItem passes through the Finally, so this reset is skipped in
        ' that case.
        HuboCambios = False
    End Sub

    '8. Cerrar el Formulario
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click

        ' Asks for confirmation only when there are unsaved edits. Otherwise the form closes at
        ' once.
        If HuboCambios Then
            Dim sMsg As String = "Existen cambios sin guardar." & Chr(13) &
                "¿Seguro desea salir y perder los cambios?"
            If MessageBox.Show(sMsg, "Salir",
                                    MessageBoxButtons.YesNo,
                                    MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Although named for txtDescripcion, this handler is wired to txtTipoObra, the only control
    ''' whose edits are tracked.
    ''' </summary>
    Private Sub txtDescripcion_TextChanged(sender As Object, e As EventArgs) Handles txtTipoObra.TextChanged
        HuboCambios = True
    End Sub
#End Region
End Class
