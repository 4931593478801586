Imports Telerik.WinControls
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos

''' <summary>
''' Maintains the current company's bank accounts. A grid lists the accounts that match the edit
''' controls. Selecting a row loads it into the controls, and Guardar either creates a record or
''' updates one, depending on strOptType.
''' </summary>
Public Class frmCuentasBancos

    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' An empty value means Guardar inserts a new account, and "U" means it updates the row last
    ''' loaded from the grid. A grid click or a navigation key sets "U"; Limpiar and a finished
    ''' update set it back to empty.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name. Each value holds the column name and two code letters, and the array
    ''' is passed unchanged to the datos routines for clearing, validating, filling, inserting,
    ''' updating and deleting. It is filled in Load, so those routines rely on Load having run
    ''' first.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())


    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
    End Sub

    Private Sub frmCobros_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The company id must be in place before btnBuscar_Click runs, because that handler builds
        ' its WHERE clause from this text box.
        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
        FillBancos(cbBanco)
        FillEstatus(cbEstatus)
        ' Cleared first because Dictionary.Add throws on a key that already exists, which would
        ' happen if Load ran a second time.
        hsFields.Clear()
        strTableName = "CuentasBancos"
        hsFields.Add("txtIdCuentaBanco", New String() {"idCuentaBanco", "KA", "V"})
        hsFields.Add("txtidEmpresa", New String() {"idEmpresa", "M", "V"})
        hsFields.Add("cbBanco", New String() {"idBanco", "M", "V"})
        hsFields.Add("txtNumeroCuenta", New String() {"NumeroCuenta", "M", "V"})
        hsFields.Add("txtObservaciones", New String() {"Observaciones", "", "V"})
        hsFields.Add("txtFecha", New String() {"FechaApertura", "M", "D"})
        hsFields.Add("cbEstatus", New String() {"Estatus", "M", "V"})
        ' Runs only after hsFields is filled, since both handlers read it. Limpiar runs first so
        ' the first search starts with strOptType empty and the company id set.
        btnLimpiar.PerformClick()
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click

        datos.AddItem(Me.dgCuentasBancos, Me.hsFields, Me)
        Me.strOptType = String.Empty
        ' Set again after datos.AddItem so that later searches and inserts still carry the current
        ' company, whatever AddItem did to the controls.
        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
        Me.cbBanco.Focus()
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim cnn As New SqlClient.SqlConnection(StringConection)
        Try
            ' There is no Catch here, so an exception from DeleteItem passes up after the
            ' connection is disposed, and the refresh below does not run.
            Dim intResultado As Integer = datos.DeleteItem(Me.dgCuentasBancos, Me.hsFields, Me.strTableName, cnn, DatosEmpresa.Nombre)
            If intResultado = 1 And Me.dgCuentasBancos.RowCount = 0 Then
                Me.strOptType = String.Empty
            End If
        Finally
            If Not (cnn Is Nothing) Then
                CType(cnn, System.IDisposable).Dispose()
            End If
        End Try
        ' After a delete the form is reset and the grid is reloaded, so the deleted row disappears
        ' from the list.
        btnLimpiar.PerformClick()
        btnBuscar.PerformClick()
    End Sub


    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
    Private Sub dgCobros_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgCuentasBancos.CellClick
        Try
            If dgCuentasBancos.RowCount > 0 Then
                ' Copies the selected row into the mapped controls. idEmpresa is then reassigned
                ' and the form switches to update mode.
                datos.FillControlsOnSelectRow(CType(sender, DataGridView), Me.hsFields, Me)
                Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
                Me.strOptType = "U"
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message + ex.StackTrace, DatosEmpresa.Nombre)
        End Try

    End Sub
    Private Sub dgCobros_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dgCuentasBancos.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Dim intKey As Integer = e.KeyValue
                ' Only row-navigation keys reload the controls. Because KeyUp arrives after the
                ' grid has moved, the fill reflects the newly current row.
                If intKey = Keys.Up Or intKey = Keys.Down Or intKey = Keys.Enter Or intKey = Keys.PageUp Or intKey = Keys.PageDown Then
                    datos.FillControlsOnSelectRow(CType(sender, DataGridView), Me.hsFields, Me)
                    Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
                    Me.strOptType = "U"
                End If
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        Dim cnn As New SqlClient.SqlConnection(StringConection)
        Try
            If String.IsNullOrEmpty(Me.strOptType) Then
                If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) = True Then
                    ' Gives the key text box a fixed value before datos.CreateItem reads the
                    ' controls, so a key loaded by an earlier row selection does not go into the
                    ' insert.
                    Me.txtidCuentaBanco.Text = "0"
                    datos.CreateItem(hsFields, strTableName, Me, cnn)
                    Me.btnLimpiar.PerformClick()
                    Me.btnBuscar.PerformClick()
                End If
            ElseIf Me.strOptType = "U" Then
                If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) = True Then
                    ' Both branches validate first. A failed validation leaves the controls and
                    ' strOptType as they were, so the user can correct the data and save again.
                    datos.UpdateItem(dgCuentasBancos, hsFields, strTableName, Me, cnn, DatosEmpresa.Nombre)
                    Me.btnLimpiar.PerformClick()
                    Me.btnBuscar.PerformClick()
                    Me.strOptType = String.Empty
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Not (cnn Is Nothing) Then
                CType(cnn, System.IDisposable).Dispose()
            End If
        End Try
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Dim cnn As New SqlClient.SqlConnection(StringConection)
        Try
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                Dim sb As New StringBuilder()
                sb.Append("SELECT C.idCuentaBanco,C.idEmpresa,C.idBanco,B.Banco,C.NumeroCuenta, isNull(C.Observaciones,'') as Observaciones, isNull(Saldo,0) as Saldo, C.FechaApertura, isnull(C.Estatus,'A') as Estatus  ")
                sb.Append("FROM CuentasBancos C   with (NOLOCK) ")
                sb.Append("INNER JOIN dbo.Bancos B  with (NOLOCK) ON B.idBanco = C.idBanco ")
                ' The company id is appended without quotes, so it is compared as a number. The
                ' text filters below double any single quote, so O'Brien becomes O''Brien inside
                ' the LIKE pattern.
                sb.Append("WHERE C.idEmpresa = ").Append(Me.txtidEmpresa.Text)

                If Me.txtNumeroCuenta.Text.Trim.Length > 0 Then
                    sb.Append(" AND C.NumeroCuenta like '%").Append(Me.txtNumeroCuenta.Text.Trim.Replace("'", "''")).Append("%' ")
                End If
                If Me.txtObservaciones.Text.Trim.Length > 0 Then
                    sb.Append(" AND C.Observaciones like '%").Append(Me.txtObservaciones.Text.Trim.Replace("'", "''")).Append("%' ")
                End If
                ' Index 0 is not used as a filter. The bank and status filters apply only when a
                ' later item is selected.
                If Me.cbBanco.SelectedIndex > 0 Then
                    sb.Append(" AND C.idBanco = ").Append(Me.cbBanco.SelectedValue).Append("")
                End If
                If Me.cbEstatus.SelectedIndex > 0 Then
                    ' Uses the same isnull default as the SELECT, so rows with a null status are
                    ' treated as 'A'.
                    sb.Append(" AND isnull(C.Estatus,'A') = '").Append(cbEstatus.SelectedValue).Append("' ")
                End If

                dgCuentasBancos.DataSource = datos.LoadDataSet(sb.ToString, cnn)

                ' These names must match the aliases in the SELECT. A missing column makes the
                ' lookup fail, and the Catch below reports the error.
                dgCuentasBancos.Columns("idCuentaBanco").Visible = False
                dgCuentasBancos.Columns("idBanco").Visible = False
                dgCuentasBancos.Columns("idEmpresa").Visible = False
                dgCuentasBancos.Columns("Saldo").DefaultCellStyle.Format = "c"
                dgCuentasBancos.Columns("Saldo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgCuentasBancos.Columns("Banco").Width = 150
                dgCuentasBancos.Columns("NumeroCuenta").Width = 150
                dgCuentasBancos.Columns("Observaciones").Width = 200

                dgCuentasBancos.ClearSelection()

                ' Saldo is never null because the query wraps it in isNull(Saldo,0). For example,
                ' rows of 1500.50 and 250 give 1750.50, which is shown in the currency format of
                ' the current culture.
                Dim total As Double
                For Each row As DataGridViewRow In dgCuentasBancos.Rows
                    total += row.Cells("Saldo").Value
                Next
                txtTotal.Text = Format(total, "c")
                sb = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs whether the query succeeds or fails, so the cursor always returns to the
                ' hand and the focus goes back to the bank combo.
                Me.btnBuscar.Cursor = Cursors.Hand
                Me.cbBanco.Focus()
            End Try
        Finally
            ' The outer Finally disposes the connection even if an exception escapes the inner
            ' block.
            If Not (cnn Is Nothing) Then
                CType(cnn, System.IDisposable).Dispose()
            End If
        End Try
    End Sub

    Private Sub btnBanco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBanco.Click
        Dim f As New frmBancos
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
        ' Reloads the banks after the dialog closes and selects the last item in the order
        ' FillBancos loads them. If the list is empty, Count - 1 gives -1, which leaves nothing
        ' selected.
        ModuleGenerales.FillBancos(Me.cbBanco)
        Me.cbBanco.SelectedIndex = Me.cbBanco.Items.Count - 1
    End Sub
End Class
