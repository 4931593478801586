' A Windows Forms screen for maintaining the Bancos table. Searching fills the grid, and picking a
' row copies its values into the edit boxes. Saving then inserts or updates depending on the mode
' in strOptType. The hsFields map links each text box to a column, and every datos helper reads it
' to fill, validate, create, update or delete. HuboCambios records edits to the name box so that
' closing can ask before discarding them.
Imports ClassDatos

Public Class frmBancos

    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' An empty value means the next save inserts a new row; "U" means it updates the selected row.
    ''' Selecting a grid row sets "U", and Limpiar clears it.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Each key is a control name on this form. Each value holds the column name followed by two
    ''' codes that are passed as-is to the datos helpers.
    ''' </summary>
    Protected hsFields As New System.Collections.Generic.Dictionary(Of String, String())
    Public HuboCambios As Boolean

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    Private Sub frmTipoProducto_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' The Export button is only enabled when the current user has the ExportarExcel
        ' permission.
        Me.btnExport.Enabled = CBool(DatosUsuario.ExportarExcel)
        strTableName = "Bancos"
        ' Dictionary.Add throws on a duplicate key, so the map is cleared before it is rebuilt.
        hsFields.Clear()
        hsFields.Add("txtIdBanco", New String() {"idBanco", "KA", "N"})
        hsFields.Add("txtBanco", New String() {"Banco", "M", "V"})
        HuboCambios = False
    End Sub

    Private Sub dgTipoProducto_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgBanco.CellClick
        Try
            ' An empty grid has no row to copy, so nothing is filled and the mode stays as it was.
            If dgBanco.RowCount > 0 Then
                datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                strOptType = "U"
                ' The flag is reset after filling, so any TextChanged raised while loading the
                ' row's values does not count as an unsaved edit.
                HuboCambios = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub dgTipoProducto_KeyUp(sender As Object, e As KeyEventArgs) Handles dgBanco.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Select Case e.KeyValue
                    ' KeyUp fires after the selection has already moved, so only navigation keys
                    ' reload the boxes from the newly current row.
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

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Dim sqlConn As New SqlClient.SqlConnection(StringConection)
        Try
            Me.btnBuscar.Cursor = Windows.Forms.Cursors.WaitCursor
            Dim sql As New System.Text.StringBuilder
            sql.Append("SELECT idBanco,Banco ")
            sql.Append("FROM Bancos   ")
            ' If the name box is blank there is no WHERE clause, and every bank is listed in name
            ' order.
            If Me.txtBanco.Text.Trim.Length > 0 Then
                ' Single quotes are doubled so the typed text stays inside the SQL literal; for
                ' example, a'b becomes '%a''b%'.
                sql.Append(" WHERE Banco like '%").Append(Me.txtBanco.Text.Trim.Replace("'", "''")).Append("%' ")
            End If
            sql.Append(" ORDER BY Banco")
            Me.dgBanco.DataSource = datos.LoadDataSet(sql.ToString(), sqlConn)
            Me.dgBanco.Columns("Banco").HeaderText = "Nombre"
            ' idBanco stays in the data source while hidden, so row selection can still read the
            ' key.
            Me.dgBanco.Columns("idBanco").Visible = False
            Me.dgBanco.Columns("Banco").Width = 300
            Me.dgBanco.ClearSelection()
            sql = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            Me.btnBuscar.Cursor = Windows.Forms.Cursors.Hand
            If sqlConn IsNot Nothing Then
                sqlConn.Dispose()
            End If


        End Try
    End Sub

    Private Sub btnLimpiar_Click(sender As System.Object, e As System.EventArgs) Handles btnLimpiar.Click
        datos.AddItem(Me.dgBanco, hsFields, Me)
        strOptType = String.Empty
        HuboCambios = False
    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        Try
            Dim sqlConn As New SqlClient.SqlConnection(StringConection)
            Try
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The key box is set to "0" for a new row before CreateItem reads the
                        ' field values.
                        Me.txtidBanco.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, sqlConn)
                        ' The search is rerun using the text now in txtBanco, so after an insert
                        ' the grid shows the rows matching the new name.
                        Me.btnBuscar.PerformClick()
                    End If
                ElseIf strOptType = "U" Then

                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.UpdateItem(dgBanco, hsFields, strTableName, Me, sqlConn, DatosEmpresa.Nombre)
                        Me.btnBuscar.PerformClick()
                    End If
                End If
            Finally
                If sqlConn IsNot Nothing Then
                    sqlConn.Dispose()
                End If


            End Try
            ' This line is reached only when no exception occurred, so a failed save keeps the
            ' unsaved-changes flag.
            HuboCambios = False

        Catch ex As Exception
            ' An error whose message mentions idx_Bancos is shown as a duplicate-bank message; any
            ' other error shows its raw text.
            If InStr(ex.Message, "idx_Bancos") > 0 Then
                datos.ShowErrorMessage("Banco existe.", DatosEmpresa.Nombre)

            Else
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminar.Click

        Dim sqlConn As New SqlClient.SqlConnection(StringConection)
        Dim iResp As Integer
        Try
            iResp = datos.DeleteItem(Me.dgBanco, hsFields, strTableName, sqlConn, DatosEmpresa.Nombre)
            ' The mode returns to insert only when DeleteItem returns 1 and the grid is left
            ' empty; otherwise it stays "U".
            If iResp = 1 And Me.dgBanco.RowCount = 0 Then
                strOptType = String.Empty
            End If
        Finally
            If sqlConn IsNot Nothing Then
                sqlConn.Dispose()
            End If

        End Try
        ' There is no Catch here, so an exception from DeleteItem disposes the connection and then
        ' propagates, skipping this reset.
        HuboCambios = False

    End Sub

    Private Sub btnExport_Click(sender As System.Object, e As System.EventArgs) Handles btnExport.Click
        ModuleGenerales.ExportToXML(Me.dgBanco)
    End Sub


    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub txtDescripcion_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtBanco.TextChanged
        ' Only edits to the name box mark the form as changed.
        HuboCambios = True
    End Sub

End Class
