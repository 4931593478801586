' Maintains the NOMINA_PeriodicidadPago catalog through one form: a grid lists the rows whose key
' is not blank, and clicking or arrowing to a row copies its values into the text boxes through
' the datos helpers. Saving creates a new row or updates the selected one, depending on the mode
' held in strOptType. HuboCambios tracks unsaved edits and is checked before closing. Load must
' fill hsFields before any search, selection or save, because every datos call takes that map.
Imports ClassDatos

Public Class frmNominaPeriodicidadPago

  Protected strTableName As String = String.Empty
  ''' <summary>
  ''' Empty means the next save creates a row, and "U" means it updates the selected grid row.
  ''' </summary>
  Protected strOptType As String = String.Empty
  ''' <summary>
  ''' Maps each text box name to its column name plus two codes; the map is handed unchanged to
  ''' every datos helper.
  ''' </summary>
  Protected hsFields As New Dictionary(Of String, String())
  ''' <summary>
  ''' Set by the TextChanged handler and reset after each load, selection, clear or save, so it must
  ''' be cleared after any step that writes into the text boxes.
  ''' </summary>
  Public HuboCambios As Boolean

  Public Sub New()
    Me.Shape = New Telerik.WinControls.RoundRectShape(12)
    Me.BorderColor = System.Drawing.Color.Gray
    Me.BorderWidth = 2
    ' Llamada necesaria para el diseñador.
    InitializeComponent()

    ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

  End Sub

  Private Sub frmTipoProducto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    strTableName = "NOMINA_PeriodicidadPago"

    ' Dictionary.Add throws on a key that is already present, so the map is emptied before it is
    ' filled.
    hsFields.Clear()
    hsFields.Add("txtIdPeriodicidadPago", {"idPeriodicidadPago", "KA", "N"})
    hsFields.Add("txtPeriodicidadPago", {"PeriodicidadPago", "M", "V"})
    hsFields.Add("txtClavePeriodicidadPago", {"ClavePeriodicidadPago", "M", "V"})

    btnBuscar.PerformClick()
    ' Reset after the initial search so TextChanged events raised during setup do not count as
    ' user edits.
    HuboCambios = False
  End Sub

  Private Sub dgTipoProducto_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgPeriodicidadPago.CellClick
    Try
      If dgPeriodicidadPago.RowCount > 0 Then
        datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
        ' The flag is cleared only after the fill, because the fill itself raises TextChanged on
        ' the bound boxes.
        strOptType = "U"
        HuboCambios = False
      End If
    Catch ex As Exception
      MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  Private Sub dgTipoProducto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgPeriodicidadPago.KeyUp
    Try
      If CType(sender, DataGridView).RowCount > 0 Then
        Select Case e.KeyValue
          ' Only navigation keys reload the boxes, and any other key leaves them as they are.
          Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
            datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
            strOptType = "U"
            HuboCambios = False
        End Select
      End If
    Catch exc As Exception
      MessageBox.Show(exc.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
    Dim cnn As New SqlClient.SqlConnection(StringConection)
    Dim strSql As System.Text.StringBuilder
    Try
      Me.btnBuscar.Cursor = Cursors.WaitCursor
      strSql = New System.Text.StringBuilder
      strSql.Append("SELECT idPeriodicidadPago,isnull(ClavePeriodicidadPago,'') as ClavePeriodicidadPago,PeriodicidadPago ")
      ' Rows with a null or empty key are never listed.
      strSql.Append("FROM NOMINA_PeriodicidadPago  WHERE isnull(ClavePeriodicidadPago,'')<> '' ")
      ' The filter reads the same box used to edit the description, so after a row is selected a
      ' search narrows to that description; a quote is doubled, so D'a becomes D''a inside the
      ' literal.
      If txtPeriodicidadPago.Text.Trim.Length > 0 Then strSql.Append(" AND PeriodicidadPago like '%").Append(txtPeriodicidadPago.Text.Trim.Replace("'", "''")).Append("%' ")
      strSql.Append(" ORDER BY ClavePeriodicidadPago")
      dgPeriodicidadPago.DataSource = datos.LoadDataSet(strSql.ToString, cnn)

      ' These lookups depend on the column aliases in the query above.
      dgPeriodicidadPago.Columns("PeriodicidadPago").HeaderText = "Periodicidad pago"
      dgPeriodicidadPago.Columns("ClavePeriodicidadPago").HeaderText = "Clave"

      dgPeriodicidadPago.Columns("idPeriodicidadPago").Visible = False

      dgPeriodicidadPago.Columns("PeriodicidadPago").Width = 400
      dgPeriodicidadPago.Columns("ClavePeriodicidadPago").Width = 80

      dgPeriodicidadPago.ClearSelection()
      strSql = Nothing
    Catch err As Exception
      MessageBox.Show(err.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
    Finally
      Me.btnBuscar.Cursor = Cursors.Hand
      If cnn IsNot Nothing Then cnn.Dispose()
    End Try

  End Sub

  Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
    datos.AddItem(dgPeriodicidadPago, hsFields, Me)
    strOptType = String.Empty
    HuboCambios = False
    txtPeriodicidadPago.Focus()
  End Sub

  Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGuardar.Click
    Dim iValor As Integer

    ' A one-character key is zero-padded, so 7 becomes 07.
    If txtClavePeriodicidadPago.Text.Length = 1 Then
      txtClavePeriodicidadPago.Text = txtClavePeriodicidadPago.Text.PadLeft(2, "0"c)
    End If
    Try
      ' A non-numeric or empty key fails this conversion, shows the message and stops the save.
      iValor = CType(txtClavePeriodicidadPago.Text, Integer)
    Catch ex As Exception
      datos.ShowErrorMessage("la clave debe ser numérica a dos caracteres ", DatosEmpresa.Nombre)
      Exit Sub
    End Try

    Try
      Using cnn As New SqlClient.SqlConnection(StringConection)
        If String.IsNullOrEmpty(strOptType) Then
          If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
            ' A new row starts with id 0 before it is created.
            txtidPeriodicidadPago.Text = "0"
            datos.CreateItem(hsFields, strTableName, Me, cnn)
          Else
            Exit Sub
          End If
        ElseIf strOptType = "U" Then
          If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
            datos.UpdateItem(dgPeriodicidadPago, hsFields, strTableName, Me, cnn, DatosEmpresa.Nombre)
          Else
            Exit Sub
          End If
        End If
      End Using
      ' Clearing and reloading shows the saved row, and the flag is reset last because clearing
      ' writes into the boxes.
      btnLimpiar.PerformClick()
      btnBuscar.PerformClick()
      HuboCambios = False
    Catch exc As Exception
      ' An error message that names the idx_PeriodicidadPago index is shown as a duplicate entry.
      If InStr(exc.Message, "idx_PeriodicidadPago") > 0 Then
        datos.ShowErrorMessage("Periodicidad de Pago existe.", DatosEmpresa.Nombre)
      Else
        MessageBox.Show(exc.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
      End If
    End Try
  End Sub

  Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
    Dim intRes As Integer
    Using cnn As New SqlClient.SqlConnection(StringConection)
      intRes = datos.DeleteItem(dgPeriodicidadPago, hsFields, strTableName, cnn, DatosEmpresa.Nombre)
      ' The mode returns to create only when the call returns 1 and the grid has no rows left.
      If intRes = 1 And dgPeriodicidadPago.RowCount = 0 Then strOptType = String.Empty
    End Using
    HuboCambios = False
  End Sub

  Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
    If HuboCambios Then
      ' Asks for confirmation only while there are unsaved edits.
      If MessageBox.Show("Existen cambios sin guardar." + Chr(13) + "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
        Me.Close()
      End If
    Else
      Me.Close()
    End If
  End Sub

  ''' <summary>
  ''' Any change to the description or the key, including one made in code, marks the form dirty.
  ''' </summary>
  Private Sub txtDescripcion_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPeriodicidadPago.TextChanged, txtClavePeriodicidadPago.TextChanged
    HuboCambios = True
  End Sub
End Class
