Imports ClassDatos
Imports System.Data.SqlClient

''' <summary>
''' Catalog of the Paises table: the grid lists it, a row picked in the grid loads into the fields,
''' and Guardar inserts a new row (strOptType empty) or updates the loaded one (strOptType "U").
''' </summary>
Public Class frmPaises

    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name; the first element of each array is the column name in Paises.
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

    Private Sub frmPaises_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.btnExport.Enabled = CBool(DatosUsuario.ExportarExcel)
        strTableName = "Paises"
        hsFields.Clear()
        hsFields.Add("txtClavePais", New String() {"ClavePais", "K", "V"})
        hsFields.Add("txtPais", New String() {"Pais", "M", "V"})
        Me.btnBuscar.PerformClick()
        HuboCambios = False
    End Sub

    Private Sub dgPaises_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgPaises.CellClick
        If dgPaises.RowCount > 0 Then CargarFila()
    End Sub

    ''' <summary>
    ''' Handled on KeyUp so the grid's current row has already moved before the fields are read.
    ''' </summary>
    Private Sub dgPaises_KeyUp(sender As Object, e As KeyEventArgs) Handles dgPaises.KeyUp
        Select Case e.KeyCode
            Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                If dgPaises.RowCount > 0 Then CargarFila()
        End Select
    End Sub

    Private Sub CargarFila()
        Try
            datos.FillControlsOnSelectRow(dgPaises, hsFields, Me)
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
                Dim sql As New System.Text.StringBuilder("SELECT ClavePais,Pais FROM Paises WHERE 1=1")
                Dim parametros As New List(Of SqlParameter)
                If Me.txtClavePais.Text.Trim.Length > 0 Then
                    sql.Append(" AND ClavePais LIKE @ClavePais")
                    parametros.Add(New SqlParameter("@ClavePais", "%" & Me.txtClavePais.Text.Trim & "%"))
                End If
                If Me.txtPais.Text.Trim.Length > 0 Then
                    sql.Append(" AND Pais LIKE @Pais")
                    parametros.Add(New SqlParameter("@Pais", "%" & Me.txtPais.Text.Trim & "%"))
                End If
                sql.Append(" ORDER BY ClavePais")
                Me.dgPaises.DataSource = datos.LoadDataSet(sql.ToString, parametros.ToArray, conn)
                Me.dgPaises.Columns("ClavePais").HeaderText = "Clave"
                Me.dgPaises.Columns("Pais").HeaderText = "País"
                Me.dgPaises.Columns("Pais").Width = 300
                Me.dgPaises.ClearSelection()
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(Me.dgPaises, hsFields, Me)
        strOptType = String.Empty
        HuboCambios = False
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Using conn As New SqlConnection(StringConection)
                If Not datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then Exit Sub
                If String.IsNullOrEmpty(strOptType) Then
                    datos.CreateItem(hsFields, strTableName, Me, conn)
                ElseIf strOptType = "U" Then
                    datos.UpdateItem(Me.dgPaises, hsFields, strTableName, Me, conn, DatosEmpresa.Nombre)
                End If
            End Using
            ' Clearing first empties the search boxes, so the reload lists every row.
            Me.btnLimpiar.PerformClick()
            Me.btnBuscar.PerformClick()
        Catch ex As Exception
            ' A duplicate is recognised by the unique index name in the error text.
            If InStr(ex.Message, "idx_Paises") > 0 Then
                datos.ShowErrorMessage("País existe.", DatosEmpresa.Nombre)
            Else
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Using conn As New SqlConnection(StringConection)
            ' Once the grid is empty there is no row to update, so the next save inserts.
            If datos.DeleteItem(Me.dgPaises, hsFields, strTableName, conn, DatosEmpresa.Nombre) = 1 And Me.dgPaises.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
        HuboCambios = False
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ModuleGenerales.ExportToXML(Me.dgPaises)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        ' Esc also lands here because btnCerrar is the CancelButton.
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub Campos_Changed(sender As Object, e As EventArgs) Handles txtClavePais.TextChanged, txtPais.TextChanged
        HuboCambios = True
    End Sub

End Class
