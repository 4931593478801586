' Lets the user review uncashed cheques for the current company, select one, update or delete it,
' and mark it as cashed. The shared datos routines do the data work, guided by the hsFields map
' that links each form control name to its column name and two flag strings. strOptType is set to
' "U" only when a grid row is loaded into the controls, and the save handler acts only in that
' state. The clear button resets the controls and the mode, and the search button reloads the
' grid.
Imports ClassDatos

Public Class frmChequesTransito
    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty   'Variable que indica el tipo de operación realizada (A = Agregar; U = Update)
    ''' <summary>
    ''' Keyed by control name; each value holds the column name followed by the two flag strings
    ''' that datos reads for that field.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())

    Public Sub New()
        MyBase.New()

        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2

        'EL Llamado a InitializeComponent() es necesario para el Diseñador de Windows Forms
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    ''' <summary>
    ''' Order matters here: the bank list is filled before the accounts, which depend on the
    ''' selected bank, and hsFields is built before the clear button is clicked, because AddItem
    ''' reads the map.
    ''' </summary>
    Private Sub frmCobros_Load(sender As Object, e As EventArgs) Handles Me.Load
        ModuleGenerales.FillBancos(cbBanco)
        ModuleGenerales.FillCuentasBancos(cbCuentaBanco, CStr(cbBanco.SelectedValue))

        'Limpiar Collection
        hsFields.Clear()

        'Configuración de la tabla y campos
        strTableName = "ChequesTransito"
        hsFields.Add("txtidChequeTransito", {"idChequeTransito", "KA", "V"})
        hsFields.Add("txtidCuentaBanco", {"idCuentaBanco", "", "V"})
        hsFields.Add("txtNumeroCheque", {"NumeroCheque", "", "V"})
        hsFields.Add("txtCobrado", {"Cobrado", "M", "V"})
        hsFields.Add("txtNombreBeneficiario", {"NombreBeneficiario", "M", "V"})
        hsFields.Add("txtRFCBeneficiario", {"RFCBeneficiario", "M", "V"})
        hsFields.Add("txtFecha", {"Fecha", "", "D"})
        hsFields.Add("txtImporte", {"Importe", "", "N"})
        hsFields.Add("txtFechaCobro", {"FechaCobro", "M", "D"})

        ' The clear button resets the controls and the mode, so the form opens with no row
        ' selected.
        btnLimpiar.PerformClick()
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgChequesTransito, hsFields, Me)
        strOptType = String.Empty
        cbBanco.Focus()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A click on an empty grid is ignored, so the mode stays as it was.
    ''' </summary>
    Private Sub dgCobros_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgChequesTransito.CellClick
        Try
            If dgChequesTransito.RowCount > 0 Then
                datos.FillControlsOnSelectRow(DirectCast(sender, DataGridView), hsFields, Me)
                strOptType = "U"
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' Only navigation keys reload the controls from the current row, so typing in the grid does
    ''' not switch the form into update mode.
    ''' </summary>
    Private Sub dgCobros_KeyUp(sender As Object, e As KeyEventArgs) Handles dgChequesTransito.KeyUp
        Try
            If DirectCast(sender, DataGridView).RowCount > 0 Then
                Select Case e.KeyValue
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        datos.FillControlsOnSelectRow(DirectCast(sender, DataGridView), hsFields, Me)
                        strOptType = "U"
                End Select
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using dbConection As New SqlClient.SqlConnection(ModuleGenerales.StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim oSQL As New System.Text.StringBuilder
                oSQL.Append("SELECT idChequeTransito ")
                oSQL.Append(",CT.idCuentaBanco ")
                oSQL.Append(",CB.NumeroCuenta ")
                oSQL.Append(",CB.idBanco ")
                oSQL.Append(",B.Banco ")
                oSQL.Append(",CT.NumeroCheque ")
                oSQL.Append(",CT.Importe ")
                oSQL.Append(",CT.Fecha ")
                oSQL.Append(",CT.Cobrado ")
                oSQL.Append(",CT.FechaCobro ")
                oSQL.Append(",CT.NombreBeneficiario ")
                oSQL.Append(",CT.RFCBeneficiario ")
                oSQL.Append("FROM ChequesTransito CT  with (NOLOCK) ")
                oSQL.Append("Inner join CuentasBancos CB  with (NOLOCK) on CT.idCuentaBanco = CB.idCuentaBanco ")
                oSQL.Append("inner join Bancos B  with (NOLOCK) on B.idBanco = CB.idBanco ")
                ' Only uncashed cheques of the current company are listed, so a cheque saved with
                ' Cobrado = 1 drops out of the next search.
                oSQL.Append("WHERE CT.Cobrado = 0 and CB.idEmpresa = ")
                oSQL.Append(DatosEmpresa.idEmpresa)
                ' Index 0 adds no account filter. Any later item limits the results to that
                ' account.
                If cbCuentaBanco.SelectedIndex > 0 Then
                    oSQL.Append(" AND CT.idCuentaBanco = ")
                    oSQL.Append(CLng(cbCuentaBanco.SelectedValue))
                End If

                dgChequesTransito.DataSource = datos.LoadDataSet(oSQL.ToString, dbConection)
                ' These lookups use the column names from the SELECT above. If a name does not
                ' match, an exception is raised, the catch block shows it, and the cursor is still
                ' restored.
                dgChequesTransito.Columns("idChequeTransito").Visible = False
                dgChequesTransito.Columns("idCuentaBanco").Visible = False
                dgChequesTransito.Columns("Cobrado").Visible = False
                dgChequesTransito.Columns("FechaCobro").Visible = False
                dgChequesTransito.Columns("Banco").Width = 300
                dgChequesTransito.Columns("NumeroCuenta").Width = 200
                dgChequesTransito.Columns("Importe").DefaultCellStyle.Format = "c"
                dgChequesTransito.Columns("Importe").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgChequesTransito.ClearSelection()
                oSQL = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The account list is rebuilt each time focus leaves the bank combo, so it stays in step with
    ''' the chosen bank.
    ''' </summary>
    Private Sub cbBanco_Leave(sender As Object, e As EventArgs) Handles cbBanco.Leave
        ModuleGenerales.FillCuentasBancos(cbCuentaBanco, CStr(cbBanco.SelectedValue))
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Using oDB As New SqlClient.SqlConnection(ModuleGenerales.StringConection)
            Try
                ' Saving does nothing until a grid row has been loaded, because only that sets
                ' strOptType to "U".
                If String.IsNullOrEmpty(strOptType) Then : Exit Sub : End If

                If strOptType = "U" Then
                    'Se actualiza el registro.
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' "  /  /" is what the date box holds when it is blank. Any other text
                        ' sets Cobrado to 1. For example, a cobro date typed in before saving
                        ' stores the cheque as cashed.
                        If txtFechaCobro.Text <> "  /  /" Then : txtCobrado.Text = "1" : End If 'Se marca como cobrado
                        datos.UpdateItem(dgChequesTransito, hsFields, strTableName, Me, oDB, DatosEmpresa.Nombre)
                        btnLimpiar.PerformClick()
                        ' The grid is emptied after an update, so the user must search again to
                        ' see the current data.
                        dgChequesTransito.DataSource = Nothing
                        strOptType = String.Empty
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Stop)
            End Try
        End Using
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Using oDB As New SqlClient.SqlConnection(ModuleGenerales.StringConection)
            ' The shown code checks the result only for the value 1 and an empty grid. After the
            ' delete, the form is cleared and the grid is searched again in that order.
            Dim nRes As Integer = datos.DeleteItem(dgChequesTransito, hsFields, strTableName, oDB, DatosEmpresa.Nombre)
            If nRes = 1 And dgChequesTransito.RowCount = 0 Then : strOptType = String.Empty : End If
        End Using
        btnLimpiar.PerformClick()
        btnBuscar.PerformClick()
    End Sub
End Class
