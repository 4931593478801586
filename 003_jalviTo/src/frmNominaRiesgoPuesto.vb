''' <summary>
''' Lists, creates, edits and deletes rows of NOMINA_RiesgoPuesto through a grid, two text boxes and
''' shared datos helpers. The same two text boxes act as search filters for btnBuscar and as edit
''' fields for saving. Clicking a row, or moving through the grid with the keyboard, copies that row
''' into the controls and switches strOptType to "U". btnLimpiar empties strOptType so the next save
''' inserts. HuboCambios is set by text edits and cleared after every load, select, clear, save and
''' delete, and btnCerrar asks for confirmation while it is True. hsFields must be filled in Load
''' before any helper uses it.
''' </summary>
Public Class frmNominaRiesgoPuesto
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Table name given to the create, update and delete helpers; it is set in Load.
    ''' </summary>
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Save mode: empty means insert and "U" means update; any other value makes btnGuardar do
    ''' nothing.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keys are control names on this form, and the first array element is the matching column from
    ''' the SELECT in btnBuscar_Click.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    Public HuboCambios As Boolean


    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        'Llamada necesaria para el Diseñador.
        InitializeComponent()

    End Sub
    Private Sub frmTipoProducto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.strTableName = "NOMINA_RiesgoPuesto"

        ' Clear is needed because Dictionary.Add throws on a key that is already present.
        hsFields.Clear()

        hsFields.Add("txtIdRiesgoPuesto", New String() {"idRiesgoPuesto", "KA", "N"})

        hsFields.Add("txtClaveRiesgoPuesto", New String() {"ClaveRiesgoPuesto", "M", "V"})
        hsFields.Add("txtRiesgoPuesto", New String() {"RiesgoPuesto", "M", "V"})

        ' Runs the initial search with whatever the filters hold, then resets any change flag
        ' raised by TextChanged before this point.
        btnBuscar.PerformClick()
        HuboCambios = False
    End Sub

    Private Sub dgTipoProducto_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgRiesgoPuesto.CellClick
        Try
            If Me.dgRiesgoPuesto.RowCount > 0 Then
                ' Filling the controls fires TextChanged, which sets HuboCambios, so the flag is
                ' reset after the fill.
                datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                strOptType = "U"
                HuboCambios = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub dgTipoProducto_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dgRiesgoPuesto.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Dim intKeyValue As Integer = e.KeyValue
                ' Only navigation keys reload the controls, because KeyUp arrives after the grid
                ' has already moved its current row.
                If intKeyValue = Keys.Up Or intKeyValue = Keys.Down Or intKeyValue = Keys.Enter Or _
                    intKeyValue = Keys.PageUp Or intKeyValue = Keys.PageDown Then
                    datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                    strOptType = "U"
                    HuboCambios = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cnSAT As New SqlClient.SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor

                Dim sb As New System.Text.StringBuilder
                sb.Append("SELECT idRiesgoPuesto,ClaveRiesgoPuesto,RiesgoPuesto ")
                ' WHERE 1=1 lets each optional filter start with And.
                sb.Append("FROM NOMINA_RiesgoPuesto WHERE 1=1 ")

                If Me.txtRiesgoPuesto.Text.Trim.Length > 0 Then
                    ' Partial match on the name, with quotes doubled, so A'B becomes A''B inside
                    ' the literal.
                    sb.Append(" And RiesgoPuesto like '%")
                    sb.Append(Me.txtRiesgoPuesto.Text.Trim.Replace("'", "''")).Append("%' ")
                End If
                If Me.txtClaveRiesgoPuesto.Text.Trim.Length > 0 Then
                    ' Exact match on the clave, escaped the same way.
                    sb.Append(" And ClaveRiesgoPuesto = ")
                    sb.Append("'").Append(Me.txtClaveRiesgoPuesto.Text.Trim.Replace("'", "''")).Append("'")
                End If
                sb.Append(" ORDER BY RiesgoPuesto")
                Me.dgRiesgoPuesto.DataSource = datos.LoadDataSet(sb.ToString, cnSAT)
                Me.dgRiesgoPuesto.Columns("RiesgoPuesto").HeaderText = "Riesgo del puesto"
                Me.dgRiesgoPuesto.Columns("ClaveRiesgoPuesto").HeaderText = "CLAVE"
                ' The id column stays in the data source but is hidden from the user.
                Me.dgRiesgoPuesto.Columns("idRiesgoPuesto").Visible = False
                Me.dgRiesgoPuesto.Columns("RiesgoPuesto").Width = 250
                Me.dgRiesgoPuesto.ClearSelection()
                sb = Nothing

            Catch ex As Exception
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' Restores the Hand cursor whether the query succeeded or failed.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        datos.AddItem(Me.dgRiesgoPuesto, hsFields, Me)
        ' Empty mode means the next save inserts a new row.
        strOptType = String.Empty
        HuboCambios = False
        txtClaveRiesgoPuesto.Focus()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Dim blnResult As Boolean
        Try
            Using cnDatos As New SqlClient.SqlConnection(StringConection)
                If String.IsNullOrEmpty(strOptType) Then
                    blnResult = datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre)
                    If blnResult Then
                        ' The key box is set to "0" before the insert.
                        Me.txtidRiesgoPuesto.Text = "0"
                        datos.CreateItem(hsFields, Me.strTableName, Me, cnDatos)
                    End If
                ElseIf strOptType = "U" Then
                    blnResult = datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre)
                    If blnResult Then
                        ' Updates the selected grid row using the values in the controls.
                        datos.UpdateItem(Me.dgRiesgoPuesto, Me.hsFields, Me.strTableName, Me, cnDatos, DatosEmpresa.Nombre)
                    End If
                End If
            End Using

            ' Clear runs before the reload because the search reads the same text boxes that were
            ' just saved from.
            If blnResult Then
                btnLimpiar.PerformClick()
                btnBuscar.PerformClick()
                HuboCambios = False
            End If
        Catch ex As Exception
            ' A duplicate is recognised only by the index name idx_RiesgoPuesto appearing in the
            ' exception text; every other error is shown as is.
            If InStr(ex.Message, "idx_RiesgoPuesto") > 0 Then
                datos.ShowErrorMessage("Riesgo de Puesto existe.", DatosEmpresa.Nombre)
            Else
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim intResult As Integer
        Using cnDatos As New SqlClient.SqlConnection(StringConection)
            intResult = datos.DeleteItem(Me.dgRiesgoPuesto, Me.hsFields, Me.strTableName, cnDatos, DatosEmpresa.Nombre)

            ' Mode returns to insert only when the helper returned 1 and the grid is now empty;
            ' otherwise the current mode stays.
            If intResult = 1 And dgRiesgoPuesto.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using

        HuboCambios = False
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        If HuboCambios Then
            ' Chr(13) breaks the message onto two lines.
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' This also fires when the helpers fill the controls, which is why every such path resets the
    ''' flag afterwards.
    ''' </summary>
    Private Sub txtDescripcion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRiesgoPuesto.TextChanged, txtClaveRiesgoPuesto.TextChanged
        HuboCambios = True
    End Sub

    Private Sub txtClaveTipoRegimen_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtClaveRiesgoPuesto.KeyPress
        ' Every key press on the clave box is handed to SoloEnterosPositivos together with its
        ' event args.
        SoloEnterosPositivos(CType(sender, Telerik.WinControls.UI.RadTextBox), e)
    End Sub
End Class
