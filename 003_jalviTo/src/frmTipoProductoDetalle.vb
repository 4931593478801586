Imports ClassDatos
Imports System.Data.SqlClient

''' <summary>
''' Catalog of the TipoProductoDetalle table for one family (frmProductos' btnSubFamilia): the grid
''' lists the family's sub-families, a row picked in the grid loads into the fields, and Guardar
''' inserts a new row (strOptType empty) or updates the loaded one (strOptType "U").
''' </summary>
Public Class frmTipoProductoDetalle

    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name; the first element of each array is the column name in
    ''' TipoProductoDetalle.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    Public HuboCambios As Boolean
    Private ReadOnly vidTipoProducto As Integer

    Public Sub New(ByVal idTipoProducto As Integer, ByVal Familia As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' This call is required by the designer.
        InitializeComponent()
        vidTipoProducto = idTipoProducto
        Me.Label9.Text = "Sub familias de " & Familia.Trim
    End Sub

    Private Sub frmTipoProductoDetalle_Load(sender As Object, e As EventArgs) Handles Me.Load
        strTableName = "TipoProductoDetalle"
        hsFields.Clear()
        hsFields.Add("txtidTipoProductoDetalle", New String() {"idTipoProductoDetalle", "KA", "N"})
        hsFields.Add("txtidTipoProducto", New String() {"idTipoProducto", "M", "N"})
        hsFields.Add("txtTipoProductoDetalle", New String() {"TipoProductoDetalle", "M", "V"})
        Me.txtidTipoProducto.Text = CStr(vidTipoProducto)
        Me.btnBuscar.PerformClick()
        HuboCambios = False
    End Sub

    Private Sub dgTipoProductoDetalle_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgTipoProductoDetalle.CellClick
        If dgTipoProductoDetalle.RowCount > 0 Then CargarFila()
    End Sub

    Private Sub dgTipoProductoDetalle_KeyUp(sender As Object, e As KeyEventArgs) Handles dgTipoProductoDetalle.KeyUp
        Select Case e.KeyCode
            Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                If dgTipoProductoDetalle.RowCount > 0 Then CargarFila()
        End Select
    End Sub

    Private Sub CargarFila()
        Try
            datos.FillControlsOnSelectRow(dgTipoProductoDetalle, hsFields, Me)
            strOptType = "U"
            HuboCambios = False
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the family's sub-families that contain the text typed; a blank box lists them all.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using conn As New SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                Dim sql As New System.Text.StringBuilder("SELECT idTipoProductoDetalle,idTipoProducto,TipoProductoDetalle FROM TipoProductoDetalle WHERE idTipoProducto = @idTipoProducto")
                Dim parametros As New List(Of SqlParameter) From {New SqlParameter("@idTipoProducto", vidTipoProducto)}
                If Me.txtTipoProductoDetalle.Text.Trim.Length > 0 Then
                    sql.Append(" AND TipoProductoDetalle LIKE @TipoProductoDetalle")
                    parametros.Add(New SqlParameter("@TipoProductoDetalle", "%" & Me.txtTipoProductoDetalle.Text.Trim & "%"))
                End If
                sql.Append(" ORDER BY TipoProductoDetalle")
                Me.dgTipoProductoDetalle.DataSource = datos.LoadDataSet(sql.ToString, parametros.ToArray, conn)
                Me.dgTipoProductoDetalle.Columns("idTipoProductoDetalle").Visible = False
                Me.dgTipoProductoDetalle.Columns("idTipoProducto").Visible = False
                Me.dgTipoProductoDetalle.Columns("TipoProductoDetalle").HeaderText = "Sub familia"
                Me.dgTipoProductoDetalle.Columns("TipoProductoDetalle").Width = 300
                Me.dgTipoProductoDetalle.ClearSelection()
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(Me.dgTipoProductoDetalle, hsFields, Me)
        ' Put back after AddItem so that the next insert carries the family.
        Me.txtidTipoProducto.Text = CStr(vidTipoProducto)
        strOptType = String.Empty
        HuboCambios = False
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Using conn As New SqlConnection(StringConection)
                If Not datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then Exit Sub
                If String.IsNullOrEmpty(strOptType) Then
                    Me.txtidTipoProductoDetalle.Text = "0"
                    datos.CreateItem(hsFields, strTableName, Me, conn)
                ElseIf strOptType = "U" Then
                    datos.UpdateItem(Me.dgTipoProductoDetalle, hsFields, strTableName, Me, conn, DatosEmpresa.Nombre)
                End If
            End Using
            Me.btnLimpiar.PerformClick()
            Me.btnBuscar.PerformClick()
        Catch ex As Exception
            ' A duplicate is recognised by the unique index name in the error text.
            If InStr(ex.Message, "idx_TipoProductoDetalle") > 0 Then
                datos.ShowErrorMessage("Sub familia existe.", DatosEmpresa.Nombre)
            Else
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Using conn As New SqlConnection(StringConection)
            If datos.DeleteItem(Me.dgTipoProductoDetalle, hsFields, strTableName, conn, DatosEmpresa.Nombre) = 1 And Me.dgTipoProductoDetalle.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
        HuboCambios = False
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        ' Esc also lands here because btnCerrar is the CancelButton.
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub txtTipoProductoDetalle_TextChanged(sender As Object, e As EventArgs) Handles txtTipoProductoDetalle.TextChanged
        HuboCambios = True
    End Sub

End Class
