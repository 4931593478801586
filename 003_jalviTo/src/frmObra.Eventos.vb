' Keeps the record form's computed fields in step as text boxes change and opens child dialogs for
' the grid's selected row. The day and price handlers first turn empty boxes into "0" and parse
' them with the current culture, then write their results into labels and text boxes. Each button
' that needs a record requires exactly one selected row and reads its idObra from the row of
' SelectedCells(1). The invoicing and purchase buttons put that id in the shared
' ld_idObraDesdeObra field while their dialog is open, and clear it afterward. The viewer and
' expense buttons pass the id to the dialog's constructor instead.
Imports System.Globalization
Imports ClassDatos
Imports jalviTo.ModuleGenerales

Partial Public Class frmObra
    Inherits Telerik.WinControls.UI.ShapedForm

#Region " Variables Globales "
#End Region

#Region " Eventos "

    ''' <summary>
    ''' Shows contracted minus actual days. For example, 30 contracted and 35 actual gives -5, drawn
    ''' in red. Only edits to txtDiasReales trigger this handler.
    ''' </summary>
    Private Sub txtDiasReales_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtDiasReales.TextChanged
        Dim dias As Integer
        Dim diasReales As Integer
        ' Writing "0" into txtDiasReales raises this handler again. That nested call computes with
        ' 0, and then the outer call finishes the same way.
        If txtDiasContrato.Text = "" Then
            txtDiasContrato.Text = "0"
        End If
        If txtDiasReales.Text = "" Then
            txtDiasReales.Text = "0"
        End If
        ' Both day boxes must hold whole numbers, or the difference is not recalculated.
        If Not Integer.TryParse(txtDiasContrato.Text, NumberStyles.Any, CultureInfo.CurrentCulture, dias) OrElse Not Integer.TryParse(txtDiasReales.Text, NumberStyles.Any, CultureInfo.CurrentCulture, diasReales) Then Exit Sub
        ' The Integer is converted implicitly to label text, and CInt reads it back for the sign
        ' test.
        lblDiferenciaDias.Text = dias - diasReales
        If CInt(lblDiferenciaDias.Text) < 0 Then
            lblDiferenciaDias.ForeColor = Color.Red
        Else
            lblDiferenciaDias.ForeColor = Color.MidnightBlue
        End If
    End Sub

    ''' <summary>
    ''' Recomputes tax and total from subtotal, 5 al millar and amortization, but not while cargando
    ''' is True. With subtotal 1000, 5 al millar 5, amortization 95 and IVA 16, the base is 900, the
    ''' tax 144 and the total 1044.
    ''' </summary>
    Private Sub txtPrecioSubTotal_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtPrecioSubTotal.TextChanged, txtPrecio5alMillar.TextChanged, txtPrecioAmortizacion.TextChanged
        If cargando = False Then
            ' All three boxes are handled here, so filling one with "0" re-enters this handler.
            If txtPrecio5alMillar.Text = "" Then
                txtPrecio5alMillar.Text = "0"
            End If
            If txtPrecioSubTotal.Text = "" Then
                txtPrecioSubTotal.Text = "0"
            End If
            If txtPrecioAmortizacion.Text = "" Then
                txtPrecioAmortizacion.Text = "0"
            End If
            Dim precioIVA As Double = 0
            ' TryParse serves only as validation. precioIVA is overwritten and then recomputed on
            ' the next line with CDbl.
            If Not Double.TryParse(txtPrecioSubTotal.Text, NumberStyles.Any, CultureInfo.CurrentCulture, precioIVA) OrElse Not Double.TryParse(txtPrecio5alMillar.Text, NumberStyles.Any, CultureInfo.CurrentCulture, precioIVA) OrElse Not Double.TryParse(txtPrecioAmortizacion.Text, NumberStyles.Any, CultureInfo.CurrentCulture, precioIVA) Then Exit Sub
            precioIVA = (CDbl(txtPrecioSubTotal.Text) - CDbl(txtPrecio5alMillar.Text) - CDbl(txtPrecioAmortizacion.Text)) * (CDbl(DatosEmpresaImpuestos.IVA) / 100)
            txtPrecioIVA.Text = precioIVA
            ' The total reads the tax back from txtPrecioIVA.Text, so it uses the value as written
            ' to text.
            txtPrecioTotal.Text = CDbl(txtPrecioSubTotal.Text) - CDbl(txtPrecio5alMillar.Text) - CDbl(txtPrecioAmortizacion.Text) + CDbl(txtPrecioIVA.Text)
        End If
    End Sub

    Private Sub btnFacturar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFacturar.Click
        If dgObra.SelectedRows.Count <> 1 Then
            datos.ShowErrorMessage("Debe seleccionar una Obra.", DatosEmpresa.Nombre)
        Else
            ld_idObraDesdeObra = dgObra.Rows(dgObra.SelectedCells(1).RowIndex).Cells("idObra").Value
            Dim f As frmFactura33
            ' The row index is saved before the dialog so the same position can be reselected
            ' after Buscar rebinds the grid.
            Dim pos As Integer = dgObra.SelectedCells(1).RowIndex
            f = New frmFactura33
            f.StartPosition = FormStartPosition.CenterScreen

            f.ShowDialog()
            f.Dispose()
            f = Nothing

            GC.Collect()
            ' The search rebinds the grid, so the row is picked again after it.
            Buscar()
            dgObra.Rows(pos).Selected = True
            dgObra.CurrentCell = dgObra.Rows(pos).Cells(0)
            ' Refills the form's bound controls from the reselected row, using the hsFields
            ' mapping.
            datos.FillControlsOnSelectRow(Me.dgObra, hsFields, Me)
            dgObra.Select()
            ld_idObraDesdeObra = ""
        End If
    End Sub

    Private Sub btnCompras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompras.Click
        If dgObra.SelectedRows.Count <> 1 Then
            datos.ShowErrorMessage("Debe seleccionar una Obra.", DatosEmpresa.Nombre)
        Else
            ' Follows the same steps as invoicing: set the shared id, show the dialog modally,
            ' refresh, reselect and clear the id.
            ld_idObraDesdeObra = dgObra.Rows(dgObra.SelectedCells(1).RowIndex).Cells("idObra").Value
            Dim f As frmCompras
            Dim pos As Integer = dgObra.SelectedCells(1).RowIndex
            f = New frmCompras
            f.StartPosition = FormStartPosition.CenterScreen

            f.ShowDialog()
            f.Dispose()
            f = Nothing

            GC.Collect()
            ' The search rebinds the grid, so the row is picked again after it.
            Buscar()
            dgObra.Rows(pos).Selected = True
            dgObra.CurrentCell = dgObra.Rows(pos).Cells(0)
            datos.FillControlsOnSelectRow(Me.dgObra, hsFields, Me)
            dgObra.Select()
            ld_idObraDesdeObra = ""
        End If
    End Sub

    Private Sub btnVerFacturas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerFacturas.Click
        If dgObra.SelectedRows.Count <> 1 Then
            datos.ShowErrorMessage("Debe seleccionar una Obra.", DatosEmpresa.Nombre)
        Else
            ' The viewer gets the id through its constructor. The grid is not refreshed afterward.
            Dim f As New frmObraFacturas(CStr(dgObra.Rows(dgObra.SelectedCells(1).RowIndex).Cells("idObra").Value))
            f.StartPosition = FormStartPosition.CenterScreen

            f.ShowDialog()
            f = Nothing

            GC.Collect()
        End If
    End Sub

    Private Sub btnVerCompras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerCompras.Click
        If dgObra.SelectedRows.Count <> 1 Then
            datos.ShowErrorMessage("Debe seleccionar una Obra.", DatosEmpresa.Nombre)
        Else
            Dim f As New frmObraCompras(CStr(dgObra.Rows(dgObra.SelectedCells(1).RowIndex).Cells("idObra").Value))
            f.StartPosition = FormStartPosition.CenterScreen

            f.ShowDialog()
            f = Nothing

            GC.Collect()
        End If
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ' Exports the grid's contents through ExportToXML.
        ExportToXML(dgObra)
    End Sub

    Private Sub btnGastos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGastos.Click
        If dgObra.SelectedRows.Count <> 1 Then
            datos.ShowErrorMessage("Debe seleccionar una Obra.", DatosEmpresa.Nombre)
        Else
            ' Passes both the idObra and the idCliente of the selected row.
            Dim f As New frmObrasRegistroGastos(CStr(dgObra.Rows(dgObra.SelectedCells(1).RowIndex).Cells("idObra").Value), CStr(dgObra.Rows(dgObra.SelectedCells(1).RowIndex).Cells("idCliente").Value))
            f.StartPosition = FormStartPosition.CenterScreen

            f.ShowDialog()
            f.Dispose()
            f = Nothing

            GC.Collect()
        End If
    End Sub

#End Region


End Class
