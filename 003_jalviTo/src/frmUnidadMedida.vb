Imports ClassDatos
Imports System.Data.SqlClient

''' <summary>
''' Catalog of the UnidadMedida table: the grid lists it, a row picked in the grid loads into the fields,
''' and Guardar inserts a new row (strOptType empty) or updates the loaded one (strOptType "U").
''' Picking a row also hands its id and SAT key back to frmCapturaUnidadMedida through
''' ld_idUnidadMedida and ld_ClaveUnidadMedida.
''' </summary>
Public Class frmUnidadMedida

    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name; the first element of each array is the column name in UnidadMedida.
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

    Private Sub frmUnidadMedida_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.btnExport.Enabled = CBool(DatosUsuario.ExportarExcel)
        strTableName = "UnidadMedida"
        hsFields.Clear()
        hsFields.Add("txtidUnidadMedida", New String() {"idUnidadMedida", "KA", "N"})
        hsFields.Add("txtClaveUnidadMedida", New String() {"ClaveUnidadMedida", "M", "V"})
        hsFields.Add("txtUnidadMedida", New String() {"UnidadMedida", "M", "V"})
        Me.btnBuscar.PerformClick()
        HuboCambios = False
    End Sub

    Private Sub dgUnidadMedida_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgUnidadMedida.CellClick
        If dgUnidadMedida.RowCount > 0 Then CargarFila()
    End Sub

    ''' <summary>
    ''' Handled on KeyUp so the grid's current row has already moved before the fields are read.
    ''' </summary>
    Private Sub dgUnidadMedida_KeyUp(sender As Object, e As KeyEventArgs) Handles dgUnidadMedida.KeyUp
        Select Case e.KeyCode
            Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                If dgUnidadMedida.RowCount > 0 Then CargarFila()
        End Select
    End Sub

    Private Sub CargarFila()
        Try
            datos.FillControlsOnSelectRow(dgUnidadMedida, hsFields, Me)
            ld_idUnidadMedida = Me.txtidUnidadMedida.Text
            ld_ClaveUnidadMedida = Me.txtClaveUnidadMedida.Text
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
                Dim sql As New System.Text.StringBuilder("SELECT idUnidadMedida,ClaveUnidadMedida,UnidadMedida,Estatus FROM UnidadMedida WHERE 1=1")
                Dim parametros As New List(Of SqlParameter)
                If Me.txtClaveUnidadMedida.Text.Trim.Length > 0 Then
                    sql.Append(" AND ClaveUnidadMedida LIKE @ClaveUnidadMedida")
                    parametros.Add(New SqlParameter("@ClaveUnidadMedida", "%" & Me.txtClaveUnidadMedida.Text.Trim & "%"))
                End If
                If Me.txtUnidadMedida.Text.Trim.Length > 0 Then
                    sql.Append(" AND UnidadMedida LIKE @UnidadMedida")
                    parametros.Add(New SqlParameter("@UnidadMedida", "%" & Me.txtUnidadMedida.Text.Trim & "%"))
                End If
                sql.Append(" ORDER BY UnidadMedida")
                Me.dgUnidadMedida.DataSource = datos.LoadDataSet(sql.ToString, parametros.ToArray, conn)
                Me.dgUnidadMedida.Columns("idUnidadMedida").Visible = False
                Me.dgUnidadMedida.Columns("ClaveUnidadMedida").HeaderText = "Clave SAT"
                Me.dgUnidadMedida.Columns("UnidadMedida").HeaderText = "Descripción"
                Me.dgUnidadMedida.Columns("UnidadMedida").Width = 300
                Me.dgUnidadMedida.ClearSelection()
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(Me.dgUnidadMedida, hsFields, Me)
        strOptType = String.Empty
        HuboCambios = False
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Using conn As New SqlConnection(StringConection)
                If Not datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then Exit Sub
                If String.IsNullOrEmpty(strOptType) Then
                    Me.txtidUnidadMedida.Text = "0"
                    datos.CreateItem(hsFields, strTableName, Me, conn)
                ElseIf strOptType = "U" Then
                    datos.UpdateItem(Me.dgUnidadMedida, hsFields, strTableName, Me, conn, DatosEmpresa.Nombre)
                End If
            End Using
            ' Clearing first empties the search boxes, so the reload lists every row.
            Me.btnLimpiar.PerformClick()
            Me.btnBuscar.PerformClick()
        Catch ex As Exception
            ' A duplicate is recognised by the unique index name in the error text.
            If InStr(ex.Message, "idx_UnidadMedida") > 0 Then
                datos.ShowErrorMessage("Unidad de medida existe.", DatosEmpresa.Nombre)
            Else
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Using conn As New SqlConnection(StringConection)
            ' Once the grid is empty there is no row to update, so the next save inserts.
            If datos.DeleteItem(Me.dgUnidadMedida, hsFields, strTableName, conn, DatosEmpresa.Nombre) = 1 And Me.dgUnidadMedida.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
        HuboCambios = False
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ModuleGenerales.ExportToXML(Me.dgUnidadMedida)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        ' Esc also lands here because btnCerrar is the CancelButton.
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub Campos_Changed(sender As Object, e As EventArgs) Handles txtClaveUnidadMedida.TextChanged, txtUnidadMedida.TextChanged
        HuboCambios = True
    End Sub

End Class
