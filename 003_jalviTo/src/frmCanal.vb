Imports ClassDatos
Imports System.Data.SqlClient

''' <summary>
''' Catalog of the Canal table: the grid lists it, a row picked in the grid loads into the fields,
''' and Guardar inserts a new row (strOptType empty) or updates the loaded one (strOptType "U").
''' </summary>
Public Class frmCanal

    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name; the first element of each array is the column name in Canal.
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
        Me.btnExport.Enabled = CBool(DatosUsuario.ExportarExcel)
        strTableName = "Canal"
        hsFields.Clear()
        hsFields.Add("txtidCanal", New String() {"idCanal", "KA", "N"})
        hsFields.Add("txtCanal", New String() {"Canal", "M", "V"})
        Me.btnBuscar.PerformClick()
        HuboCambios = False
    End Sub

    Private Sub dgCanal_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgCanal.CellClick
        If dgCanal.RowCount > 0 Then CargarFila()
    End Sub

    ''' <summary>
    ''' Handled on KeyUp so the grid's current row has already moved before the fields are read.
    ''' </summary>
    Private Sub dgCanal_KeyUp(sender As Object, e As KeyEventArgs) Handles dgCanal.KeyUp
        Select Case e.KeyCode
            Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                If dgCanal.RowCount > 0 Then CargarFila()
        End Select
    End Sub

    Private Sub CargarFila()
        Try
            datos.FillControlsOnSelectRow(dgCanal, hsFields, Me)
            ' Reset after the fill so that the TextChanged raised while loading the row does not
            ' count as an unsaved edit.
            strOptType = "U"
            HuboCambios = False
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the rows that contain the text typed in the boxes; blank boxes list every row.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using conn As New SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                Dim sql As New System.Text.StringBuilder("SELECT idCanal,Canal FROM Canal WHERE 1=1")
                Dim parametros As New List(Of SqlParameter)
                If Me.txtCanal.Text.Trim.Length > 0 Then
                    sql.Append(" AND Canal LIKE @Canal")
                    parametros.Add(New SqlParameter("@Canal", "%" & Me.txtCanal.Text.Trim & "%"))
                End If
                sql.Append(" ORDER BY Canal")
                Me.dgCanal.DataSource = datos.LoadDataSet(sql.ToString, parametros.ToArray, conn)
                Me.dgCanal.Columns("idCanal").Visible = False
                Me.dgCanal.Columns("Canal").HeaderText = "Canal publicitario"
                Me.dgCanal.Columns("Canal").Width = 300
                Me.dgCanal.ClearSelection()
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(Me.dgCanal, hsFields, Me)
        strOptType = String.Empty
        HuboCambios = False
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Using conn As New SqlConnection(StringConection)
                If Not datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then Exit Sub
                If String.IsNullOrEmpty(strOptType) Then
                    Me.txtidCanal.Text = "0"
                    datos.CreateItem(hsFields, strTableName, Me, conn)
                ElseIf strOptType = "U" Then
                    datos.UpdateItem(Me.dgCanal, hsFields, strTableName, Me, conn, DatosEmpresa.Nombre)
                End If
            End Using
            ' Clearing first empties the search boxes, so the reload lists every row.
            Me.btnLimpiar.PerformClick()
            Me.btnBuscar.PerformClick()
        Catch ex As Exception
            ' A duplicate is recognised by the unique index name in the error text.
            If InStr(ex.Message, "idx_Canal") > 0 Then
                datos.ShowErrorMessage("Canal publicitario existe.", DatosEmpresa.Nombre)
            Else
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Using conn As New SqlConnection(StringConection)
            ' Once the grid is empty there is no row to update, so the next save inserts.
            If datos.DeleteItem(Me.dgCanal, hsFields, strTableName, conn, DatosEmpresa.Nombre) = 1 And Me.dgCanal.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
        HuboCambios = False
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ModuleGenerales.ExportToXML(Me.dgCanal)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        ' Esc also lands here because btnCerrar is the CancelButton.
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub Campos_Changed(sender As Object, e As EventArgs) Handles txtCanal.TextChanged
        HuboCambios = True
    End Sub

End Class
