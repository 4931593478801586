' Implements a Telerik form for maintaining the TipoComisionista table: searching fills a grid,
' selecting a row loads its values into the edit boxes, and the buttons save, delete or clear
' through shared helper routines. Those helpers all receive hsFields, which links each edit
' control to its column, and strTableName, both set on load. strOptType holds the mode: empty
' means the next save inserts a record, and "U" means it updates the selected row. HuboCambios
' records unsaved edits so that closing the form can ask for confirmation first.
Imports System.IO, System.Text
Imports ClassDatos.datos
Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class frmTipoComisionista

    Sub New()
        ' The rounded shape and border are set before InitializeComponent, and the designer code
        ' then runs after them.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Maps each edit control's name to a three-item array whose first item is its column name; the
    ''' other two code letters are passed unchanged to the helpers.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    Public HuboCambios As Boolean

    Private Sub frmTipoProducto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        strTableName = "TipoComisionista"
        hsFields.Clear()
        ' Load clears the map before filling it, so loading the form again does not add duplicate
        ' keys.
        hsFields.Add("txtIdTipoComisionista", New String() {"idTipoComisionista", "KA", "N"})
        hsFields.Add("txtTipoComisionista", New String() {"TipoComisionista", "M", "V"})
        HuboCambios = False
    End Sub

    Private Sub dgTipoProducto_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgTipoProducto.CellClick
        Try
            If dgTipoProducto.RowCount > 0 Then
                FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                ' Choosing a row switches to update mode, and the flag is cleared because filling
                ' the boxes is not a user edit.
                strOptType = "U"
                HuboCambios = False
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message + ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgTipoProducto_KeyUp(sender As Object, e As KeyEventArgs) Handles dgTipoProducto.KeyUp
        Try

            If CType(sender, DataGridView).RowCount > 0 Then
                Select Case e.KeyValue
                    ' Only navigation keys reload the controls, so typing other keys in the grid
                    ' keeps the current values.
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                        strOptType = "U"
                        HuboCambios = False
                End Select
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using cnEmpresas As New System.Data.SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim Cmd As New StringBuilder

                Cmd.Append("SELECT idTipoComisionista,TipoComisionista ")
                Cmd.Append("FROM TipoComisionista  ")
                If txtTipoComisionista.Text.Trim.Length > 0 Then
                    Cmd.Append(" WHERE TipoComisionista like '%")
                    ' Doubling quotes keeps the search text inside the SQL literal, so O'Neil
                    ' becomes O''Neil; % and _ typed by the user still act as LIKE wildcards.
                    Cmd.Append(txtTipoComisionista.Text.Trim.Replace("'", "''")).Append("%' ")
                End If
                Cmd.Append(" ORDER BY TipoComisionista")

                dgTipoProducto.DataSource = LoadDataSet(Cmd.ToString, cnEmpresas)
                dgTipoProducto.Columns("TipoComisionista").HeaderText = "Tipo"
                ' The key column stays in the grid's data but is hidden, so the helpers can still
                ' read it from the selected row.
                dgTipoProducto.Columns("idTipoComisionista").Visible = False
                dgTipoProducto.Columns("TipoComisionista").Width = 350
                dgTipoProducto.ClearSelection()
                Cmd = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub
    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        ' Clearing returns the form to insert mode with an empty strOptType.
        AddItem(dgTipoProducto, hsFields, Me)
        strOptType = String.Empty
        HuboCambios = False
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Dim Res As Boolean
        Try
            Using cnEmpresas As New System.Data.SqlClient.SqlConnection(StringConection)
                If String.IsNullOrEmpty(strOptType) Then
                    Res = ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre)
                    If Res Then 'Guardar cambios
                        ' The key box is set to 0 before the insert, so a key left over from an
                        ' earlier selected row is not passed in.
                        txtidTipoComisionista.Text = "0"
                        CreateItem(hsFields, strTableName, Me, cnEmpresas)
                        ' The search runs again after a save so that the grid shows the stored
                        ' data.
                        btnBuscar.PerformClick()
                    End If
                ElseIf strOptType = "U" Then
                    Res = ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre)
                    If Res Then
                        UpdateItem(dgTipoProducto, hsFields, strTableName, Me, cnEmpresas, DatosEmpresa.Nombre)
                        btnBuscar.PerformClick()
                    End If
                End If
            End Using
            ' Res stays False when validation fails or no branch ran, so unsaved edits remain
            ' flagged.
            If Res Then HuboCambios = False
        Catch ex As Exception
            ' An error whose message names this index is shown as a duplicate-name message; any
            ' other error shows its raw text.
            If InStr(ex.Message, "idx_NombreTipoProducto") > 0 Then
                ShowErrorMessage("Tipo de producto existe.", DatosEmpresa.Nombre)
            Else
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Dim Reg As Integer
        Using cnEmpresas As New System.Data.SqlClient.SqlConnection(StringConection)
            Reg = DeleteItem(dgTipoProducto, hsFields, strTableName, cnEmpresas, DatosEmpresa.Nombre)
            ' Insert mode returns only when one row was deleted and the grid is now empty.
            If Reg = 1 And dgTipoProducto.RowCount = 0 Then strOptType = String.Empty
        End Using
        HuboCambios = False
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." + vbCr + _
            "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub txtDescripcion_TextChanged(sender As Object, e As EventArgs) Handles txtTipoComisionista.TextChanged
        ' Any programmatic change to this box also raises the event, which is why the grid
        ' handlers clear the flag after filling the controls.
        HuboCambios = True
    End Sub
End Class
