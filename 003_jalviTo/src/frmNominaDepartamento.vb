' Maintains the company's payroll departments through a grid and a text box. The hsFields map
' links each form control to a column of NOMINA_Departamento, and every shared helper call
' receives that map. strOptType selects the save path: it is empty for an insert and "U" once a
' grid row has been loaded for editing. HuboCambios follows edits to the department text box so
' that closing the form can ask for confirmation.
Imports ClassDatos.datos
Imports System.Data.SqlClient
Imports System.Text
Imports Telerik.WinControls

Public Class frmNominaDepartamento
    ''' <summary>
    ''' Set on load, and passed to the create, update and delete helpers as the target table.
    ''' </summary>
    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name; each array holds the column name followed by two flags that the
    ''' helpers interpret.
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
    Private Sub frmTipoProducto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtidEmpresa.Text = DatosEmpresa.idEmpresa

        ' Must be set before the search below, since the save and delete helpers use it.
        strTableName = "NOMINA_Departamento"

        ' Dictionary.Add throws on a duplicate key, so the map is emptied first in case Load runs
        ' again.
        hsFields.Clear()

        hsFields.Add("txtIdDepartamento", New String() {"idDepartamento", "KA", "N"})
        hsFields.Add("txtIdEmpresa", New String() {"idEmpresa", "M", "N"})
        hsFields.Add("txtDepartamento", New String() {"Departamento", "M", "V"})

        ' The department box is still empty here, so the first search lists every department of
        ' the company.
        btnBuscar.PerformClick()

        ' Cleared after the initial load in case text changes raised during loading set the flag.
        HuboCambios = False
    End Sub
    ''' <summary>
    ''' Loading the clicked row switches the form to update mode and discards the dirty flag.
    ''' </summary>
    Private Sub dgTipoProducto_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgPeriodicidadPago.CellClick
        Try
            If dgPeriodicidadPago.RowCount > 0 Then
                FillControlsOnSelectRow(sender, hsFields, Me)

                strOptType = "U"
                HuboCambios = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub dgTipoProducto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgPeriodicidadPago.KeyUp
        Try
            ' Only navigation keys reload the controls, so typing elsewhere does not overwrite
            ' them.
            If CType(sender, DataGridView).RowCount > 0 Then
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
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using scGral As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim strSQL = New StringBuilder()

                strSQL.Append("SELECT idDepartamento,Departamento, idEmpresa ")
                strSQL.Append("FROM NOMINA_Departamento WHERE idEmpresa = ")
                strSQL.Append(DatosEmpresa.idEmpresa)

                ' The department box doubles as the search filter. For "O'Neil" the quote is
                ' doubled, giving like '%O''Neil%', so the literal stays closed.
                If txtDepartamento.Text.Trim.Length > 0 Then
                    strSQL.Append(" And Departamento like '%")
                    strSQL.Append(txtDepartamento.Text.Trim.Replace("'", "''")).Append("%' ")
                End If

                strSQL.Append(" ORDER BY Departamento")

                dgPeriodicidadPago.DataSource = LoadDataSet(strSQL.ToString(), scGral)
                dgPeriodicidadPago.Columns("Departamento").HeaderText = "Descripción:"
                dgPeriodicidadPago.Columns("idDepartamento").Visible = False
                dgPeriodicidadPago.Columns("idEmpresa").Visible = False
                dgPeriodicidadPago.Columns("Departamento").Width = 250
                ' Nothing appears selected until the user picks a row, which keeps insert mode in
                ' effect.
                dgPeriodicidadPago.ClearSelection()
                strSQL = Nothing
            Catch ex As Exception
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' Runs in Finally so the cursor is restored even when the query fails.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub
    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        ' Clears the bound controls. The company id is restored afterwards so the next insert
        ' belongs to the current company.
        AddItem(dgPeriodicidadPago, hsFields, Me)

        strOptType = String.Empty
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        HuboCambios = False

        txtDepartamento.Focus()
    End Sub
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Dim blnValido As Boolean = False
            Using scGral As New SqlConnection(StringConection)
                ' An empty mode inserts, "U" updates, and any other value saves nothing.
                If String.IsNullOrEmpty(strOptType) Then
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        blnValido = True
                        ' A new record gets id "0" before the create helper builds its insert.
                        txtidDepartamento.Text = "0"
                        CreateItem(hsFields, strTableName, Me, scGral)
                    End If
                ElseIf strOptType = "U" Then
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        blnValido = True
                        UpdateItem(dgPeriodicidadPago, hsFields, strTableName, Me, scGral, DatosEmpresa.Nombre)
                    End If
                End If
            End Using

            If blnValido Then
                ' Clearing comes before searching so the emptied box stops filtering and the whole
                ' list reloads.
                btnLimpiar.PerformClick()
                btnBuscar.PerformClick()
                HuboCambios = False
            End If
        Catch ex As Exception
            'lo agrego para cuando se repita en la unique.
            If InStr(ex.Message, "idx_Departamento") > 0 Then
                ShowErrorMessage("Departamento existe.", DatosEmpresa.Nombre)
            Else
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Using scGral As New SqlConnection(StringConection)
            Dim iRet = DeleteItem(dgPeriodicidadPago, hsFields, strTableName, scGral, DatosEmpresa.Nombre)

            ' The form returns to insert mode only when one row was deleted and the grid is left
            ' empty.
            If iRet = 1 And dgPeriodicidadPago.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
        HuboCambios = False
    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        ' Unsaved edits require a Yes answer before the form closes.
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & vbCr & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then Me.Close()
        Else
            Me.Close()
        End If
    End Sub
    Private Sub txtDescripcion_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtDepartamento.TextChanged
        HuboCambios = True
    End Sub
End Class
