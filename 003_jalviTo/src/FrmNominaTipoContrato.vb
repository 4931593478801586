' Maintains the rows of the NOMINA_TipoContrato table through a grid and three text boxes, handing
' the actual data work to helpers on datos. Load registers the table name and the map from control
' names to columns, then runs the search that fills the grid. Picking a row by click or navigation
' key copies it into the boxes and sets update mode, while Limpiar clears the mode so the next
' save inserts. Guardar creates or updates according to that mode, then clears and searches again.
' HuboCambios tracks unsaved edits and is checked when the form closes.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.Data.SqlClient
Imports ClassDatos
Public Class frmNominaTipoContrato
    ''' <summary>
    ''' Set on Load and passed unchanged to the create, update and delete helpers.
    ''' </summary>
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means the next save inserts a new row, and "U" means it updates the row chosen in the
    ''' grid; any other value makes Guardar save nothing but still clear and refresh.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Key is a control name; the first array element is that control's column, and the other two
    ''' codes are passed as they stand to the datos helpers.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())

    Public HuboCambios As Boolean

    Public Sub New()
        Me.Shape = New RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmTipoProducto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strTableName = "NOMINA_TipoContrato"
        ' Dictionary.Add throws on a repeated key, so the map is emptied first in case Load runs
        ' again.
        hsFields.Clear()
        hsFields.Add("txtIdTipoContrato", New String() {"idTipoContrato", "KA", "N"})
        hsFields.Add("txtClaveTipoContrato", New String() {"ClaveTipoContrato", "M", "V"})
        hsFields.Add("txtTipoContrato", New String() {"TipoContrato", "M", "V"})

        ' Fills the grid using whatever text txtTipoContrato holds at this point as the filter.
        btnBuscar.PerformClick()

        ' Discards any change flag raised while the form was being set up.
        HuboCambios = False
    End Sub


    Private Sub dgTipoProducto_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgTipoContrato.CellClick
        Try
            If dgTipoContrato.RowCount > 0 Then
                datos.FillControlsOnSelectRow(sender, hsFields, Me)
                ' Once a row is loaded, saving updates that row instead of inserting.
                strOptType = "U"
                ' Keeps values loaded from the row from counting as unsaved edits.
                HuboCambios = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub dgTipoProducto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgTipoContrato.KeyUp
        Try
            If DirectCast(sender, DataGridView).RowCount > 0 Then
                Dim kCode As Integer = e.KeyValue
                ' KeyUp fires after the grid has already moved, so the row now selected is the one
                ' loaded.
                If kCode = Keys.Up Or kCode = Keys.Down Or kCode = Keys.Enter Or kCode = Keys.PageUp Or kCode = Keys.PageDown Then  'arriba-abajo-enter-arribaPag-abajoPag
                    datos.FillControlsOnSelectRow(sender, hsFields, Me)
                    strOptType = "U"
                    HuboCambios = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Dim conn As New SqlConnection(StringConection)
        Try
            btnBuscar.Cursor = Cursors.WaitCursor
            Dim strSQL As New System.Text.StringBuilder

            strSQL.Append("SELECT idTipoContrato,isnull(ClaveTipoContrato,'') as ClaveTipoContrato, TipoContrato ")
            ' Rows whose key is null or empty are left out, and isnull turns a null key into '' so
            ' the grid never receives a null there.
            strSQL.Append("FROM NOMINA_TipoContrato WHERE isnull(ClaveTipoContrato,'')<> '' ")

            If txtTipoContrato.Text.Trim.Length > 0 Then
                strSQL.Append(" AND TipoContrato like '%")
                ' Doubling each quote keeps the literal valid; for example, typing Base adds AND
                ' TipoContrato like '%Base%'.
                strSQL.Append(txtTipoContrato.Text.Trim.Replace("'", "''")).Append("%' ")
            End If

            strSQL.Append(" ORDER BY ClaveTipoContrato")

            dgTipoContrato.DataSource = datos.LoadDataSet(strSQL.ToString, conn)
            ' The grid creates its columns during binding, so they can only be styled afterwards,
            ' and the names must match the aliases in the SELECT.
            dgTipoContrato.Columns("TipoContrato").HeaderText = "Descripción:"
            dgTipoContrato.Columns("ClaveTipoContrato").HeaderText = "Clave:"
            dgTipoContrato.Columns("idTipoContrato").Visible = False
            dgTipoContrato.Columns("TipoContrato").Width = 400
            dgTipoContrato.Columns("ClaveTipoContrato").Width = 80
            ' Leaves no row highlighted, though strOptType is left as it was.
            dgTipoContrato.ClearSelection()

            strSQL = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            btnBuscar.Cursor = Cursors.Hand
            If conn IsNot Nothing Then
                conn.Dispose()
            End If
        End Try
    End Sub


    Private Sub btnLimpiar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        ' Empty mode after clearing means the next Guardar inserts.
        datos.AddItem(dgTipoContrato, hsFields, Me)
        strOptType = String.Empty
        HuboCambios = False
        txtTipoContrato.Focus()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' A single digit is padded, so "5" becomes "05"; an empty box then fails the CInt check
        ' below.
        If txtClaveTipoContrato.Text.Length = 1 Then
            txtClaveTipoContrato.Text = txtClaveTipoContrato.Text.PadLeft(2, "0"c)
        End If

        Dim iVal As Integer
        Try
            ' iVal is used only to test that the key converts to a number.
            iVal = CInt(txtClaveTipoContrato.Text)
        Catch ex As Exception
            datos.ShowErrorMessage("la clave debe ser numérica a dos caracteres ", DatosEmpresa.Nombre)
            Exit Sub
        End Try

        Try
            Dim cn As New SqlConnection(StringConection)
            Try
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' A new row is sent with id 0.
                        txtidTipoContrato.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, cn)
                    Else
                        Exit Sub
                    End If
                ElseIf strOptType = "U" Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.UpdateItem(dgTipoContrato, hsFields, strTableName, Me, cn, DatosEmpresa.Nombre)
                    Else
                        Exit Sub
                    End If
                End If
            Finally
                If cn IsNot Nothing Then
                    cn.Dispose()
                End If
            End Try
            ' Clearing comes before the search, so the grid reloads with the boxes as Limpiar
            ' leaves them and the form returns to insert mode.
            btnLimpiar.PerformClick()
            btnBuscar.PerformClick()

            HuboCambios = False
        Catch ex As Exception
            ' A database error whose message mentions idx_TipoContrato is reported as the contract
            ' type already existing.
            If InStr(ex.Message, "idx_TipoContrato") > 0 Then
                datos.ShowErrorMessage("Tipo de Contrato existe.", DatosEmpresa.Nombre)
            Else
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim cn As New SqlConnection(StringConection)
        Dim iResult As Integer
        Try
            iResult = datos.DeleteItem(dgTipoContrato, hsFields, strTableName, cn, DatosEmpresa.Nombre)
            ' Insert mode is restored only when the delete returns 1 and leaves the grid empty.
            If iResult = 1 And dgTipoContrato.RowCount = 0 Then
                strOptType = String.Empty
            End If
        Finally
            If cn IsNot Nothing Then
                cn.Dispose()
            End If
        End Try
        ' With no Catch here, an exception from DeleteItem leaves the handler before this reset.
        HuboCambios = False
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        ' The description and key boxes set HuboCambios.
        If HuboCambios Then
            ' Answering No keeps the form open with its edits.
            If MessageBox.Show("Existen cambios sin guardar." & vbCr & "¿Seguro desea salir y perder los cambios?", _
                                "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The description box also serves as the search filter, so typing a filter counts as a change
    ''' too.
    ''' </summary>
    Private Sub txtDescripcion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTipoContrato.TextChanged, txtClaveTipoContrato.TextChanged
        HuboCambios = True
    End Sub
End Class
