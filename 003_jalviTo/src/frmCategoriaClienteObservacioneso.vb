' Maintains rows of the CategoriaClienteObservaciones table: a grid lists them, filtered by
' category text, and a selected row is copied into edit controls to be inserted, updated or
' deleted through the datos helper. The hsFields map ties each control name to a column and is
' passed to every datos row operation, so controls and columns stay matched. strOptType chooses
' the save path: empty inserts, while "U" updates the selected grid row. HuboCambios records
' unsaved edits so that closing can ask for confirmation.
Imports System.Data.SqlClient
Imports System.Text
Imports Telerik.WinControls
Imports ClassDatos

Public Class frmCategoriaClienteObservacioneso
    ''' <summary>
    ''' Set in Load and passed as the table name to the create, update and delete calls.
    ''' </summary>
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means the next save inserts and "U" means it updates. Any other value makes Guardar do
    ''' nothing.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Key is a control name. The value holds the column name followed by two codes that datos
    ''' reads; "KA" appears only on the identifier entry.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())

    ''' <summary>
    ''' Only description edits set this to True. Each row load, clear, save or delete resets it.
    ''' </summary>
    Public HuboCambios As Boolean
    Public Sub New()

        ' These are set before InitializeComponent, so any designer values for the same properties
        ' would replace them.
        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2

        ' This call is required by the designer.
        InitializeComponent()

    End Sub


    Private Sub frmCategoriaClienteObservaciones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The status combo is filled before the first search loads rows into the controls.
        Call ModuleGenerales.FillEstatus(cbEstatus)

        Me.strTableName = "CategoriaClienteObservaciones"
        Me.hsFields.Clear()
        Me.hsFields.Add("txtIdCategoriaClienteObservaciones", New String() {"idCategoriaClienteObservaciones", "KA", "N"})
        Me.hsFields.Add("txtCategoria", New String() {"Categoria", "M", "V"})
        Me.hsFields.Add("txtDescripcionCategoria", New String() {"DescripcionCategoria", "M", "V"})
        Me.hsFields.Add("cbEstatus", New String() {"Estatus", "M", "V"})

        Me.HuboCambios = False
        ' Runs the first grid load by simulating a search click, after hsFields is ready.
        Me.btnBuscar.PerformClick()
    End Sub

    Private Sub dgTipoProducto_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgCategoriaClienteObservaciones.CellClick
        Try
            If Me.dgCategoriaClienteObservaciones.RowCount > 0 Then
                datos.FillControlsOnSelectRow(DirectCast(sender, DataGridView), Me.hsFields, Me)
                Me.strOptType = "U"
                ' Filling the controls fires TextChanged on the description box, which sets the
                ' flag, so it is reset afterwards.
                Me.HuboCambios = False
            End If
        Catch exc As Exception
            datos.ShowErrorMessage(exc.Message & exc.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgTipoProducto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgCategoriaClienteObservaciones.KeyUp
        Try
            If DirectCast(sender, DataGridView).RowCount > 0 Then
                Select Case e.KeyValue
                    ' On KeyUp the selection has already moved, so the new row is loaded.
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        datos.FillControlsOnSelectRow(DirectCast(sender, DataGridView), Me.hsFields, Me)
                        Me.strOptType = "U"
                        Me.HuboCambios = False
                End Select
            End If
        Catch exc As Exception
            datos.ShowErrorMessage(exc.Message, DatosEmpresa.Nombre)
        End Try
    End Sub


    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cnt As New SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                Dim sqlQry As New StringBuilder
                ' Rows with no stored status come back as 'A', so the status control always gets a
                ' value.
                sqlQry.Append("SELECT idCategoriaClienteObservaciones,Categoria,DescripcionCategoria, isnull(Estatus,'A') as Estatus ")
                sqlQry.Append("FROM CategoriaClienteObservaciones  ")

                ' The filter is added only for non-blank text. For example, " ab'c " becomes like
                ' '%ab''c%', with the quote doubled.
                If Me.txtCategoria.Text.Trim().Length > 0 Then
                    sqlQry.Append(" WHERE Categoria like '%")

                    sqlQry.Append(Me.txtCategoria.Text.Trim().Replace("'", "''")).Append("%' ")
                End If
                sqlQry.Append(" ORDER BY Categoria")
                Me.dgCategoriaClienteObservaciones.DataSource = datos.LoadDataSet(sqlQry.ToString(), cnt)
                ' These lookups use the column names from the SELECT above, so renaming a column
                ' there breaks them.
                Me.dgCategoriaClienteObservaciones.Columns("DescripcionCategoria").HeaderText = "Descripción:"
                Me.dgCategoriaClienteObservaciones.Columns("idCategoriaClienteObservaciones").Visible = False
                Me.dgCategoriaClienteObservaciones.Columns("DescripcionCategoria").Width = 500
                ' No row starts selected, but strOptType keeps whatever value it already had.
                Me.dgCategoriaClienteObservaciones.ClearSelection()
                sqlQry = Nothing
            Catch exc As Exception
                datos.ShowErrorMessage(exc.Message, DatosEmpresa.Nombre)
            Finally
                ' The cursor is restored in Finally, so it resets even when the query fails.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        datos.AddItem(Me.dgCategoriaClienteObservaciones, Me.hsFields, Me)
        Me.strOptType = String.Empty
        Me.HuboCambios = False
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Using cnt As New SqlConnection(StringConection)

                If String.IsNullOrEmpty(Me.strOptType) Then
                    If datos.ValidateInfo(Me.hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The identifier is set to "0" before CreateItem builds the new row.
                        Me.txtidCategoriaClienteObservaciones.Text = "0"
                        datos.CreateItem(Me.hsFields, Me.strTableName, Me, cnt)
                        ' Limpiar clears the controls and strOptType, then Buscar reloads the grid
                        ' so the new row appears.
                        Me.btnLimpiar.PerformClick()
                        Me.btnBuscar.PerformClick()
                        ' Cleared only once the row has been written.
                        Me.HuboCambios = False
                    End If
                Else
                    If Me.strOptType = "U" Then
                        If datos.ValidateInfo(Me.hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                            datos.UpdateItem(Me.dgCategoriaClienteObservaciones, Me.hsFields, Me.strTableName, Me, cnt, DatosEmpresa.Nombre)
                            Me.btnLimpiar.PerformClick()
                            Me.btnBuscar.PerformClick()
                            Me.HuboCambios = False
                        End If
                    End If
                End If
            End Using

        Catch exc As Exception

            ' A unique-index violation is recognised by the index name in the message and shown as
            ' "Categoría existe."; any other error is shown unchanged.
            If InStr(exc.Message, "idx_CategoriaClienteObservaciones") > 0 Then
                datos.ShowErrorMessage("Categoría existe.", DatosEmpresa.Nombre)
            Else
                datos.ShowErrorMessage(exc.Message, DatosEmpresa.Nombre)
            End If

        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Using cnt As New SqlConnection(StringConection)
            Dim i As Integer
            i = datos.DeleteItem(Me.dgCategoriaClienteObservaciones, Me.hsFields, Me.strTableName, cnt, DatosEmpresa.Nombre)
            ' strOptType is reset only when DeleteItem returns 1 and the grid is left empty.
            ' Otherwise it stays "U".
            If ((i = 1) And (Me.dgCategoriaClienteObservaciones.RowCount = 0)) Then
                Me.strOptType = String.Empty
            End If
        End Using
        ' The flag is cleared whatever DeleteItem returned.
        Me.HuboCambios = False
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        If Me.HuboCambios Then
            ' Answering No leaves the form open with the edits still in place.
            If (MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes) Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub txtDescripcion_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescripcionCategoria.TextChanged
        ' Edits to Categoria or the status combo do not set this flag.
        Me.HuboCambios = True
    End Sub

End Class
