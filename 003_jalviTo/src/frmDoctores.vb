' A maintenance window for the Doctores table: on load it maps each text box to a column, then
' runs an initial search that fills the grid. Picking a row by click or navigation key copies it
' into the text boxes through the shared datos helper and switches saving to update mode, while
' Limpiar switches back to insert mode. Search, save and delete each open their own SqlConnection.
' HuboCambios is set by typing and cleared after loading, saving or deleting, and closing asks for
' confirmation only while it is set.
Imports System.Data.SqlClient
Imports Telerik.WinControls.UI
Imports ClassDatos

Public Class frmDoctores
    ''' <summary>
    ''' Table name handed unchanged to the datos create, update and delete calls.
    ''' </summary>
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Save mode: empty means the next save inserts a new doctor, "U" means it updates the selected
    ''' row.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Key is a text box name; the array holds the column name followed by two flags that every
    ''' datos call receives as they are.
    ''' </summary>
    Protected hsFields As New Generic.Dictionary(Of String, String())

    Public HuboCambios As Boolean

    Sub New()

        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 0

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCerrar.Click
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." + Chr(13) + "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub frmComisionista_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        'Se verifica si se puede exportar a Excel el contenido del grid
        Me.btnExport.Enabled = CBool(DatosUsuario.ExportarExcel)

        strTableName = "Doctores"
        ' Clearing first keeps Dictionary.Add from throwing on a duplicate key if Load runs again.
        hsFields.Clear()
        hsFields.Add("txtidDoctor", New String() {"idDoctor", "KA", "V"})
        hsFields.Add("txtNombre", New String() {"Nombre", "M", "V"})
        hsFields.Add("txtDireccion", New String() {"Direccion", "M", "V"})
        hsFields.Add("txtTelefonos", New String() {"Telefonos", "M", "V"})
        hsFields.Add("txtCedula", New String() {"Cedula", "M", "V"})

        HuboCambios = False
        ' Both filter boxes are empty here, so the first search lists every doctor ordered by
        ' name.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBuscar.Click
        Using con As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                Dim strSQL As New System.Text.StringBuilder
                strSQL.Append("SELECT idDoctor ")
                strSQL.Append(",Nombre ")
                strSQL.Append(",Direccion ")
                strSQL.Append(",Telefonos ")
                strSQL.Append(",Cedula ")
                ' The always-true condition lets each optional filter start with " AND " without
                ' checking whether it is the first.
                strSQL.Append("FROM Doctores WHERE 1=1 ")

                ' Single quotes are doubled so the text stays inside the literal, e.g. O'Neil
                ' becomes O''Neil in the LIKE pattern; blank filters add nothing.
                If txtNombre.Text.Trim.Length > 0 Then strSQL.Append(" AND Nombre like '%" & txtNombre.Text.Trim.Replace("'", "''") & "%' ")
                If txtCedula.Text.Trim.Length > 0 Then strSQL.Append(" AND Cedula like '%" & txtCedula.Text.Trim.Replace("'", "''") & "%' ")
                strSQL.Append(" ORDER BY Nombre")

                dgComisionistas.DataSource = datos.LoadDataSet(strSQL.ToString, con)
                ' The id column is hidden but stays in the data source bound to the grid.
                dgComisionistas.Columns("idDoctor").Visible = False
                dgComisionistas.Columns("Nombre").Width = 200
                dgComisionistas.ClearSelection()

                strSQL = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs in Finally so the cursor is restored even when the query fails.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgComisionistas, hsFields, Me)
        strOptType = String.Empty
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGuardar.Click
        Try
            Using con As New SqlConnection(StringConection)
                If String.IsNullOrEmpty(strOptType) Then
                    'Insertar la información en la tabla de Doctores
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The key box gets "0" instead of keeping an id left over from a
                        ' previously selected row.
                        txtidDoctor.Text = "0"

                        datos.CreateItem(hsFields, strTableName, Me, con)
                        ' Clearing first resets the mode to insert; the search afterwards reloads
                        ' the grid so the new doctor appears.
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                        HuboCambios = False
                    End If
                ElseIf strOptType = "U" Then
                    'Modificar la información en la tabla de Doctores
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.UpdateItem(dgComisionistas, hsFields, strTableName, Me, con, DatosEmpresa.Nombre)
                        btnBuscar.PerformClick()
                        HuboCambios = False
                    End If
                End If
            End Using
        Catch ex As Exception
            ' A duplicate is recognised only by the index name "idx_Doctor" appearing in the error
            ' text.
            If InStr(ex.Message, "idx_Doctor") > 0 Then
                datos.ShowErrorMessage("Doctor ya existe.", DatosEmpresa.Nombre)
            Else
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub

    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExport.Click
        ExportToXML(dgComisionistas)
    End Sub

    Private Sub dgComisionistas_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgComisionistas.CellClick
        Try
            If dgComisionistas.RowCount > 0 Then
                datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                ' Filling the boxes from code raises their TextChanged handlers, so the flag is
                ' cleared only afterwards.
                HuboCambios = False
                strOptType = "U"
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgComisionistas_KeyUp(sender As Object, e As KeyEventArgs) Handles dgComisionistas.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Dim keyValue As Integer = e.KeyValue
                ' Only keys that move or confirm the selection reload the boxes; typing other keys
                ' in the grid does not.
                If keyValue = Keys.Up Or keyValue = Keys.Down Or keyValue = Keys.Enter Or keyValue = Keys.PageUp Or keyValue = Keys.PageDown Then
                    datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                    strOptType = "U"
                    HuboCambios = False
                End If
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' Any edit to these four boxes marks unsaved changes; the hidden id box is not included.
    ''' </summary>
    Private Sub opHuboCambios(ByVal sender As Object, ByVal e As EventArgs) Handles txtCedula.TextChanged, txtNombre.TextChanged, txtTelefonos.TextChanged, txtDireccion.TextChanged
        HuboCambios = True
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Dim iReg As Integer

        Using con As New SqlConnection(StringConection)
            iReg = datos.DeleteItem(dgComisionistas, hsFields, strTableName, con, DatosEmpresa.Nombre)

            ' Insert mode is restored only when DeleteItem returned 1 and the grid is empty;
            ' otherwise the mode stays as it was.
            If iReg = 1 And dgComisionistas.RowCount = 0 Then strOptType = String.Empty
        End Using

        HuboCambios = False
    End Sub
End Class
