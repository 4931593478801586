' Maintains the MotivoDescuento table through a single form. Searching fills the grid, and picking
' a row by click or navigation key copies its values into the text boxes through the field map.
' Saving then inserts or updates depending on the mode left by the last selection or clear.
' strOptType carries that mode between handlers: empty means insert and "U" means update.
' HuboCambios marks unsaved edits in the description box, and every load, save, clear or delete
' resets it, so closing asks for confirmation only when edits are pending.
Imports System.Text
Imports ClassDatos

Public Class frmMotivoDescuento

    'CLASS-LEVEL FIELD DECLARATION
    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Maps each text box name to its column name plus two codes that are passed unchanged to the
    ''' datos helpers; it is filled only in Load, so the grid and save handlers depend on Load
    ''' having run first.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    Public HuboCambios As Boolean
    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        ' This call is required by the designer.
        InitializeComponent()
    End Sub
    Private Sub frmCanal_Load(sender As Object, e As EventArgs) Handles Me.Load
        strTableName = "MotivoDescuento"
        hsFields.Clear()
        hsFields.Add("txtIdMotivoDescuento", New String() {"idMotivoDescuento", "KA", "N"})
        hsFields.Add("txtMotivoDescuento", New String() {"MotivoDescuento", "M", "V"})
        HuboCambios = False
    End Sub
    Private Sub dgTipoProducto_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgMotivoDescuento.CellClick
        Try
            If dgMotivoDescuento.RowCount > 0 Then
                datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                ' Selecting a row switches to update mode, and the flag is reset after filling so
                ' the values just loaded don't count as unsaved edits.
                strOptType = "U"
                HuboCambios = False
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub
    Private Sub dgTipoProducto_KeyUp(sender As Object, e As KeyEventArgs) Handles dgMotivoDescuento.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Select Case e.KeyValue
                    ' Only these navigation keys reload the text boxes; any other key leaves the
                    ' current edits in place.
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown ' Arriba, Abajo, Enter, RePag, AvPag
                        datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                        strOptType = "U"
                        HuboCambios = False
                End Select
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using conn As New SqlClient.SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                Dim sb As New StringBuilder
                sb.Append("SELECT idMotivoDescuento,MotivoDescuento ")
                sb.Append("FROM MotivoDescuento  ")
                ' The description box doubles as the search filter, so whatever it holds narrows
                ' the results; an empty box lists every row.
                If Me.txtMotivoDescuento.Text.Trim.Length > 0 Then
                    sb.Append(" WHERE MotivoDescuento like '%")
                    ' Single quotes are doubled to stay inside the SQL literal, e.g. O'Neil
                    ' becomes O''Neil.
                    sb.Append(Me.txtMotivoDescuento.Text.Trim.Replace("'", "''")).Append("%' ")
                End If
                sb.Append(" ORDER BY MotivoDescuento")

                dgMotivoDescuento.DataSource = datos.LoadDataSet(sb.ToString, conn)
                ' Column captions, visibility and width can only be set after the DataSource is
                ' bound, because the columns are created from the loaded data.
                dgMotivoDescuento.Columns("MotivoDescuento").HeaderText = "Descripción:"
                dgMotivoDescuento.Columns("idMotivoDescuento").Visible = False
                dgMotivoDescuento.Columns("MotivoDescuento").Width = 250
                dgMotivoDescuento.ClearSelection()
                sb = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try

        End Using 'conn
    End Sub
    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgMotivoDescuento, hsFields, Me)
        strOptType = String.Empty
        HuboCambios = False
    End Sub
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Using conn As New SqlClient.SqlConnection(StringConection)
                ' An empty mode (set by Limpiar or by a delete that empties the grid) means
                ' insert; "U" means update the selected row.
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The id box is part of the field map, so it is given "0" before
                        ' CreateItem reads the controls.
                        txtidMotivoDescuento.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, conn)
                        ' Re-running the search refreshes the grid, filtered by the text just
                        ' saved.
                        btnBuscar.PerformClick()
                        HuboCambios = False
                    End If
                ElseIf strOptType = "U" Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.UpdateItem(dgMotivoDescuento, hsFields, strTableName, Me, conn, DatosEmpresa.Nombre)
                        btnBuscar.PerformClick()
                        HuboCambios = False
                    End If
                End If
            End Using

        Catch ex As Exception
            ' A message naming the idx_MotivoDescuento index is shown as a duplicate-description
            ' error; any other failure shows the raw message.
            If InStr(ex.Message, "idx_MotivoDescuento") > 0 Then
                datos.ShowErrorMessage("MotivoDescuento existe.", DatosEmpresa.Nombre)
            Else
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub
    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Dim iResult As Integer
        Using conn As New SqlClient.SqlConnection(StringConection)
            iResult = datos.DeleteItem(dgMotivoDescuento, hsFields, strTableName, conn, DatosEmpresa.Nombre)
            ' Returns to insert mode only when the delete reported 1 and the grid is left empty;
            ' otherwise the previous mode stays.
            If iResult = 1 And dgMotivoDescuento.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
        HuboCambios = False
    End Sub
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        ' Unsaved edits trigger a Yes/No prompt, and answering No keeps the form open.
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & vbCr & _
                           "¿Seguro desea salir y perder los cambios?", "Salir", _
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub
    Private Sub txtDescripcion_TextChanged(sender As Object, e As EventArgs) Handles txtMotivoDescuento.TextChanged
        HuboCambios = True
    End Sub
End Class
