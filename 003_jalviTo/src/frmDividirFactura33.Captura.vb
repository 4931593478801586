' Captures the client, product, quantity and discount for a split invoice in this form. Pressing
' Enter in the client code box focuses the client grid, and Enter in a grid moves focus onward, so
' each grid's Leave handler loads the selected row's data into a shared array and hides the grid.
' The client's stored CFDI use, or the configured default, is then chosen unless the voucher type
' is "T" or "P". Discount amount and percentage are kept in step from quantity times price.
Imports System.Windows.Forms
Imports ClassDatos

Partial Public Class frmDividirFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Filled by fnDatosCliente; index 30 is read as the client's CFDI use code, and the empty-grid
    ''' path clears entries 0 to 31.
    ''' </summary>
    Public arrDatosCliente() As String
    Public arrDatosProducto() As String
    Public TipoComprobante33 As String

    ''' <summary>
    ''' Start info for the calculator program, launched on each click of the calculator button.
    ''' </summary>
    Private MyApp As New ProcessStartInfo("Calc")

    Friend WithEvents txtPorcentajeDescuento As System.Windows.Forms.TextBox
    Friend WithEvents txtDatosEnvio As System.Windows.Forms.TextBox
    Friend WithEvents txtPrecio As System.Windows.Forms.TextBox
    Friend WithEvents txtCantidad As System.Windows.Forms.TextBox
    Friend WithEvents txtIdentificador As System.Windows.Forms.TextBox
    Friend WithEvents lblNombreCliente As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtCodigoCliente As System.Windows.Forms.TextBox
    Public WithEvents cbFormaPago As System.Windows.Forms.ComboBox
    Public WithEvents cbMetodoPago As System.Windows.Forms.ComboBox
    Public WithEvents dgClientes As System.Windows.Forms.DataGridView
    Public WithEvents dgProductos As System.Windows.Forms.DataGridView
    Public WithEvents cbCondicionesPago As System.Windows.Forms.ComboBox
    Public WithEvents cbUsoCfdi As System.Windows.Forms.ComboBox
    Friend WithEvents txtImporteDescuento As System.Windows.Forms.TextBox

    Private Sub dgClientes_Leave(sender As Object, e As System.EventArgs) Handles dgClientes.Leave
        Dim fila As Integer
        Dim idCliente As Integer
        Dim j As Integer
        Try
            If dgClientes.RowCount > 0 Then
                If dgClientes.SelectedCells.Count > 0 Then
                    ' The row of the second selected cell decides which client is loaded.
                    fila = dgClientes.SelectedCells(1).RowIndex
                    idCliente = dgClientes.Rows(fila).Cells("idCliente").Value
                    If fila >= 0 Then
                        txtCodigoCliente.Text = dgClientes.Rows(fila).Cells("RFC").Value
                        arrDatosCliente = fnDatosCliente(idCliente)
                    End If
                End If
            Else
                For j = 0 To 31
                    arrDatosCliente(j) = ""
                Next
                lblNombreCliente.Text = ""
                MessageBox.Show("Cliente no existe", DatosEmpresa.Nombre)
                txtCodigoCliente.Focus()
            End If
        Catch ex As Exception
            ' Any exception while reading the grid shows this prompt, and the CFDI setup below
            ' still runs.
            datos.ShowErrorMessage("Seleccione Cliente", DatosEmpresa.Nombre)
        End Try

        ' The list of CFDI uses is refilled from the length of the client's RFC text before a
        ' value is selected in it.
        FillusoCFDi(cbUsoCfdi, txtCodigoCliente.Text.Length)
        If TipoComprobante33 = "T" Or TipoComprobante33 = "P" Then
            cbUsoCfdi.SelectedValue = "P01"   'PARA TRASLADOS Y PAGOS SIEMPRE DEBE SER CON USO P01
            cbFormaPago.SelectedValue = 0
            cbMetodoPago.SelectedValue = "0"
            cbCondicionesPago.SelectedValue = 0
        Else
            ' A stored value of "0" means the client has no CFDI use of its own, so the configured
            ' default is used instead.
            If arrDatosCliente(30).Trim <> "0" Then
                cbUsoCfdi.SelectedValue = arrDatosCliente(30)
            Else
                cbUsoCfdi.SelectedValue = ContaConfiguracion.idUsoCFDiDefault
            End If
        End If

        ' Hiding the grid runs on every leave, whether or not a client was loaded.
        dgClientes.Visible = False

    End Sub

    Private Sub dgClientes_KeyDown(sender As Object, e As KeyEventArgs) Handles dgClientes.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True 'PARA QUE YA NO HAGA EL CLICK (CUANDO PRECIONAS EL ENTER)
        End If
    End Sub

    Private Sub dgClientes_KeyUp(sender As Object, e As KeyEventArgs) Handles dgClientes.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Moving focus away fires dgClientes_Leave, which is what loads the selected client.
            txtDatosEnvio.Focus()
        End If
    End Sub

    Private Sub dgProductos_KeyDown(sender As Object, e As KeyEventArgs) Handles dgProductos.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True 'PARA QUE YA NO HAGA EL CLICK (CUANDO PRECIONAS EL ENTER)
        End If
    End Sub

    Private Sub dgProductos_KeyUp(sender As Object, e As KeyEventArgs) Handles dgProductos.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Moving focus away fires dgProductos_Leave, which loads the product before the
            ' quantity is typed.
            txtCantidad.Focus()
        End If
    End Sub

    Private Sub dgProductos_Leave(sender As Object, e As System.EventArgs) Handles dgProductos.Leave
        Dim fila As Integer
        Dim idProducto As Integer

        'PARA CAPTURAR EL PRODUCTO QUE SE SELECCIONO
        If dgProductos.RowCount > 0 Then
            If dgProductos.SelectedCells.Count > 0 Then
                fila = dgProductos.SelectedCells(1).RowIndex
                idProducto = dgProductos.Rows(fila).Cells("idProducto").Value
                If fila >= 0 Then
                    txtIdentificador.Text = dgProductos.Rows(fila).Cells("Identificador").Value
                    arrDatosProducto = fnDatosProducto(idProducto)
                End If
            End If
        End If

        dgProductos.Visible = False
    End Sub

    Private Sub txtCodigoCliente_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodigoCliente.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            dgClientes.Focus()
        End If
    End Sub


    Private Sub btnCalculadora_Click(sender As Object, e As EventArgs) Handles btnCalculadora.Click
        Process.Start(MyApp)
    End Sub


    Private Sub txtPorcentajeDescuento_Leave(sender As Object, e As EventArgs) Handles txtPorcentajeDescuento.Leave
        ' An empty percentage becomes "0.00" before SoloPorcientos checks it.
        If String.IsNullOrEmpty(sender.text) Then sender.text = "0.00"
        SoloPorcientos(sender)

    End Sub

    Private Sub txtCantidad_Leave(sender As Object, e As System.EventArgs) Handles txtCantidad.Leave
        If txtCantidad.Text <> "" Then
            ' A blank quantity becomes "0"; any other value is reformatted with the configured
            ' number of decimals.
            txtCantidad.Text = Format(CDbl(txtCantidad.Text), CantidadCerosParaFormatCantidad)
        Else
            txtCantidad.Text = "0"
        End If
    End Sub

    Private Sub txtImporteDescuento_TextChanged(sender As Object, e As EventArgs) Handles txtImporteDescuento.TextChanged

        If txtCantidad.Text <> "" And txtPrecio.Text <> "" Then
            If IsNumeric(txtImporteDescuento.Text) Then
                ' A zero amount is skipped, so resetting the box to "0" below does not recalculate
                ' again.
                If CDbl(txtImporteDescuento.Text) <> "0" Then
                    Dim ImporteGlobal As Double
                    Dim PorcentajeDesp As Double

                    ' The gross line amount the discount is measured against, e.g. quantity 2 at
                    ' price 50 gives 100.
                    ImporteGlobal = CDbl(txtCantidad.Text) * CDbl(txtPrecio.Text)

                    If txtImporteDescuento.Text > ImporteGlobal Then
                        datos.ShowErrorMessage("El descuento es mayor al importe.", DatosEmpresa.Nombre)
                        ' Both discount boxes are reset together so the percentage never outlives
                        ' a rejected amount.
                        txtImporteDescuento.Text = "0"
                        txtPorcentajeDescuento.Text = "0"
                    Else
                        ' Converts the amount into a percentage of the gross, e.g. 25 off 100
                        ' gives 25, rounded to six decimals.
                        PorcentajeDesp = txtImporteDescuento.Text * 100 / ImporteGlobal
                        txtPorcentajeDescuento.Text = Math.Round(PorcentajeDesp, 6)
                    End If

                End If
            End If
        End If
    End Sub

    Private Sub txtDescuento_Leave(sender As Object, e As System.EventArgs) Handles txtDescuento.Leave
        ' The discount box is passed through the same percentage check as the percentage box, but
        ' without the empty-to-"0.00" default.
        SoloPorcientos(sender)
    End Sub
End Class
