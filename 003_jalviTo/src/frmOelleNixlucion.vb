' Lists and adds OelleNixlucion rows for one idObraMateriales, keeping their sum within the
' quantity passed to the constructor. Load runs the search and then sums the grid into txtTotal.
' Picking a row by click or navigation key copies it into the edit controls through hsFields and
' sets strOptType to "U". Clearing empties strOptType, and Save inserts only while it is empty,
' then adjusts stock through a stored procedure and reloads the grid.
Imports ClassDatos
Imports System.Data.SqlClient

Public Class frmOelleNixlucion

    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means the next save inserts a new row; "U" means a grid row was loaded into the
    ''' controls, and save then refuses to change it.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name; each value holds the OelleNixlucion column first, then two codes.
    ''' Every datos call that fills, validates, clears or inserts reads this map.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    Dim cargando As Boolean
    Dim ld_idObraMateriales As String
    Dim ld_Encabezado As String
    Dim ld_NumFila As String
    Dim ld_idProd As String
    ''' <summary>
    ''' Upper bound for the grid total plus a new quantity. With 10 here, a grid total of 7 and a
    ''' new quantity of 4, the sum of 11 is rejected.
    ''' </summary>
    Dim ld_Cantidad As Double

    Public Sub New(vNumFila As String, idObraMat As String, Encabezado As String, vidProd As String, vCantidad As Double)
        ' Rounded window shape with radius 12, set before InitializeComponent builds the controls.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        ld_idObraMateriales = idObraMat
        ld_Encabezado = Encabezado
        ld_NumFila = vNumFila
        ld_idProd = vidProd
        ld_Cantidad = vCantidad
        ' Llamada necesaria para diseñador.
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        ' Removes the currency symbol and group separators, so a total shown as $1,250.00 is
        ' stored as 1250.00.
        vObraDevuelto = txtTotal.Text.Replace("$", "").Replace(",", "")
        Me.Close()
    End Sub

    Private Sub ActualizaTotal()
        Dim vTotal As Double = 0
        ' Sums every row's Cantidad cell; an empty grid gives 0, shown as currency.
        For i As Integer = 0 To dgOelleNixlucion.Rows.Count - 1
            vTotal += CDbl(dgOelleNixlucion.Rows(i).Cells("Cantidad").Value)
        Next
        txtTotal.Text = Format(vTotal, "c")
    End Sub

    Private Sub frmViaticoComprobacion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cargando = True
        lblEncabezado.Text = "Devolución de " & ld_Encabezado
        RadPanelBarGroupElement3.Caption = "Devolución de " & ld_Encabezado
        txtidObraMateriales.Text = ld_idObraMateriales
        strTableName = "OelleNixlucion"
        ' Dictionary.Add throws on a duplicate key, so the map is emptied before the entries are
        ' added again.
        hsFields.Clear()

        ' Each entry maps a control name to its OelleNixlucion column plus two codes that datos
        ' reads.
        hsFields.Add("txtidOelleNixlucion", New String() {"idOelleNixlucion", "KA", "V"})
        hsFields.Add("txtidObraMateriales", New String() {"idObraMateriales", "M", "V"})
        hsFields.Add("txtFecha", New String() {"Fecha", "M", "D"})
        hsFields.Add("txtPrecioCantidad", New String() {"Cantidad", "M", "V"})
        hsFields.Add("txtObservaciones", New String() {"Observaciones", "", "V"})

        ' The search must fill the grid first, because ActualizaTotal reads its rows.
        btnBuscar.PerformClick()
        ActualizaTotal()
        txtFecha.Select()
    End Sub

    Private Sub dgViaticoComprobacion_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgOelleNixlucion.CellClick
        Try
            If dgOelleNixlucion.RowCount > 0 Then
                ' Skipped when the grid is empty, so there is no row to copy from.
                datos.FillControlsOnSelectRow(DirectCast(sender, DataGridView), hsFields, Me)
                strOptType = "U"
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgViaticoComprobacion_KeyUp(sender As Object, e As KeyEventArgs) Handles dgOelleNixlucion.KeyUp
        Try
            If DirectCast(sender, DataGridView).RowCount > 0 Then
                Dim vKeyCode As Integer = e.KeyValue
                ' Only navigation keys reload the controls; KeyUp arrives after the grid has moved
                ' to the new current row.
                If vKeyCode = Keys.Up Or vKeyCode = Keys.Down Or vKeyCode = Keys.Enter _
                    Or vKeyCode = Keys.PageUp Or vKeyCode = Keys.PageDown Then
                    datos.FillControlsOnSelectRow(DirectCast(sender, DataGridView), hsFields, Me)
                    strOptType = "U"
                End If
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using con As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                Dim sb As New Text.StringBuilder
                sb.Append("SELECT OD.idOelleNixlucion ")
                sb.Append(",OD.idObraMateriales ")
                sb.Append(",OD.Fecha ")
                sb.Append(",OD.Cantidad ")
                sb.Append(",P.Producto ")
                sb.Append(",OM.Precio ")
                sb.Append(",isnull(OD.Observaciones,'') as Observaciones ")
                sb.Append("FROM OelleNixlucion OD  with (NOLOCK) ")
                sb.Append("Inner Join ObraMateriales OM  with (NOLOCK) On OD.idObraMateriales = OM.idObraMateriales ")
                sb.Append("inner Join Productos P  with (NOLOCK) On P.idProducto = OM.idProducto ")
                sb.Append("Where OD.idObraMateriales = ")
                ' Val reads only the leading number and gives 0 for text without one. CLng makes
                ' it a whole number, so only digits reach the query text.
                sb.Append(CLng(Val(txtidObraMateriales.Text)))
                sb.Append(" ORDER BY OD.idOelleNixlucion")

                Me.dgOelleNixlucion.DataSource = datos.LoadDataSet(sb.ToString, con)
                ' These column names must match the SELECT aliases, or the indexer throws and the
                ' catch below shows the error.
                dgOelleNixlucion.Columns("idOelleNixlucion").Visible = False
                dgOelleNixlucion.Columns("idObraMateriales").Visible = False
                dgOelleNixlucion.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgOelleNixlucion.Columns("Cantidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgOelleNixlucion.Columns("Precio").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgOelleNixlucion.Columns("Precio").DefaultCellStyle.Format = "c"
                ' No row starts selected, so nothing is loaded until the user picks one.
                dgOelleNixlucion.ClearSelection()

                sb = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Restores the cursor whether or not loading failed.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgOelleNixlucion, hsFields, Me)
        strOptType = String.Empty
        ' Puts the entry id back after AddItem, so the next insert and search still target this
        ' entry.
        txtidObraMateriales.Text = ld_idObraMateriales
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        ' Empty input becomes "0", so both empty and "0" are rejected here.
        If txtPrecioCantidad.Text = "" Then txtPrecioCantidad.Text = "0"
        If txtPrecioCantidad.Text = "0" Then
            datos.ShowErrorMessage("La cantidad no puede ser ceros.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' Recomputes txtTotal from the grid, so the limit check below uses the current rows.
        ActualizaTotal()
        Dim vCantidad As Double
        If Not Double.TryParse(txtPrecioCantidad.Text, vCantidad) Then
            datos.ShowErrorMessage("La cantidad no es válida.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ' The currency text parses back to a number. A total of $7.00 plus 4 against a delivered
        ' 10 gives 11, which is rejected.
        If (CDbl(txtTotal.Text) + vCantidad) > ld_Cantidad Then
            datos.ShowErrorMessage("No es posible devolver cantidad mayor a la entregada.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        Using con As New SqlConnection(StringConection)
            Try

                Dim strSQL As String

                If String.IsNullOrEmpty(strOptType) Then
                    ' Create Item
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The key field is set to "0" before datos.CreateItem inserts the row.
                        txtidOelleNixlucion.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, con)
                        ' Runs after the insert on the same connection, passing the product id,
                        ' the quantity text, and the fixed arguments 1 and 0.00.
                        strSQL = "EXEC SPActualizaExistencias " & ld_idProd & "," & txtPrecioCantidad.Text & ",1,0.00;" 'Actualiza Existente
                        SqlHelper.ExecuteNonQuery(con, CommandType.Text, strSQL)
                        strOptType = "U"
                    End If
                Else
                    If strOptType = "U" Then
                        datos.ShowErrorMessage("No se permite actualizar datos.", DatosEmpresa.Nombre)
                    End If
                End If

                ' Clearing resets strOptType to empty, so the next save inserts again. The search
                ' then reloads the grid with the new row.
                btnLimpiar.PerformClick()            'Limpior Datos
                btnBuscar.PerformClick()             'Actualiza datos

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using

        ' Runs after the Using block, so the total also reflects a reload that happened before an
        ' error.
        ActualizaTotal()
    End Sub

    Private Sub txtPrecioCantidad_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrecioCantidad.KeyPress, txtObservaciones.KeyPress
        ' Enter in the quantity or observations box saves the entry.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            btnGuardar.PerformClick()
        End If
    End Sub

End Class
