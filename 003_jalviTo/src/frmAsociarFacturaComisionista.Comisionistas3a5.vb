' Handles commissionist slots three to five of the invoice-commission form: choosing each one,
' working out its commission and opening its payments. Entering a slot's code box shows that
' slot's lookup grid and reruns its search on every keystroke. Pressing Enter in the box, or
' leaving the fifth grid, loads the commissionist's data into that slot's arrDatosComisionistaN
' array, which the payment dialogs read later. Base amounts cascade: the amount left after each
' commission becomes the next slot's base, so editing slot three recalculates slots four and five.
Imports ClassDatos.datos

Partial Public Class frmAsociarFacturaComisionista
    Inherits Telerik.WinControls.UI.ShapedForm

    Private Sub dgComisionistas5_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgComisionistas5.CellContentClick
        Dim iRowIndex, Codigo As Integer
        Try
            ' A header click gives RowIndex -1, so reading the row below throws before the range
            ' check and falls into the Catch, which shows the prompt.
            iRowIndex = e.RowIndex
            Codigo = sender.Rows(iRowIndex).Cells("idComisionista").Value
            If iRowIndex >= 0 Then
                txtCodigoComisionista5.Text = sender.Rows(iRowIndex).Cells("CodigoComisionista").Value
                arrDatosComisionista5 = fnDatosComisionista5(Codigo)
            End If
        Catch ex As Exception
            ShowErrorMessage("Seleccione el quinto comisionista.", DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgComisionistas5_Enter(sender As Object, e As EventArgs) Handles dgComisionistas5.Enter
        ' Starts with row 0 selected and column 1 as the current cell, so that Leave has a
        ' selected row to load even if the user never clicks.
        If dgComisionistas5.RowCount > 0 Then
            dgComisionistas5.Rows(0).Selected = True
            dgComisionistas5.CurrentCell = dgComisionistas5.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgComisionistas5_KeyUp(sender As Object, e As KeyEventArgs) Handles dgComisionistas5.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Moving focus away fires the Leave handler, which loads the highlighted commissionist
            ' and hides the grid.
            txtMontoBase5.Focus()
        End If
    End Sub

    Private Sub dgComisionistas5_Leave(sender As Object, e As EventArgs) Handles dgComisionistas5.Leave
        Dim iRowIndex, Codigo, i As Integer
        If dgComisionistas5.RowCount > 0 Then
            If dgComisionistas5.SelectedCells.Count > 0 Then
                ' Takes the row from the second selected cell, so the grid's selection must
                ' include at least two cells.
                iRowIndex = dgComisionistas5.SelectedCells(1).RowIndex
                Codigo = dgComisionistas5.Rows(iRowIndex).Cells("idComisionista").Value
                If iRowIndex >= 0 Then
                    txtCodigoComisionista5.Text = dgComisionistas5.Rows(iRowIndex).Cells("CodigoComisionista").Value
                    arrDatosComisionista5 = fnDatosComisionista5(Codigo)
                End If
            End If
        Else
            ' With an empty grid, array entries 0 through 10 of the fifth slot are cleared and the
            ' percentage is reset to "0", which makes txtMontoBase5_TextChanged set the commission
            ' to "0".
            For i = 0 To 10
                arrDatosComisionista5(i) = ""
            Next
            lblNombreComisionista5.Text = ""
            txtPorcentajeComision5.Text = "0"
            MessageBox.Show("Quinto Comisionista no existe.", DatosEmpresa.Nombre)
        End If
        ' The grid is hidden on every exit path, whether or not a row was loaded.
        dgComisionistas5.Visible = False
    End Sub

    Private Sub txtCodigoComisionista3_Enter(sender As Object, e As EventArgs) Handles txtCodigoComisionista3.Enter
        ' Only grids one and two are hidden here; grids four and five keep their current
        ' visibility.
        dgComisionistas.Visible = False
        dgComisionistas2.Visible = False
        dgComisionistas3.Visible = True
        BuscarComisionistas3()
    End Sub

    Private Sub txtCodigoComisionista3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodigoComisionista3.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            fnBuscarComisionista3(txtCodigoComisionista3.Text)
            ' The reload uses element 0 of the slot's array as its key, so the search just before
            ' it must leave the id there.
            arrDatosComisionista3 = fnDatosComisionista3(arrDatosComisionista3(0))
            txtMontoBase3.Focus()
        End If
    End Sub

    Private Sub txtCodigoComisionista3_TextChanged(sender As Object, e As EventArgs) Handles txtCodigoComisionista3.TextChanged
        ' Reruns the lookup on every keystroke so the visible grid follows the typed code.
        BuscarComisionistas3()
    End Sub

    Private Sub txtCodigoComisionista4_Enter(sender As Object, e As EventArgs) Handles txtCodigoComisionista4.Enter
        dgComisionistas.Visible = False
        dgComisionistas2.Visible = False
        dgComisionistas3.Visible = False
        dgComisionistas4.Visible = True
        BuscarComisionistas4()
    End Sub

    Private Sub txtCodigoComisionista4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodigoComisionista4.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            fnBuscarComisionista4(txtCodigoComisionista4.Text)
            arrDatosComisionista4 = fnDatosComisionista4(arrDatosComisionista4(0))
            txtMontoBase4.Focus()
        End If
    End Sub

    Private Sub txtCodigoComisionista4_TextChanged(sender As Object, e As EventArgs) Handles txtCodigoComisionista4.TextChanged
        BuscarComisionistas4()
    End Sub

    Private Sub txtCodigoComisionista5_Enter(sender As Object, e As EventArgs) Handles txtCodigoComisionista5.Enter
        dgComisionistas.Visible = False
        dgComisionistas2.Visible = False
        dgComisionistas3.Visible = False
        dgComisionistas4.Visible = False
        dgComisionistas5.Visible = True
        BuscarComisionistas5()
    End Sub

    Private Sub txtCodigoComisionista5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodigoComisionista5.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            fnBuscarComisionista5(txtCodigoComisionista5.Text)
            arrDatosComisionista5 = fnDatosComisionista5(arrDatosComisionista5(0))
            txtMontoBase5.Focus()
        End If
    End Sub

    Private Sub txtCodigoComisionista5_TextChanged(sender As Object, e As EventArgs) Handles txtCodigoComisionista5.TextChanged
        BuscarComisionistas5()
    End Sub

    Private Sub txtMontoBase3_TextChanged(sender As Object, e As EventArgs) Handles txtPorcentajeComision3.TextChanged, txtMontoBase3.TextChanged
        ' Handles edits to either the base or the percentage. Example: base 1000 and 10 percent
        ' give a commission of 100, shown in currency format, and slot four's base becomes
        ' Round(1000 - 100, 2) = 900.
        If IsNumeric(txtPorcentajeComision3.Text) And txtMontoBase3.Text <> "0" And IsNumeric(txtMontoBase3.Text) Then
            txtImporteComision3.Text = Format(CDbl(txtMontoBase3.Text) * (CDbl(txtPorcentajeComision3.Text) / 100), "c")
            ' The commission is read back from its currency-formatted text, so CDbl must parse
            ' that format in the current culture. Setting this text fires
            ' txtMontoBase4_TextChanged, which passes the chain on to slot five.
            txtMontoBase4.Text = Math.Round(CDbl(txtMontoBase3.Text) - CDbl(txtImporteComision3.Text), 2)
        Else
            ' When the input is invalid or the base is "0", only this commission resets; slot
            ' four's base keeps its last value.
            txtImporteComision3.Text = "0"
        End If
    End Sub

    Private Sub txtMontoBase4_TextChanged(sender As Object, e As EventArgs) Handles txtPorcentajeComision4.TextChanged, txtMontoBase4.TextChanged
        If IsNumeric(txtPorcentajeComision4.Text) And txtMontoBase4.Text <> "0" And IsNumeric(txtMontoBase4.Text) Then
            txtImporteComision4.Text = Format(CDbl(txtMontoBase4.Text) * (CDbl(txtPorcentajeComision4.Text) / 100), "c")
            txtMontoBase5.Text = Math.Round(CDbl(txtMontoBase4.Text) - CDbl(txtImporteComision4.Text), 2)
        Else
            txtImporteComision4.Text = "0"
        End If
    End Sub

    Private Sub txtMontoBase5_TextChanged(sender As Object, e As EventArgs) Handles txtPorcentajeComision5.TextChanged, txtMontoBase5.TextChanged
        If IsNumeric(txtPorcentajeComision5.Text) And txtMontoBase5.Text <> "0" And IsNumeric(txtMontoBase5.Text) Then
            ' Slot five ends the cascade, so no further base is set here.
            txtImporteComision5.Text = Format(CDbl(txtMontoBase5.Text) * (CDbl(txtPorcentajeComision5.Text) / 100), "c")
        Else
            txtImporteComision5.Text = "0"
        End If
    End Sub

    Private Sub lblSaldo3_Click(sender As Object, e As EventArgs) Handles lblSaldo3.Click
        ' Passes element 3 of the slot's data, the invoice id and the current commission text to
        ' the payments dialog.
        Dim winPagosComisiones As New frmPagosComisiones3(arrDatosComisionista3(3), txtidFacturaComisionista.Text, txtImporteComision3.Text)
        winPagosComisiones.StartPosition = FormStartPosition.CenterScreen
        winPagosComisiones.ShowDialog()
        ' ShowDialog blocks until the dialog closes, so the paid total shown here includes any
        ' payments made in it.
        lblSaldo3.Text = Format(fnTotalComisionesPagadas3(), "c")
    End Sub

    Private Sub lblSaldo4_Click(sender As Object, e As EventArgs) Handles lblSaldo4.Click
        Dim winPagosComisiones As New frmPagosComisiones4(arrDatosComisionista4(3), txtidFacturaComisionista.Text, txtImporteComision4.Text)
        winPagosComisiones.StartPosition = FormStartPosition.CenterScreen
        winPagosComisiones.ShowDialog()
        ' Refreshes after the modal dialog closes, the same as slot three.
        lblSaldo4.Text = Format(fnTotalComisionesPagadas4(), "c")
    End Sub

    Private Sub lblSaldo5_Click(sender As Object, e As EventArgs) Handles lblSaldo5.Click
        Dim winPagosComisiones As New frmPagosComisiones5(arrDatosComisionista5(3), txtidFacturaComisionista.Text, txtImporteComision5.Text)
        winPagosComisiones.StartPosition = FormStartPosition.CenterScreen
        winPagosComisiones.ShowDialog()
        ' Refreshes after the modal dialog closes, the same as slots three and four.
        lblSaldo5.Text = Format(fnTotalComisionesPagadas5(), "c")
    End Sub

End Class
