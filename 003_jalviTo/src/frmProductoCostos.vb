' Manages the list of extra costs attached to one product: it loads that product's ProductosCostos
' rows joined to their expense type, and lets the user add, edit and delete them. After each
' change the grid is reloaded and ActualizaTotal recomputes the total cost and the margin against
' the sale price. strOptType decides whether a save inserts (empty) or updates ("U"); selecting a
' grid row switches it to "U". Two buttons write results back into the open frmProductos form: the
' total without the 1.16 factor as purchase price, or the commission fields. The two commission
' text boxes recompute each other from the margin, with two flags stopping them from feeding back
' into each other.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Text


Public Class frmProductoCostos

#Region "Variables"
    ''' <summary>
    ''' True only while btnBuscar_Click is loading the grid; reset in its Finally block even when
    ''' the query fails.
    ''' </summary>
    Dim Buscando As Boolean = False
    Private vidProducto As Integer
    Private vNumFila As Integer
    ''' <summary>
    ''' Values passed in by the caller, kept as text and copied into the text boxes on Load.
    ''' </summary>
    Private vCostoActual As String
    Private vPrecioVenta As String
    Private vPorcComision As String
    Private vImpComision As String

    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty

    ''' <summary>
    ''' Maps a control name to a string array whose first element is the ProductosCostos column it
    ''' is bound to; the ClassDatos and ModuleGenerales helpers use it to read, fill and validate
    ''' the controls.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())

#End Region
    Public Sub New(ByVal idProducto As Integer, ByVal numfila As Integer, ByVal CostoActual As String, ByVal PrecioVenta As String, ByVal PorcComision As String, ByVal ImpComision As String)

        ' The rounded shape and border are set before InitializeComponent runs.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        vidProducto = idProducto
        vNumFila = numfila
        vCostoActual = CostoActual
        vPrecioVenta = PrecioVenta
        vPorcComision = PorcComision
        vImpComision = ImpComision

        InitializeComponent()
    End Sub
    Private Sub txtCantidad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ModuleGenerales.NumConFracTextBox(sender, e)
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            Me.btnGuardar.PerformClick()
        End If
    End Sub
#Region "Eventos"
    Private Sub frmAjusteExistencias_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Fills the expense-type combo before the mappings below are registered and before the
        ' grid loads.
        Call ModuleGenerales.FillTipoGasto(cbTipoGasto)

        Me.txtidProducto.Text = vidProducto
        Me.txtPrecioVenta.Text = vPrecioVenta
        Me.txtCostoActual.Text = vCostoActual
        Me.txtPorcentajeComision.Text = vPorcComision
        Me.txtImporteComision.Text = vImpComision

        lblProductoOriginal.Text = frmProductos.txtProducto.Text
        ' Mappings are added on every Load, so Load must run only once per instance; a second Add
        ' with the same key would throw.
        Me.strTableName = "ProductosCostos"
        Me.hsFields.Add("txtidProductoCosto", New String() {"idProductoCosto", "KA", "V"})
        Me.hsFields.Add("txtidProducto", New String() {"idProducto", "M", "V"})
        Me.hsFields.Add("cbTipoGasto", New String() {"idTipoGasto", "M", "V"})
        Me.hsFields.Add("txtPrecioImporte", New String() {"Importe", "M", "V"})
        ' Loads the grid and totals; txtPrecioVenta is already filled at this point, so the margin
        ' uses the sale price passed to the constructor.
        Me.btnBuscar.PerformClick()


    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        ' Clearing mode: strOptType is emptied so the next save inserts a row.
        ClassDatos.datos.AddItem(dgProductoCosto, hsFields, Me)
        Me.strOptType = String.Empty
        ' Rewritten after AddItem so the mapped idProducto field always holds this form's product
        ' id for the next insert.
        Me.txtidProducto.Text = vidProducto
        lblProductoOriginal.Text = frmProductos.txtProducto.Text
        Call LimpiaTodo()

    End Sub
    Private Sub LimpiaTodo()
        Me.txtPrecioImporte.Text = "0.00"
        ' SelectedValue 0 leaves the combo pointing at no real expense type, and focus returns
        ' there for the next entry.
        cbTipoGasto.SelectedValue = 0
        cbTipoGasto.Focus()
    End Sub
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Using cnLocal As New SqlConnection(ModuleGenerales.StringConection)
                If String.IsNullOrEmpty(strOptType) Then

                    If ClassDatos.datos.ValidateInfo(hsFields, Me, , ModuleGenerales.DatosEmpresa.Nombre) = True Then
                        ' Sets the key control to "0" before CreateItem for a new row.
                        txtidProductoCosto.Text = "0"
                        ClassDatos.datos.CreateItem(hsFields, strTableName, Me, cnLocal)
                    End If


                ElseIf strOptType = "U" Then

                    If ClassDatos.datos.ValidateInfo(hsFields, Me, , ModuleGenerales.DatosEmpresa.Nombre) = True Then

                        ClassDatos.datos.UpdateItem(dgProductoCosto, hsFields, strTableName, Me, cnLocal, ModuleGenerales.DatosEmpresa.Nombre)
                    End If
                    ' Update mode ends after any update attempt, even one that fails validation,
                    ' so the next save inserts unless a row is selected again.
                    Me.strOptType = String.Empty

                End If

            End Using

            ' Clears the controls, then reloads the grid and totals; this runs after either branch
            ' as long as no exception was thrown.
            btnLimpiar.PerformClick()
            Me.btnBuscar.PerformClick()
            Call LimpiaTodo()
        Catch ex As Exception
            ClassDatos.datos.ShowErrorMessage(ex.Message, ModuleGenerales.DatosEmpresa.Nombre)
        End Try


    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
    Private Sub dgAjuste_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProductoCosto.CellClick
        Try
            ' With an empty grid nothing is copied and the mode stays as it was.
            If Me.dgProductoCosto.RowCount > 0 Then
                ClassDatos.datos.FillControlsOnSelectRow(sender, Me.hsFields, Me)
                strOptType = "U"
            End If
        Catch ex As Exception
            ClassDatos.datos.ShowErrorMessage(ex.Message & ex.StackTrace, ModuleGenerales.DatosEmpresa.Nombre)
        End Try

    End Sub

    Private Sub dgAjuste_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProductoCosto.KeyUp
        Try
            Dim iRecord, iKeyCode As Integer
            If CType(sender, DataGridView).RowCount > 0 Then
                ' The row index read here is not used later; the line still requires a second
                ' selected cell, and when there is none the exception goes to the Catch below.
                iRecord = dgProductoCosto.SelectedCells(1).RowIndex
                iKeyCode = e.KeyValue
                ' Only keys that move the selection or confirm it reload the controls from the
                ' current row and switch to update mode.
                If iKeyCode = Keys.Up Or iKeyCode = Keys.Down Or iKeyCode = Keys.Enter Or iKeyCode = Keys.PageUp Or iKeyCode = Keys.PageDown Then
                    ClassDatos.datos.FillControlsOnSelectRow(sender, Me.hsFields, Me)
                    strOptType = "U"
                End If
            End If

        Catch ex As Exception
            ClassDatos.datos.ShowErrorMessage(ex.Message, ModuleGenerales.DatosEmpresa.Nombre)
        End Try

    End Sub

#End Region
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Buscando = True
        Using cnSeries As New SqlClient.SqlConnection(ModuleGenerales.StringConection)

            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                Dim sbSQL As New System.Text.StringBuilder

                sbSQL.Append("SELECT PC.idProductoCosto,PC.idProducto,PC.idTipoGasto,TG.TipoGasto, PC.Importe ")
                sbSQL.Append("FROM ProductosCostos PC INNER JOIN TipoGasto TG On TG.idTipoGasto=PC.idTipoGasto ")
                sbSQL.Append("WHERE idProducto =  ")
                ' vidProducto is an Integer, so only digits are appended to the query text.
                sbSQL.Append(vidProducto)
                sbSQL.Append(" ORDER BY idProductoCosto")

                Me.dgProductoCosto.DataSource = ClassDatos.datos.LoadDataSet(sbSQL.ToString, cnSeries)
                ' The id columns stay in the data source for FillControlsOnSelectRow but are
                ' hidden from the user.
                dgProductoCosto.Columns("idProductoCosto").Visible = False
                dgProductoCosto.Columns("idProducto").Visible = False
                dgProductoCosto.Columns("idTipoGasto").Visible = False
                dgProductoCosto.Columns("TipoGasto").Width = 200
                dgProductoCosto.Columns("Importe").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductoCosto.Columns("Importe").DefaultCellStyle.Format = "c"
                ' No row appears selected after a reload, so the user must pick one before an
                ' update.
                dgProductoCosto.ClearSelection()
                sbSQL = Nothing

                Call ActualizaTotal()

            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage(ex.Message, ModuleGenerales.DatosEmpresa.Nombre)
            Finally
                Buscando = False
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Using cnLocal As New SqlConnection(ModuleGenerales.StringConection)

            ' A return of 1 with an empty grid clears update mode; the form is then cleared and
            ' reloaded either way.
            Dim iErrNum As Integer = ModuleGenerales.DeleteItemLocal(dgProductoCosto, hsFields, strTableName, cnLocal, ModuleGenerales.DatosEmpresa.Nombre)

            If iErrNum = 1 And dgProductoCosto.RowCount = 0 Then Me.strOptType = String.Empty
        End Using

        btnLimpiar.PerformClick()
        Me.btnBuscar.PerformClick()
    End Sub
    Private Sub txtSerie_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            Me.btnGuardar.PerformClick()
        End If
    End Sub

    Private Sub txtPrecioImporte_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrecioImporte.KeyPress
        ' NumConFracTextBox filters the keystroke first; Enter then saves like the Guardar button.
        ModuleGenerales.NumConFracTextBox(sender, e)
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            Me.btnGuardar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Sums the Importe column of every grid row, rounds to two decimals and subtracts it from the
    ''' sale price. Example: rows 100.50 and 49.25 give 149.75; with a sale price of 300 the margin
    ''' is 150.25, both shown in the current culture's currency format.
    ''' </summary>
    Private Sub ActualizaTotal()
        Dim vTotal As Double = 0.0
        Dim vUtilidad As Double = 0.0

        For i As Integer = 0 To dgProductoCosto.Rows.Count() - 1

            vTotal = vTotal + CDbl(dgProductoCosto.Rows(i).Cells("Importe").Value)
        Next
        vTotal = Math.Round(vTotal, 2)
        ' txtPrecioVenta.Text is converted implicitly; a non-numeric text throws here.
        vUtilidad = Me.txtPrecioVenta.Text - vTotal
        Me.txtTotal.Text = Format(vTotal, "c")
        Me.txtUtilidad.Text = Format(vUtilidad, "c")
    End Sub
    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click

        Using cnLocal As New SqlConnection(ModuleGenerales.StringConection)
            cnLocal.Open()

            ' Strips "$" and "," from the formatted total and divides by 1.16. Example:
            ' "$1,160.00" becomes 1160 / 1.16 = 1000, written to frmProductos as the purchase
            ' price.
            frmProductos.txtPrecioCompra.Text = Me.txtTotal.Text.Replace("$", "").Replace(",", "") / 1.16
            ' Saves the product row through frmProductos' own mappings, then reselects the row at
            ' vNumFila and refills its controls, so that index must still point to this product.
            ModuleGenerales.UpdateItemLocal(frmProductos.dgProductos, frmProductos.hsFields, frmProductos.strTableName, frmProductos.TabControlProductos, cnLocal, ModuleGenerales.DatosEmpresa.Nombre)
            frmProductos.dgProductos.Rows(vNumFila).Selected = True
            frmProductos.dgProductos.CurrentCell = frmProductos.dgProductos.Rows(vNumFila).Cells(0)
            ModuleGenerales.FillControlsOnSelectRowLocal(frmProductos.dgProductos, frmProductos.hsFields, frmProductos.TabControlProductos)
            frmProductos.dgProductos.Select()

            ' The current-cost box takes the new total, and the margin is recomputed.
            Me.txtCostoActual.Text = Me.txtTotal.Text

            Me.ActualizaTotal()
        End Using
    End Sub


    Private Sub btnTipoGasto_Click(sender As System.Object, e As System.EventArgs) Handles btnTipoGasto.Click
        Dim oDialog As New frmTipoGasto
        oDialog.StartPosition = FormStartPosition.CenterScreen
        ' Modal: the combo is refilled only after the dialog closes, then the last item of the
        ' refilled list is selected.
        oDialog.ShowDialog()
        ModuleGenerales.FillTipoGasto(cbTipoGasto)
        Me.cbTipoGasto.SelectedIndex = Me.cbTipoGasto.Items.Count() - 1
    End Sub

    Private Sub RadButton1_Click(sender As System.Object, e As System.EventArgs) Handles RadButton1.Click
        Using cnLocal As New SqlConnection(ModuleGenerales.StringConection)
            cnLocal.Open()
            ' Copies both commission values to frmProductos and saves and reselects its row the
            ' same way as btnActualizar_Click.
            frmProductos.txtPrecioPorcentajeComision.Text = Me.txtPorcentajeComision.Text
            frmProductos.txtPrecioImporteComision.Text = Me.txtImporteComision.Text
            ModuleGenerales.UpdateItemLocal(frmProductos.dgProductos, frmProductos.hsFields, frmProductos.strTableName, frmProductos.TabControlProductos, cnLocal, ModuleGenerales.DatosEmpresa.Nombre)

            frmProductos.dgProductos.Rows(vNumFila).Selected = True
            frmProductos.dgProductos.CurrentCell = frmProductos.dgProductos.Rows(vNumFila).Cells(0)
            ModuleGenerales.FillControlsOnSelectRowLocal(frmProductos.dgProductos, frmProductos.hsFields, frmProductos.TabControlProductos)
            frmProductos.dgProductos.Select()

        End Using

    End Sub

    ''' <summary>
    ''' Reentrancy flags: each commission handler writes the other box, whose TextChanged would
    ''' otherwise recompute the first one in turn.
    ''' </summary>
    Dim enImporte, enComision As Boolean

    Private Sub txtImporteComision_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtImporteComision.TextChanged
        enImporte = True
        If Not enComision Then
            ' An empty box is set to 0; that assignment raises this event again before the rest
            ' runs.
            If String.IsNullOrEmpty(sender.Text) Then
                sender.Text = 0
            End If

            If Me.txtUtilidad.Text = "" Then
                enImporte = False
                Exit Sub
            End If

            ' Base is the margin without the 1.16 factor. Example: margin "$1,160.00" gives base
            ' 1000; an amount of 50 gives 50 / 1000 * 100 = 5.00 percent.
            Dim vBase = CDbl(txtUtilidad.Text.Replace("$", "").Replace(",", "")) / 1.16
            Dim vImporte As Double
            ' A zero base would divide by zero, so the percentage is left unchanged then.
            If vBase <> 0 AndAlso Double.TryParse(txtImporteComision.Text, vImporte) Then
                txtPorcentajeComision.Text = Format(vImporte / vBase * 100, "0.00")
            End If

        End If
        enImporte = False
    End Sub

    Private Sub txtPorcentajeComision_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtPorcentajeComision.TextChanged
        enComision = True
        If Not enImporte Then
            If String.IsNullOrEmpty(sender.Text) Then
                sender.Text = 0
            End If

            If Me.txtUtilidad.Text = "" Then
                enComision = False
                Exit Sub
            End If

            ' Same base as in txtImporteComision_TextChanged. Example: base 1000 and 5 percent
            ' give 5 / 100 * 1000 = 50.00 as the amount.
            Dim vBase = CDbl(txtUtilidad.Text.Replace("$", "").Replace(",", "")) / 1.16

            Dim vPorcentaje As Double
            ' Text that does not parse leaves the amount unchanged; no zero check is needed
            ' because the base is only multiplied.
            If Double.TryParse(txtPorcentajeComision.Text, vPorcentaje) Then
                txtImporteComision.Text = Format(vPorcentaje / 100 * vBase, "0.00")
            End If
        End If
        enComision = False
    End Sub

End Class
