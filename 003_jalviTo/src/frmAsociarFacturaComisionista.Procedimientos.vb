' Backs the form that links commissionaires to an invoice: it deletes the invoice-commission
' record, reads paid totals from database functions, and keeps a second to fifth commissionaire
' slot in step with lookup grids and a search dialog. Every database call opens its own
' SqlConnection from StringConection and uses txtidFacturaComisionista.Text as the single key, so
' that textbox must hold the current record id before any of these methods runs. Each slot follows
' the same path: pick a commissionaire by typing, grid or dialog, load its data into the matching
' arrDatosComisionistaN array, then enter amounts. Payment dialogs refresh the balance labels
' after they close.
Imports ClassDatos
Imports System
Imports System.Math
Imports System.Data
Imports System.Data.SqlClient
Imports System.Globalization.CultureInfo
Partial Public Class frmAsociarFacturaComisionista
    Inherits Telerik.WinControls.UI.ShapedForm

#Region "Procedimientos"

#Region "Funciones"

    ''' <summary>
    ''' Deletes the FacturaComisionista row whose id is in txtidFacturaComisionista. Returns True
    ''' only when ExecuteNonQuery finishes without an exception, even if no row matched. On error it
    ''' shows the message and returns False.
    ''' </summary>
    Function EliminarFacturaComisionista() As Boolean

        Dim blnResultado As Boolean = False
        Dim idx As Integer = 0

        Using cnn As New SqlConnection(StringConection)
            cnn.Open()
            Using ocmd As SqlCommand = cnn.CreateCommand
                ocmd.Connection = cnn
                Try
                    With ocmd
                        .CommandType = CommandType.Text
                        .CommandText = "DELETE FROM FacturaComisionista WHERE idFacturaComisionista = @idFacturaComisionista"
                        ' The id is passed as the textbox string. The database converts it to the
                        ' column type, so a non-numeric id fails there and lands in the catch.
                        .Parameters.AddWithValue("@idFacturaComisionista", txtidFacturaComisionista.Text)
                        ocmd.ExecuteNonQuery()
                    End With

                    blnResultado = True
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    ' The Finally block still runs before this return, so the connection is closed
                    ' on the error path as well.
                    Return False
                Finally
                    ' The Using blocks would also dispose the connection. This explicit close just
                    ' releases it before the outer Using ends.
                    If cnn.State = ConnectionState.Open Then
                        cnn.Close()
                    End If
                End Try

            End Using
        End Using
        Return (blnResultado)

    End Function

    ''' <summary>
    ''' Asks for confirmation before deleting. The wording changes when payments may exist, and the
    ''' form is reset only when the delete succeeds.
    ''' </summary>
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim strMsg As String
        ' This is an exact text match against the label as formatted by the "c" currency format.
        ' Any other text, including a differently formatted zero or "NaN", selects the warning
        ' about registered payments.
        If lblSaldo.Text <> "$0.00" Then
            strMsg = "¿Seguro desea eliminar la comisión y los pagos que ya están registrados?"
        Else
            strMsg = "¿Seguro desea eliminar la comisión?"

        End If
        If MessageBox.Show(strMsg, "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim blnSuccess As Boolean = EliminarFacturaComisionista()
            If blnSuccess Then
                ClassDatos.datos.ShowMessage("Comisión eliminada correctamente. ", DatosEmpresa.Nombre)
                ' Raising the clear button's Click handler reuses its reset logic instead of
                ' repeating it here.
                btnLimpiar.PerformClick()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the scalar database function dbo.fnComisionesTotalPagado for the current record id and
    ''' returns its value as Double. Callers format the value as currency into lblSaldo.
    ''' </summary>
    Private Function fnTotalComisionesPagadas() As Double

        Dim strQuery As String
        Dim dblResultado As Double

        Using cnn As New SqlConnection(StringConection)
            cnn.Open()
            Using ocmd As SqlCommand = cnn.CreateCommand
                strQuery = ""
                ocmd.Connection = cnn
                Try
                    ocmd.CommandText = "select dbo.fnComisionesTotalPagado(@idFacturaComisionista) "
                    ocmd.Parameters.AddWithValue("@idFacturaComisionista", txtidFacturaComisionista.Text)
                    ' ExecuteScalar returns Object, and the implicit conversion to Double throws
                    ' if the result is DBNull or not numeric. That exception is caught below.
                    dblResultado = ocmd.ExecuteScalar()

                    Return dblResultado

                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    ' NaN marks a failed read. Formatting it with "c" shows "NaN" rather than a
                    ' currency amount.
                    Return Double.NaN

                Finally
                    If cnn.State = ConnectionState.Open Then
                        cnn.Close()
                    End If
                End Try

            End Using
        End Using

    End Function

    ''' <summary>
    ''' Same query pattern as fnTotalComisionesPagadas, but it calls dbo.fnComisionesTotalPagado2.
    ''' Its result feeds lblSaldo2 after the second commissionaire's payment dialog closes.
    ''' </summary>
    Private Function fnTotalComisionesPagadas2() As Double

        Dim strQuery As String
        Dim dblResultado As Double

        Using cnn As New SqlConnection(StringConection)
            cnn.Open()
            Using ocmd As SqlCommand = cnn.CreateCommand
                strQuery = ""
                ocmd.Connection = cnn
                Try
                    ocmd.CommandText = "select dbo.fnComisionesTotalPagado2(@idFacturaComisionista) "
                    ocmd.Parameters.AddWithValue("@idFacturaComisionista", txtidFacturaComisionista.Text)
                    dblResultado = ocmd.ExecuteScalar()

                    Return dblResultado

                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    ' A failed query or conversion returns NaN after the error message is shown.
                    Return Double.NaN

                Finally
                    If cnn.State = ConnectionState.Open Then
                        cnn.Close()
                    End If
                End Try

            End Using
        End Using

    End Function

    ''' <summary>
    ''' Same pattern for the third slot, calling dbo.fnComisionesTotalPagado3 with the current
    ''' record id. It returns NaN on any exception.
    ''' </summary>
    Private Function fnTotalComisionesPagadas3() As Double

        Dim strQuery As String
        Dim dblResultado As Double

        Using cnn As New SqlConnection(StringConection)
            cnn.Open()
            Using ocmd As SqlCommand = cnn.CreateCommand
                strQuery = ""
                ocmd.Connection = cnn
                Try
                    ocmd.CommandText = "select dbo.fnComisionesTotalPagado3(@idFacturaComisionista) "
                    ocmd.Parameters.AddWithValue("@idFacturaComisionista", txtidFacturaComisionista.Text)
                    dblResultado = ocmd.ExecuteScalar()

                    Return dblResultado

                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Return Double.NaN

                Finally
                    If cnn.State = ConnectionState.Open Then
                        cnn.Close()
                    End If
                End Try

            End Using
        End Using

    End Function

    ''' <summary>
    ''' Same pattern for the fourth slot, calling dbo.fnComisionesTotalPagado4 with the current
    ''' record id. It returns NaN on any exception.
    ''' </summary>
    Private Function fnTotalComisionesPagadas4() As Double

        Dim strQuery As String
        Dim dblResultado As Double

        Using cnn As New SqlConnection(StringConection)
            cnn.Open()
            Using ocmd As SqlCommand = cnn.CreateCommand
                strQuery = ""
                ocmd.Connection = cnn
                Try
                    ocmd.CommandText = "select dbo.fnComisionesTotalPagado4(@idFacturaComisionista) "
                    ocmd.Parameters.AddWithValue("@idFacturaComisionista", txtidFacturaComisionista.Text)
                    dblResultado = ocmd.ExecuteScalar()

                    Return dblResultado

                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Return Double.NaN

                Finally
                    If cnn.State = ConnectionState.Open Then
                        cnn.Close()
                    End If
                End Try

            End Using
        End Using

    End Function

    ''' <summary>
    ''' Same pattern for the fifth slot, calling dbo.fnComisionesTotalPagado5 with the current
    ''' record id. It returns NaN on any exception.
    ''' </summary>
    Private Function fnTotalComisionesPagadas5() As Double

        Dim strQuery As String
        Dim dblResultado As Double

        Using cnn As New SqlConnection(StringConection)
            cnn.Open()
            Using ocmd As SqlCommand = cnn.CreateCommand
                strQuery = ""
                ocmd.Connection = cnn
                Try
                    ocmd.CommandText = "select dbo.fnComisionesTotalPagado5(@idFacturaComisionista) "
                    ocmd.Parameters.AddWithValue("@idFacturaComisionista", txtidFacturaComisionista.Text)
                    dblResultado = ocmd.ExecuteScalar()

                    Return dblResultado

                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Return Double.NaN

                Finally
                    If cnn.State = ConnectionState.Open Then
                        cnn.Close()
                    End If
                End Try

            End Using
        End Using

    End Function

#End Region

#Region "Controles"

    ''' <summary>
    ''' Opens the payments dialog for the first commissionaire with element 3 of its data array, the
    ''' record id and the commission amount text.
    ''' </summary>
    Private Sub btnPagos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagos.Click

        Dim pagos As New frmPagosComisiones(arrDatosComisionista(3), txtidFacturaComisionista.Text, txtImporteComision.Text)
        pagos.StartPosition = FormStartPosition.CenterScreen
        pagos.ShowDialog()
        ' ShowDialog blocks until the dialog closes, so this refresh picks up any payments saved
        ' in it.
        lblSaldo.Text = Format(fnTotalComisionesPagadas, "c")

    End Sub

    ''' <summary>
    ''' Shows the print dialog for the current record id, then disposes it explicitly. A form shown
    ''' with ShowDialog is not disposed automatically when it closes.
    ''' </summary>
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click

        Dim imprimir As New frmImprimirComision(txtidFacturaComisionista.Text)
        imprimir.StartPosition = FormStartPosition.CenterScreen
        imprimir.ShowDialog()
        imprimir.Dispose()
        imprimir = Nothing
        GC.Collect()

    End Sub

    ''' <summary>
    ''' Entering the second code box swaps the visible lookup grid from the first to the second and
    ''' refills it. The grids share screen space, so only one is shown at a time.
    ''' </summary>
    Private Sub txtCodigoComisionista2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoComisionista2.Enter
        dgComisionistas.Visible = False
        dgComisionistas2.Visible = True
        BuscarComisionistas2()
    End Sub

    Private Sub txtCodigoComisionista2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigoComisionista2.KeyPress
        ' Character 13 is the Enter key. Pressing it confirms the typed code and moves focus on to
        ' the second base amount.
        If e.KeyChar = Convert.ToChar(13) Then
            fnBuscarComisionista2(txtCodigoComisionista2.Text)
            ' The key passed to fnDatosComisionista2 is element 0 of the array as it stands after
            ' fnBuscarComisionista2 has run, and the array is then replaced with the returned
            ' data.
            arrDatosComisionista2 = fnDatosComisionista2(arrDatosComisionista2(0))
            Me.txtMontoBase2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Refilters the second grid on every keystroke.
    ''' </summary>
    Private Sub txtCodigoComisionista2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoComisionista2.TextChanged
        BuscarComisionistas2()
    End Sub

    ''' <summary>
    ''' Opens the commissionaire search form, pre-filled with the current code. After it closes, its
    ''' code and id textboxes are read back whatever way the dialog was closed.
    ''' </summary>
    Private Sub btnBuscarComisionista2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarComisionista2.Click

        Dim frm As New frmComisionista()
        frm.StartPosition = FormStartPosition.CenterScreen

        frm.txtCodigoComisionista.Text = txtCodigoComisionista2.Text

        frm.ShowDialog()

        txtCodigoComisionista2.Text = frm.txtCodigoComisionista.Text
        arrDatosComisionista2 = fnDatosComisionista2(frm.txtidComisionista.Text)

        dgComisionistas2.Visible = False

        Me.txtMontoBase2.Focus()
    End Sub

    ''' <summary>
    ''' Clicking a row in the second grid copies its code into the textbox and loads that
    ''' commissionaire's data by id.
    ''' </summary>
    Private Sub dgComisionistas2_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgComisionistas2.CellContentClick

        Try
            Dim itmCode As Integer
            Dim intRow As Integer = e.RowIndex

            ' Reading the cells can throw, for example when the id cell is empty and cannot
            ' convert to Integer. Any such failure shows the prompt in the catch and leaves the
            ' slot unchanged.
            itmCode = sender.Rows(intRow).Cells("idComisionista").Value

            If intRow >= 0 Then
                txtCodigoComisionista2.Text = sender.Rows(intRow).Cells("CodigoComisionista").Value
                arrDatosComisionista2 = fnDatosComisionista2(itmCode)
            End If

        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione el segundo comisionista.", DatosEmpresa.Nombre)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Selects the first row on entry and makes its second column the current cell, so Enter or
    ''' Leave act on a real row.
    ''' </summary>
    Private Sub dgComisionistas2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgComisionistas2.Enter
        If dgComisionistas2.RowCount > 0 Then
            dgComisionistas2.Rows(0).Selected = True
            dgComisionistas2.CurrentCell = dgComisionistas2.Rows(0).Cells(1)
        End If
    End Sub

    ''' <summary>
    ''' Enter in the grid only moves focus. The actual selection is applied by the Leave handler
    ''' that this focus change triggers.
    ''' </summary>
    Private Sub dgComisionistas2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgComisionistas2.KeyUp
        If e.KeyCode = Keys.Enter Then
            Me.txtMontoBase2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Leaving the second grid commits the selected row to the slot. An empty grid means no code
    ''' matched, so the slot is cleared instead. Either way the grid is hidden.
    ''' </summary>
    Private Sub dgComisionistas2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgComisionistas2.Leave
        Dim intRow As Integer
        Dim itmCode As Integer

        If dgComisionistas2.RowCount > 0 Then
            If dgComisionistas2.SelectedCells.Count > 0 Then
                ' The row is taken from the selected cells rather than CurrentRow, which follows
                ' the selection made by the Enter handler or the user.
                intRow = dgComisionistas2.SelectedCells(1).RowIndex

                itmCode = dgComisionistas2.Rows(intRow).Cells("idComisionista").Value

                If intRow >= 0 Then
                    txtCodigoComisionista2.Text = dgComisionistas2.Rows(intRow).Cells("CodigoComisionista").Value
                    arrDatosComisionista2 = fnDatosComisionista2(itmCode)
                End If
            End If

        Else
            ' Clears indexes 0 through 10, which is eleven entries. The array must have at least
            ' that many elements.
            For i As Integer = 0 To 10 Step 1
                arrDatosComisionista2(i) = ""
            Next
            lblNombreComisionista2.Text = ""
            txtPorcentajeComision2.Text = "0"
            MessageBox.Show("Segundo Comisionista no existe.", DatosEmpresa.Nombre)
        End If

        dgComisionistas2.Visible = False

    End Sub

    ''' <summary>
    ''' Handles both the amount and the percentage boxes, so the commission is recalculated when
    ''' either one changes. For example, a base of 1000 at 5 gives a commission of 50, and the third
    ''' base becomes 1000 - 50 = 950.
    ''' </summary>
    Private Sub txtMontoBase2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMontoBase2.TextChanged, txtPorcentajeComision2.TextChanged
        If IsNumeric(txtPorcentajeComision2.Text) And txtMontoBase2.Text <> "0" And IsNumeric(txtMontoBase2.Text) Then
            ' The commission is stored as formatted currency text, so the next line converts that
            ' text back with CDbl before subtracting it.
            txtImporteComision2.Text = Format(CDbl(txtMontoBase2.Text) * (CDbl(txtPorcentajeComision2.Text) / 100), "c")
            ' The third commissionaire's base is what remains after the second commission, rounded
            ' to 2 decimals. When the inputs are not numeric, the else branch leaves this box
            ' unchanged.
            txtMontoBase3.Text = Math.Round(CDbl(txtMontoBase2.Text) - CDbl(txtImporteComision2.Text), 2)
        Else
            ' A base of exactly "0" or non-numeric input resets the commission to "0" instead of
            ' calculating it.
            txtImporteComision2.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Hides the second grid once the user moves on to the amount, so it does not cover the fields
    ''' below.
    ''' </summary>
    Private Sub txtMontoBase2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMontoBase2.Enter
        dgComisionistas2.Visible = False
    End Sub

    ''' <summary>
    ''' Clicking the balance label opens the same payments dialog as btnPagos and refreshes the
    ''' balance the same way afterwards.
    ''' </summary>
    Private Sub lblSaldo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSaldo.Click
        Dim pagos As New frmPagosComisiones(arrDatosComisionista(3), txtidFacturaComisionista.Text, txtImporteComision.Text)
        pagos.StartPosition = FormStartPosition.CenterScreen
        pagos.ShowDialog()
        lblSaldo.Text = Format(fnTotalComisionesPagadas, "c")
    End Sub

    ''' <summary>
    ''' Opens the second-commissionaire payments dialog with element 3 of that slot's array and the
    ''' second commission amount. It then refreshes lblSaldo2 from fnTotalComisionesPagadas2.
    ''' </summary>
    Private Sub lblSaldo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSaldo2.Click
        Dim pagos As New frmPagosComisiones2(arrDatosComisionista2(3), txtidFacturaComisionista.Text, txtImporteComision2.Text)
        pagos.StartPosition = FormStartPosition.CenterScreen
        pagos.ShowDialog()
        lblSaldo2.Text = Format(fnTotalComisionesPagadas2, "c")
    End Sub

    ''' <summary>
    ''' Search dialog for the third slot. It works like the second-slot search and stores the result
    ''' in arrDatosComisionista3.
    ''' </summary>
    Private Sub btnBuscarComisionista3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarComisionista3.Click

        Dim frm As New frmComisionista()
        frm.StartPosition = FormStartPosition.CenterScreen

        frm.txtCodigoComisionista.Text = txtCodigoComisionista3.Text

        frm.ShowDialog()

        txtCodigoComisionista3.Text = frm.txtCodigoComisionista.Text
        arrDatosComisionista3 = fnDatosComisionista3(frm.txtidComisionista.Text)
        dgComisionistas3.Visible = False
        Me.txtMontoBase3.Focus()
    End Sub


    ''' <summary>
    ''' Search dialog for the fourth slot, reading the chosen code and id back from the dialog after
    ''' it closes.
    ''' </summary>
    Private Sub btnBuscarComisionista4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarComisionista4.Click
        Dim frm As New frmComisionista()
        frm.StartPosition = FormStartPosition.CenterScreen

        frm.txtCodigoComisionista.Text = txtCodigoComisionista4.Text

        frm.ShowDialog()

        txtCodigoComisionista4.Text = frm.txtCodigoComisionista.Text
        arrDatosComisionista4 = fnDatosComisionista4(frm.txtidComisionista.Text)

        dgComisionistas4.Visible = False

        Me.txtMontoBase4.Focus()
    End Sub

    ''' <summary>
    ''' Search dialog for the fifth slot, reading the chosen code and id back from the dialog after
    ''' it closes.
    ''' </summary>
    Private Sub btnBuscarComisionista5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarComisionista5.Click
        Dim frm As New frmComisionista()
        frm.StartPosition = FormStartPosition.CenterScreen

        frm.txtCodigoComisionista.Text = txtCodigoComisionista5.Text

        frm.ShowDialog()

        txtCodigoComisionista5.Text = frm.txtCodigoComisionista.Text
        arrDatosComisionista5 = fnDatosComisionista5(frm.txtidComisionista.Text)

        dgComisionistas5.Visible = False

        Me.txtMontoBase5.Focus()
    End Sub

    ''' <summary>
    ''' Row click for the third grid. A failure while reading the row shows the third-commissionaire
    ''' prompt and leaves the slot as it was.
    ''' </summary>
    Private Sub dgComisionistas3_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgComisionistas3.CellContentClick

        Try
            Dim itmCode As Integer
            Dim intRow As Integer = e.RowIndex

            itmCode = sender.Rows(intRow).Cells("idComisionista").Value

            If intRow >= 0 Then
                txtCodigoComisionista3.Text = sender.Rows(intRow).Cells("CodigoComisionista").Value
                arrDatosComisionista3 = fnDatosComisionista3(itmCode)
            End If

        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione el tercer comisionista.", DatosEmpresa.Nombre)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Selects the first row and its second column on entry, so a later Leave has a selection to
    ''' commit.
    ''' </summary>
    Private Sub dgComisionistas3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgComisionistas3.Enter
        If dgComisionistas3.RowCount > 0 Then
            dgComisionistas3.Rows(0).Selected = True
            dgComisionistas3.CurrentCell = dgComisionistas3.Rows(0).Cells(1)
        End If
    End Sub

    ''' <summary>
    ''' Moves focus to the third base amount, which raises Leave and commits the selected row.
    ''' </summary>
    Private Sub dgComisionistas3_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgComisionistas3.KeyUp
        If e.KeyCode = Keys.Enter Then
            Me.txtMontoBase3.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Commits the third grid's selected row, or clears indexes 0 through 10 of the third slot and
    ''' warns when the grid has no rows. The grid is hidden in both cases.
    ''' </summary>
    Private Sub dgComisionistas3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgComisionistas3.Leave

        Dim intRow As Integer
        Dim itmCode As Integer

        If dgComisionistas3.RowCount > 0 Then
            If dgComisionistas3.SelectedCells.Count > 0 Then

                intRow = dgComisionistas3.SelectedCells(1).RowIndex

                itmCode = dgComisionistas3.Rows(intRow).Cells("idComisionista").Value

                If intRow >= 0 Then
                    txtCodigoComisionista3.Text = dgComisionistas3.Rows(intRow).Cells("CodigoComisionista").Value
                    arrDatosComisionista3 = fnDatosComisionista3(itmCode)
                End If
            End If

        Else
            For i As Integer = 0 To 10 Step 1
                arrDatosComisionista3(i) = ""
            Next
            lblNombreComisionista3.Text = ""
            txtPorcentajeComision3.Text = "0"
            MessageBox.Show("Tercer Comisionista no existe.", DatosEmpresa.Nombre)
        End If

        dgComisionistas3.Visible = False
    End Sub

    ''' <summary>
    ''' Row click for the fourth grid. A failure while reading the row shows the
    ''' fourth-commissionaire prompt and leaves the slot as it was.
    ''' </summary>
    Private Sub dgComisionistas4_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgComisionistas4.CellContentClick

        Try
            Dim itmCode As Integer
            Dim intRow As Integer = e.RowIndex

            itmCode = sender.Rows(intRow).Cells("idComisionista").Value

            If intRow >= 0 Then
                txtCodigoComisionista4.Text = sender.Rows(intRow).Cells("CodigoComisionista").Value
                arrDatosComisionista4 = fnDatosComisionista4(itmCode)
            End If

        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione el cuarto comisionista.", DatosEmpresa.Nombre)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Selects the first row and its second column on entry, so Leave always has a current row
    ''' while rows exist.
    ''' </summary>
    Private Sub dgComisionistas4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgComisionistas4.Enter
        If dgComisionistas4.RowCount > 0 Then
            dgComisionistas4.Rows(0).Selected = True
            dgComisionistas4.CurrentCell = dgComisionistas4.Rows(0).Cells(1)
        End If
    End Sub

    ''' <summary>
    ''' Moves focus to the fourth base amount, which raises Leave and commits the selected row.
    ''' </summary>
    Private Sub dgComisionistas4_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgComisionistas4.KeyUp
        If e.KeyCode = Keys.Enter Then
            Me.txtMontoBase4.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Commits the fourth grid's selected row, or clears indexes 0 through 10 of the fourth slot,
    ''' resets its name and percentage, and warns when the grid has no rows.
    ''' </summary>
    Private Sub dgComisionistas4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgComisionistas4.Leave
        Dim intRow As Integer
        Dim itmCode As Integer

        If dgComisionistas4.RowCount > 0 Then
            If dgComisionistas4.SelectedCells.Count > 0 Then

                intRow = dgComisionistas4.SelectedCells(1).RowIndex
                itmCode = dgComisionistas4.Rows(intRow).Cells("idComisionista").Value

                If intRow >= 0 Then
                    txtCodigoComisionista4.Text = dgComisionistas4.Rows(intRow).Cells("CodigoComisionista").Value
                    arrDatosComisionista4 = fnDatosComisionista4(itmCode)
                End If
            End If

        Else
            For i As Integer = 0 To 10 Step 1
                arrDatosComisionista4(i) = ""
            Next
            lblNombreComisionista4.Text = ""
            txtPorcentajeComision4.Text = "0"
            MessageBox.Show("Cuarto Comisionista no existe.", DatosEmpresa.Nombre)
        End If

        dgComisionistas4.Visible = False
    End Sub

#End Region
#End Region

End Class
