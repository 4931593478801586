' Maintains the ClaveProdServ table of keys and descriptions through a grid and three text boxes,
' and hands the chosen key back to the products form. Load maps each text box to its column in
' hsFields and runs the search to fill the grid. Picking a row copies it into the boxes and
' switches the mode to update, while Limpiar resets to insert mode. strOptType and HuboCambios are
' shared by every handler and decide what Guardar does and whether Seleccionar asks before
' closing.
Imports ClassDatos
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Telerik.WinControls
Imports Telerik.WinControls.UI

Public Class frmClaveProdServ
    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by text box name; each array starts with the column name, and the whole map is passed
    ''' to every datos helper, so a new field needs an entry here.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    Public HuboCambios As Boolean

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        ' Llamada necesaria para el Diseñador.
        InitializeComponent()
    End Sub

    Private Sub frmTipoProducto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strTableName = "ClaveProdServ"
        hsFields.Clear()
        hsFields.Add("txtIdClaveProdServ", New String() {"idClaveProdServ", "KA", "N"})
        hsFields.Add("txtClaveProdServ", New String() {"ClaveProdServ", "M", "V"})
        hsFields.Add("txtDescripcionClaveProdServ", New String() {"DescripcionClaveProdServ", "M", "V"})
        ' The flag is cleared after the search so the form starts with no pending edits.
        Me.btnBuscar.PerformClick()
        HuboCambios = False
    End Sub

    Private Sub dgTipoProducto_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgClaveProdServ.CellClick
        Try
            If dgClaveProdServ.RowCount > 0 Then
                datos.FillControlsOnSelectRow(DirectCast(sender, DataGridView), hsFields, Me)
                ' Marks the loaded row as the target, so Guardar updates instead of inserting.
                strOptType = "U"
                ' Cleared after filling because filling can change the description box, whose
                ' TextChanged handler would otherwise set the flag.
                HuboCambios = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub dgTipoProducto_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgClaveProdServ.KeyUp
        Try
            If DirectCast(sender, DataGridView).RowCount > 0 Then

                Dim intKey As Integer = e.KeyValue
                ' KeyUp fires after the selection has moved, so only navigation keys reload the
                ' boxes; typing into the grid does not.
                If intKey = Keys.Up Or intKey = Keys.Down Or intKey = Keys.Enter Or intKey = Keys.PageUp Or intKey = Keys.PageDown Then

                    datos.FillControlsOnSelectRow(DirectCast(sender, DataGridView), hsFields, Me)
                    strOptType = "U"
                    HuboCambios = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As System.EventArgs) Handles btnBuscar.Click
        Using sqlCnx As New SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                Dim sbQuery As New System.Text.StringBuilder

                sbQuery.Append("SELECT idClaveProdServ,ClaveProdServ,DescripcionClaveProdServ ")
                ' "1=1" lets every optional filter begin with "And" whether or not another filter
                ' came before it.
                sbQuery.Append("FROM ClaveProdServ WHERE 1=1 ")

                If Me.txtDescripcionClaveProdServ.Text.Trim.Length > 0 Then
                    sbQuery.Append(" And DescripcionClaveProdServ like '%")
                    ' Single quotes are doubled so they stay inside the literal; for example,
                    ' O'Neil becomes O''Neil.
                    sbQuery.Append(txtDescripcionClaveProdServ.Text.Trim.Replace("'", "''")).Append("%' ")
                End If


                If Me.txtClaveProdServ.Text.Trim.Length > 0 Then
                    sbQuery.Append(" And ClaveProdServ like '%")
                    sbQuery.Append(txtClaveProdServ.Text.Trim.Replace("'", "''")).Append("%' ")
                End If

                sbQuery.Append(" ORDER BY idClaveProdServ")
                Me.dgClaveProdServ.DataSource = ClassDatos.datos.LoadDataSet(sbQuery.ToString, sqlCnx)
                ' Columns are found by name, so these lines fail if the SELECT list is renamed;
                ' the Catch shows that error.
                Me.dgClaveProdServ.Columns("DescripcionClaveProdServ").HeaderText = "Descripción"
                Me.dgClaveProdServ.Columns("ClaveProdServ").HeaderText = "CLAVE"
                Me.dgClaveProdServ.Columns("idClaveProdServ").Visible = False
                Me.dgClaveProdServ.Columns("DescripcionClaveProdServ").Width = 400

                Me.dgClaveProdServ.ClearSelection()
                sbQuery = Nothing
            Catch ex As Exception
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' Runs in Finally so the cursor comes back even after a failed query.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As System.EventArgs) Handles btnLimpiar.Click
        ' Puts the form back in insert mode, the state Guardar uses for a new row.
        datos.AddItem(Me.dgClaveProdServ, hsFields, Me)
        strOptType = String.Empty
        HuboCambios = False
        Me.txtClaveProdServ.Focus()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As System.EventArgs) Handles btnGuardar.Click
        Using sqlCnx As New SqlConnection(StringConection)
            Try

                ' An empty mode inserts and "U" updates; any other value skips both branches but
                ' still clears and reloads below.
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' A new row is sent with id "0" before CreateItem builds it.
                        Me.txtidClaveProdServ.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, sqlCnx)
                    Else
                        ' Leaving on a failed check keeps the typed values and the current mode.
                        Return
                    End If
                ElseIf strOptType = "U" Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.UpdateItem(Me.dgClaveProdServ, hsFields, strTableName, Me, sqlCnx, DatosEmpresa.Nombre)
                    Else
                        Return
                    End If
                End If
                ' Limpiar runs first to reset the mode to insert, then Buscar reloads the grid so
                ' the saved row appears.
                Me.btnLimpiar.PerformClick()
                Me.btnBuscar.PerformClick()
                HuboCambios = False
            Catch exc As Exception
                ' A save that breaks the idx_ClaveProdServ index is shown as a duplicate key, not
                ' as the raw database message.
                If InStr(exc.Message, "idx_ClaveProdServ") > 0 Then
                    datos.ShowErrorMessage("Clave existe.", DatosEmpresa.Nombre)
                Else
                    MessageBox.Show(exc.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End Try
        End Using
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub txtDescripcion_TextChanged(sender As Object, e As System.EventArgs) Handles txtDescripcionClaveProdServ.TextChanged
        HuboCambios = True
    End Sub

    ''' <summary>
    ''' Matches open forms by Name and returns the first match, or Nothing when no form with that
    ''' name is open.
    ''' </summary>
    Private Function CheckForm(ByVal _form As Form) As Form
        For Each f As Form In Application.OpenForms
            If (f.Name = _form.Name) Then
                Return f
            End If
        Next
        Return Nothing
    End Function

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim ProcessStartInfo1 As New System.Diagnostics.Process
        With ProcessStartInfo1
            ' The shell opens the catalogue page in the default browser.
            .StartInfo.FileName = "http://200.57.3.46:443/PyS/catPyS.aspx"
            .Start()
        End With
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As System.EventArgs) Handles btnEliminar.Click
        ' This button is captioned "Seleccionar". The key is stored only once the form closes.
        If HuboCambios = True Then
            ' Answering No returns before the key is stored, so the products form is left
            ' unchanged.
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) + "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            Else
                Return
            End If
        Else
            Me.Close()
        End If
        ' These lines run after Close returns and copy the key from the text box even when it was
        ' never saved.
        ld_ClaveProdServ = Me.txtClaveProdServ.Text
        ' The key is written into the products form only when that form is open.
        If Not CheckForm(frmProductos) Is Nothing Then
            frmProductos.txtClaveProdServ.Text = Me.txtClaveProdServ.Text
        End If
    End Sub
End Class
