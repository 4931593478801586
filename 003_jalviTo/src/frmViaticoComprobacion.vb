' Records and edits the comprobación rows of one viático, which the parent frmViaticos form opens
' for one of its grid rows. The constructor stores the viático id, the header text, the amount
' handed out and that parent row index. Load fills the combos, maps the edit controls to table
' columns in hsFields and loads the grid. The datos helpers then insert, update and delete through
' hsFields, and strOptType chooses between insert and update. ActualizaTotal keeps txtTotal in
' step with the grid, saving checks that total against ld_Total, and closing pushes the total back
' into the parent form.
Imports Telerik.WinControls
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos

Public Class frmViaticoComprobacion
    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Each key is a control name on this form, and the first entry of its array is the matching
    ''' ViaticoComprobacion column; the remaining entries are flags read by the datos helpers.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    Dim cargando As Boolean
    ''' <summary>
    ''' ld_Total is the upper limit checked when saving, and ld_NumFila is the index of the row in
    ''' frmViaticos.dgViaticos to select again on close.
    ''' </summary>
    Dim ld_idViatico As String, ld_Encabezado As String, ld_Total As Double, ld_NumFila As String

    Public Sub New(ByVal vNumFila As String, ByVal idViat As String, ByVal Encabezado As String, ByVal Total As Double)
        MyBase.New()
        Shape = New RoundRectShape(12)

        ld_idViatico = idViat
        ld_Encabezado = Encabezado
        ld_Total = Total
        ld_NumFila = vNumFila
        '
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Reloads the parent grid by clicking its own clear and search buttons, selects the same row
    ''' index again and refills the parent controls from that row. This relies on the reload
    ''' returning rows in the same order.
    ''' </summary>
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        frmViaticos.btnLimpiar.PerformClick()
        frmViaticos.btnBuscar.PerformClick()

        frmViaticos.dgViaticos.Rows(ld_NumFila).Selected = True
        frmViaticos.dgViaticos.CurrentCell = frmViaticos.dgViaticos.Rows(ld_NumFila).Cells(3)
        datos.FillControlsOnSelectRow(frmViaticos.dgViaticos, frmViaticos.hsFields, frmViaticos)
        frmViaticos.dgViaticos.Select()
        ' Copies the currency-formatted total that ActualizaTotal wrote into txtTotal.
        frmViaticos.txtImporteComprobado.Text = txtTotal.Text

        Me.Close()

    End Sub

    Private Sub frmViaticoComprobacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargando = True
        lblEncabezado.Text = "Comprobación de viáticos de " & ld_Encabezado
        RadPanelBarGroupElement3.Caption = "Comprobación de viáticos de " & ld_Encabezado
        ' txtidViatico must be set before btnBuscar runs, because the query filters on its value.
        txtidViatico.Text = ld_idViatico

        ModuleGenerales.FillObra(cbObra)
        ModuleGenerales.FillTipoViatico(cbTipoViatico)

        strTableName = "ViaticoComprobacion"
        hsFields.Clear()
        hsFields.Add("txtidViaticoComprobacion", {"idViaticoComprobacion", "KA", "V"})
        hsFields.Add("txtidViatico", {"idViatico", "M", "V"})
        hsFields.Add("cbObra", {"idObra", "M", "V"})
        hsFields.Add("cbTipoViatico", {"idTipoViatico", "M", "V"})
        hsFields.Add("txtObservaciones", {"Observaciones", "", "V"})
        hsFields.Add("txtNumeroDocumento", {"NumeroDocumento", "M", "V"})
        hsFields.Add("txtFechaComprobacion", {"FechaComprobacion", "M", "D"})
        hsFields.Add("txtPrecioImporte", {"Importe", "M", "V"})


        ' Loads the grid and then totals it, so txtTotal is correct before the first save.
        btnBuscar.PerformClick()
        ActualizaTotal()

    End Sub


    Private Sub dgViaticoComprobacion_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgViaticoComprobacion.CellClick
        Try

            If dgViaticoComprobacion.RowCount > 0 Then
                datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                ' Marks the loaded row for update, so the next save calls UpdateItem rather than
                ' CreateItem.
                strOptType = "U"
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgViaticoComprobacion_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgViaticoComprobacion.KeyUp
        Dim keyCode As Integer
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                keyCode = e.KeyValue
                ' KeyUp fires after the grid has moved its current row, so the controls show the
                ' row reached by the navigation key.
                If keyCode = Keys.Up Or keyCode = Keys.Down Or keyCode = Keys.Enter Or keyCode = Keys.PageUp Or keyCode = Keys.PageDown Then
                    datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                    strOptType = "U"
                End If
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click

        Using cnInner As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                Dim sql As New StringBuilder()
                sql.Append("SELECT VC.idViaticoComprobacion ")
                sql.Append(",VC.idViatico ")
                sql.Append(",VC.idTipoViatico ")
                sql.Append(",VC.idObra ")
                sql.Append(",O.Descripcion as Obra ")
                sql.Append(",TV.TipoViatico ")
                sql.Append(",VC.NumeroDocumento ")
                sql.Append(",VC.FechaComprobacion ")
                sql.Append(",VC.Importe ")
                ' Null observations come back as an empty string, so the grid and the text box
                ' never receive DBNull.
                sql.Append(",isnull(VC.Observaciones,'') as Observaciones ")
                sql.Append("FROM ViaticoComprobacion VC  with (NOLOCK) ")
                sql.Append("INNER JOIN TipoViatico TV  with (NOLOCK) On TV.idTipoViatico=VC.idTipoViatico ")
                sql.Append("INNER JOIN Obras O  with (NOLOCK) On O.idObra=VC.idObra ")
                sql.Append("Where VC.idViatico = ")
                ' CLng turns the text into a number before it is concatenated. Text that is not
                ' numeric throws here, and the Catch below reports it.
                sql.Append(CLng(txtidViatico.Text).ToString())
                sql.Append(" ORDER BY idViaticoComprobacion")


                dgViaticoComprobacion.DataSource = datos.LoadDataSet(sql.ToString(), cnInner)
                dgViaticoComprobacion.Columns("TipoViatico").HeaderText = "Tipo"
                dgViaticoComprobacion.Columns("FechaComprobacion").HeaderText = "Fecha"
                dgViaticoComprobacion.Columns("NumeroDocumento").HeaderText = "Num. Doc."
                dgViaticoComprobacion.Columns("idViatico").Visible = False
                dgViaticoComprobacion.Columns("idObra").Visible = False
                dgViaticoComprobacion.Columns("idViaticoComprobacion").Visible = False
                dgViaticoComprobacion.Columns("idTipoViatico").Visible = False
                dgViaticoComprobacion.Columns("Obra").Width = 200
                dgViaticoComprobacion.Columns("FechaComprobacion").DefaultCellStyle.Alignment = Windows.Forms.DataGridViewContentAlignment.MiddleCenter
                dgViaticoComprobacion.Columns("Importe").DefaultCellStyle.Alignment = Windows.Forms.DataGridViewContentAlignment.MiddleRight
                ' The "c" currency format matches the format ActualizaTotal uses for txtTotal.
                dgViaticoComprobacion.Columns("Importe").DefaultCellStyle.Format = "c"
                dgViaticoComprobacion.ClearSelection()

                sql = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
        ' Runs after the Using block, so the total is recomputed even when the query failed.
        ActualizaTotal()
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgViaticoComprobacion, hsFields, Me)
        strOptType = String.Empty
        ' txtidViatico is one of the hsFields controls, so its value is restored here to keep
        ' searches and new rows tied to this viático.
        txtidViatico.Text = ld_idViatico
    End Sub
    Private Function ValidaCampos() As Boolean

        ' Rejects a zero value in either combo, an empty or zero amount, and an empty document
        ' number.
        If cbObra.SelectedValue = 0 Or cbTipoViatico.SelectedValue = 0 Or String.IsNullOrEmpty(txtPrecioImporte.Text) = True Or CDbl(txtPrecioImporte.Text) = 0 Or String.IsNullOrEmpty(txtNumeroDocumento.Text) = True Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        ActualizaTotal()
        ' Checked first, so the CDbl conversions of the amount below have numeric text to read.
        If Not IsNumeric(txtPrecioImporte.Text) Then
            datos.ShowErrorMessage("Información incompleta.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ' When editing, the row's previous amount is already part of the grid total.
        Dim ld_ImporteAnterior As Double = 0
        If strOptType = "U" AndAlso dgViaticoComprobacion.CurrentRow IsNot Nothing Then
            ld_ImporteAnterior = CDbl(dgViaticoComprobacion.CurrentRow.Cells("Importe").Value)
        End If
        ' Example with ld_Total 1000 and a grid total of 800: editing a 300 row to 400 gives 800 -
        ' 300 + 400 = 900, which passes, while a new 400 row gives 1200 and is rejected. CDbl
        ' reads the currency text that ActualizaTotal writes to txtTotal.
        If CDbl(txtTotal.Text) - ld_ImporteAnterior + CDbl(txtPrecioImporte.Text) > ld_Total Then
            datos.ShowErrorMessage("La cantidad a comprobar es mayor al importe entregado.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        If ValidaCampos() = False Then
            datos.ShowErrorMessage("Información incompleta.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Try
            Using cnInner As New SqlConnection(StringConection)
                ' An empty strOptType means no row is selected, so the record is inserted. The key
                ' control is set to "0" before CreateItem runs.
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        txtidViaticoComprobacion.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, cnInner)
                        strOptType = "U"
                    End If
                ElseIf strOptType = "U" Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.UpdateItem(dgViaticoComprobacion, hsFields, strTableName, Me, cnInner, DatosEmpresa.Nombre)
                    End If
                End If
            End Using

            ' Clearing, reloading and totalling leave the form ready for a new entry and the total
            ' matching the database.
            btnLimpiar.PerformClick()
            btnBuscar.PerformClick()
            ActualizaTotal()
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Dim rows As Integer

        Using cnInner As New SqlConnection(StringConection)
            ' DeleteItem returns the number of rows removed. The form returns to insert mode only
            ' when exactly one row was removed and the grid is left empty.
            rows = datos.DeleteItem(dgViaticoComprobacion, hsFields, strTableName, cnInner, DatosEmpresa.Nombre)
            If rows = 1 And dgViaticoComprobacion.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
        ActualizaTotal()
    End Sub
    ''' <summary>
    ''' Adds up the Importe cell of every grid row and writes the sum in currency format. An empty
    ''' grid gives 0, and both saving and closing read this text back.
    ''' </summary>
    Private Sub ActualizaTotal()

        Dim suma As Double = 0
        For i As Integer = 0 To dgViaticoComprobacion.Rows.Count - 1
            suma += CDbl(dgViaticoComprobacion.Rows(i).Cells("Importe").Value)
        Next
        txtTotal.Text = Format(suma, "c")
    End Sub
End Class
