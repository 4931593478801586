' Handles the invoice form's keyboard shortcuts and its client and product search boxes. Function
' keys F2 and F6 to F12 press the form's buttons. Ctrl combinations open helper dialogs that load
' data into the invoice, and Ctrl+X imports folios from the first sheet of an Excel file as detail
' rows. Client search builds an SQL query from the code box text and binds the result to
' dgClientes, and picking a row fills the client data and salesperson. The client and product box
' handlers return early while Buscando is True, and product search waits for a configured minimum
' length.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports ClassDatos.datos
Partial Public Class frmFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' These buttons are declared WithEvents so the shortcuts below can press them with
    ''' PerformClick. btnBuscar also shows the wait cursor during client search.
    ''' </summary>
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    ''' <summary>
    ''' The drop-down result grid for client search. The text box handlers show or hide it, and
    ''' BuscarClientes fills it.
    ''' </summary>
    Public WithEvents dgClientes As System.Windows.Forms.DataGridView
    Public WithEvents dgProductos As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' KeyData holds the key together with its modifiers, so each Case matches one exact
    ''' combination. For example, Ctrl+X matches but Ctrl+Shift+X does not. Shortcuts act on KeyUp,
    ''' after the key is released.
    ''' </summary>
    Private Sub frmFactura_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyData

            Case Keys.F2
                btnBuscar.PerformClick()
            ' F3, F4 and F5 are caught here but do nothing.
            Case Keys.F3

            Case Keys.F4

            Case Keys.F5

            Case Keys.F6
                btnCerrar.PerformClick()
            Case Keys.F7
                btnLimpiar.PerformClick()
            Case Keys.F8
                btnTimbrar.PerformClick()
            Case Keys.F9
                btnImprimir.PerformClick()
            Case Keys.F10
                btnMail.PerformClick()
            Case Keys.F11
                btnEliminar.PerformClick()
            Case Keys.F12
                btnGuardar.PerformClick()

            ' Imports an Excel sheet of folios as invoice detail rows. Cancelling the dialog
            ' leaves archivoImportar empty and ends the handler.
            Case Keys.Control Or Keys.X
                Dim archivoImportar As String = ""
                Dim fd As New OpenFileDialog
                With fd
                    .Title = "Seleccionar archivos"
                    .Filter = "Archivos Excel(*.xls;*.xlsx)|*.xls;*xlsx|Todos los archivos(*.*)|*.*"
                    .Multiselect = False
                    .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
                    If .ShowDialog() = DialogResult.OK Then
                        archivoImportar = .FileName
                    End If
                End With
                If archivoImportar = "" Then Exit Sub

                ' Product data is loaded once and reused for every imported row. Its elements fill
                ' the product columns of each detail row, and element 0 is also passed to
                ' fnFolioFacturado.
                arrDatosProducto = fnDatosProducto("VENTAS")

                Dim nomHoja As String
                ' The sheet name is passed to LeerHojaExcel so that only this sheet is read.
                nomHoja = ObtenerNombrePrimeraHoja(archivoImportar)

                Try
                    ' The first sheet row gives the column names. The sheet therefore needs
                    ' headers Folio, Total, Facturado and IVA, and a missing one throws on lookup
                    ' and lands in the Catch.
                            Using ds As New DataSet
                                    Using dt As New DataTable

                                        'Read the first sheet of the chosen file into the DataSet
                                        LeerHojaExcel(archivoImportar, nomHoja, ds)
                                        Dim Folio As String
                                        Dim total As Double
                                        Dim facturado As String
                                        Dim iva As Integer
                                        For Each Row As DataRow In ds.Tables(0).Rows
                                            Folio = ""
                                            If Not IsDBNull(Row.Item("Folio")) Then
                                                Folio = CStr(Row.Item("Folio"))
                                            End If

                                            ' A row with no folio ends the whole import, and later
                                            ' rows are not read. Leaving through Exit Sub still
                                            ' disposes the Using objects.
                                            If Folio = "" Then
                                                Exit Sub
                                            End If

                                            ' Format rounds the total to two decimals as text,
                                            ' which is converted back to Double. A null or
                                            ' non-numeric Total throws and ends the import through
                                            ' the Catch.
                                            total = Format(CDbl(Row("Total")), "0.00")

                                            ' A missing Facturado counts as "0" and a missing IVA
                                            ' counts as 0.
                                            facturado = "0"
                                            If Not IsDBNull(Row.Item("Facturado")) Then
                                                facturado = CStr(Row.Item("Facturado"))
                                            End If
                                            iva = 0
                                            If Not IsDBNull(Row.Item("IVA")) Then
                                                iva = CInt(Row.Item("IVA"))
                                            End If


                                            ' A row is added only when Facturado is "0",
                                            ' fnFolioFacturado returns False for the folio and the
                                            ' total is positive. Other rows are skipped and the
                                            ' loop goes on.
                                            If facturado = "0" And (fnFolioFacturado(Folio, arrDatosProducto(0)) = False) And total > 0 Then
                                                'LIMPIAR VARIABLES

                                                Dim impTraslado, impRetencion As Decimal
                                                Dim porcentajeDescuento As Decimal = 0
                                                Dim factor As Decimal = 1
                                                Dim trasladoIeps As Decimal = 0
                                                Dim trasladoIva As Decimal = 0
                                                Dim RetencionIva, RetencionIsr, RetencionIeps As Decimal

                                                ' An IVA of 1 applies a 0.16 transfer rate, and any
                                                ' other value leaves the row untaxed. For imported
                                                ' rows the discount is fixed at 0, factor at 1 and
                                                ' every retention at 0.
                                                If iva = 1 Then trasladoIva = Math.Round(0.16, 6)
                                                RetencionIva = 0 : RetencionIsr = 0 : RetencionIeps = 0

                                                impTraslado = Math.Round((trasladoIeps + trasladoIva), 6)
                                                impRetencion = Math.Round((RetencionIva + RetencionIsr + RetencionIeps), 6)

                                                Dim Total1 As Decimal = CDec(Math.Round(total, 2))
                                                Dim Unitario1 As Decimal = Math.Round((Total1 - (Total1 * porcentajeDescuento)), 2)
                                                ' The sheet total includes tax, so the base comes
                                                ' from dividing by 1 + transfers − retentions.
                                                ' Example: a total of 116 with IVA 1 gives divisor
                                                ' 1.16, importe2 100, subtotalDes 100.00 and
                                                ' Unitario 100. With IVA 0 the divisor is 1 and all
                                                ' three equal the total.
                                                Dim importe2 As Decimal = Math.Round((Total1 / (1 + impTraslado - impRetencion + (trasladoIva * trasladoIeps))), 6)
                                                Dim importeDes As Decimal = Math.Round((factor * Total1), 6)
                                                Dim unitarioDes As Decimal = Math.Round((factor * Unitario1), 6)
                                                Dim subtotalDes As Decimal = Math.Round((importeDes / (1 + impTraslado - impRetencion + (trasladoIva * trasladoIeps))), 2)
                                                Dim Unitario As Decimal = unitarioDes / (1 + impTraslado - impRetencion + (trasladoIva * trasladoIeps))
                                                Dim trasladoIeps1 As Decimal = Unitario * trasladoIeps
                                                ' Tax amounts are taken from the pre-tax unit. In
                                                ' the 116 example, trasladoIva1 is 100 × 0.16 = 16,
                                                ' and the IEPS and retention amounts are 0.
                                                Dim trasladoIva1 As Decimal = (Unitario * trasladoIva) + (trasladoIeps1 * trasladoIva)
                                                Dim retencionIva1 As Decimal = Unitario * RetencionIva
                                                Dim retencionIsr1 As Decimal = Unitario * RetencionIsr
                                                Dim retencionIeps1 As Decimal = Unitario * RetencionIeps
                                                Dim descuento As Decimal = subtotalDes - Unitario
                                                ' With no discount, any difference left by rounding
                                                ' is dropped, so the row shows a discount of 0.
                                                If porcentajeDescuento = 0 Then descuento = 0
                                                ' Rebuilds the gross unit from two-decimal parts:
                                                ' 100 + 16 + 0 − 0 − 0 − 0 = 116, which matches the
                                                ' sheet total.
                                                unitarioDes = Math.Round(Unitario, 2) + Math.Round(trasladoIva1, 2) + Math.Round(trasladoIeps1, 2) - Math.Round(retencionIva1, 2) - Math.Round(retencionIsr1, 2) - Math.Round(retencionIeps1, 2)

                                                With dgDetalle.Rows
                                                    ' The order of values must follow the column order
                                                    ' of dgDetalle. The blank strings and zeros fill the
                                                    ' columns that the import leaves empty.
                                                    .Add(arrDatosProducto(0),
                                                     Folio,
                                                     arrDatosProducto(12),
                                                     arrDatosProducto(3),
                                                     factor,
                                                     importe2,
                                                     Total1,
                                                     porcentajeDescuento,
                                                     Math.Round(descuento, 2, MidpointRounding.AwayFromZero),
                                                     Math.Round(trasladoIeps1, 2),
                                                     Math.Round(subtotalDes, 2),
                                                     Math.Round(Unitario, 2),
                                                     Math.Round(trasladoIva1, 2),
                                                     Math.Round(unitarioDes, 2),
                                                     arrDatosProducto(7),
                                                     Math.Round(retencionIva1, 2),
                                                     Math.Round(retencionIsr1, 2),
                                                     Math.Round(retencionIeps1, 2), "0", "", "", "", "", "", "", "", "", "", "", 0, "", "", trasladoIeps, txtDescripcionImpuestoLocal.Text, arrDatosProducto(24), trasladoIva, RetencionIva, RetencionIsr, arrDatosProducto(26), arrDatosProducto(20), "", "",
                                                     "1", "", "", "0", "", arrDatosProducto(28))
                                                    ' Totals are recalculated after each added row, so
                                                    ' they stay current even when a later row ends the
                                                    ' import.
                                                    ActualizaTotal()
                                                End With

                                            End If

                                        Next

                                    End Using

                            End Using
                Catch ex As Exception
                    ' Any failure while reading or converting rows stops the import at that row,
                    ' and rows already added stay in dgDetalle.
                    MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                End Try

                ' Forces a garbage collection when the loop finishes or fails. The Exit Sub on an
                ' empty folio skips it.
                GC.Collect()


            ' Ctrl+T, Ctrl+N and Ctrl+D clear the invoice with LimpiaTodo, open a modal conversion
            ' dialog and dispose it when it closes.
            Case Keys.Control Or Keys.T
                LimpiaTodo()
                Dim frmTV As New frmConvertirVariasCotizaciones33
                frmTV.StartPosition = FormStartPosition.CenterScreen
                frmTV.ShowDialog()
                frmTV.Dispose()
                frmTV = Nothing
                GC.Collect()

            Case Keys.Control Or Keys.N
                LimpiaTodo()
                Dim frmNV As New frmConvertirVariasNotaVenta33
                frmNV.StartPosition = FormStartPosition.CenterScreen
                frmNV.ShowDialog()
                frmNV.Dispose()
                frmNV = Nothing
                GC.Collect()

            Case Keys.Control Or Keys.G
                ' Global invoices are blocked when esGas is set. Otherwise the dialog runs first.
                ' The form is then set to a FACTURA for the fixed RFC with PUE, P01 and "0"
                ' payment terms and form, and esFacturaGlobal is set to 1.
                If Not esGas Then
                    LimpiaTodo()
                    'convertir a factura global
                    Dim frmfg As New frmConvertirFacturaGlobal33
                    frmfg.StartPosition = FormStartPosition.CenterScreen
                    frmfg.ShowDialog()
                    frmfg.Dispose()
                    frmfg = Nothing
                    GC.Collect()
                    ActualizaTotal()
                    cbTipoDocumento.SelectedIndex = cbTipoDocumento.FindStringExact("FACTURA")
                    SalirDelTipoDocumento()
                    fnBuscarClientePublicoGeneral("XAXX010101000")

                    ' Reloads the client from the id in arrDatosCliente(0) and shows its element 4
                    ' in the code box. Setting that text raises TextChanged, which shows
                    ' dgClientes and searches unless Buscando is True, so the grid is hidden again
                    ' below.
                    arrDatosCliente = fnDatosCliente(arrDatosCliente(0))
                    txtCodigoCliente.Text = arrDatosCliente(4)
                    cbMetodoPago.SelectedValue = "PUE"
                    cbUsoCfdi.SelectedValue = "P01"
                    cbCondicionesPago.SelectedValue = "0"
                    cbFormaPago.SelectedValue = "0"
                    esFacturaGlobal = 1

                    dgClientes.Visible = False
                    cbFormaPago.Focus()
                Else
                    ShowMessage("Esta funcionalidad no aplica para Gasolinerias", DatosEmpresa.Nombre)
                    Exit Sub
                End If

            ' The comparison inside binds first. When ModuloRestaurante is "1" it gives True,
            ' which has every bit set, so the Case value stays Ctrl+R. Otherwise it gives 0 and
            ' Ctrl+R matches no case.
            Case (Keys.Control Or Keys.R) And ContaConfiguracion.ModuloRestaurante = "1"
                LimpiaTodo()
                Dim frmfCA As New frmConvertirFacturaConsumoAlimentos
                frmfCA.StartPosition = FormStartPosition.CenterScreen
                frmfCA.ShowDialog()
                frmfCA.Dispose()
                frmfCA = Nothing
                GC.Collect()
                ActualizaTotal()

            Case Keys.Control Or Keys.D
                LimpiaTodo()
                Dim frmTap As New frmConvertirVariosPedidosCliente33
                frmTap.StartPosition = FormStartPosition.CenterScreen
                frmTap.ShowDialog()
                frmTap.Dispose()
                frmTap = Nothing
                GC.Collect()

            Case Keys.Control Or Keys.F
                LimpiaTodo()
                Dim frmTf As New frmPreCargarFactura33
                frmTf.StartPosition = FormStartPosition.CenterScreen
                frmTf.ShowDialog()
                ' Ctrl+G, Ctrl+R and Ctrl+F call ActualizaTotal after their dialog closes, while
                ' Ctrl+T, Ctrl+N and Ctrl+D do not.
                ActualizaTotal()
                frmTf = Nothing
                GC.Collect()

            Case Keys.Control Or Keys.I
                If txtidFactura.Text = "" Then
                    ShowErrorMessage("Debe seleccionar una factura", DatosEmpresa.Nombre)
                    Exit Sub
                End If
                Dim frmTB As New frmCambiarFormatoImpresion(txtidFactura.Text)
                frmTB.StartPosition = FormStartPosition.CenterScreen
                frmTB.ShowDialog()
                frmTB.Dispose()
                frmTB = Nothing
                GC.Collect()

            Case Keys.Control Or Keys.Alt Or Keys.V
                If txtidFactura.Text = "" Then
                    ShowErrorMessage("Debe seleccionar una factura", DatosEmpresa.Nombre)
                    Exit Sub
                End If
                ' The dialog receives the invoice id, the current salesperson from cbComisionista
                ' and idUsuario.
                Dim frmTB As New frmCambiarVendedor(txtidFactura.Text, cbComisionista.SelectedValue, idUsuario)
                frmTB.StartPosition = FormStartPosition.CenterScreen
                frmTB.ShowDialog()
                frmTB.Dispose()
                frmTB = Nothing
                GC.Collect()

        End Select
    End Sub

    ''' <summary>
    ''' The grid is hidden first, so it stays hidden when Buscando is True or the box is empty.
    ''' Otherwise, entering the box runs the search again for the text already there.
    ''' </summary>
    Private Sub txtCodigoCliente_Enter(sender As Object, e As System.EventArgs) Handles txtCodigoCliente.Enter
        dgClientes.Visible = False
        If Buscando Then Exit Sub
        If txtCodigoCliente.Text.Length > 0 Then
            dgClientes.Visible = True
            BuscarClientes()
        Else
            dgClientes.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Runs the client search and binds the result to dgClientes. Only clients of the current
    ''' company whose Estatus is 'A' or null are listed. With text in the box, a client must also
    ''' match it as a substring in RFC or CodigoCliente, or meet the name filter. Results are
    ''' ordered by name.
    ''' </summary>
    Private Sub BuscarClientes()
        Dim Cnn As New SqlConnection(StringConection)
        Dim sSQL As System.Text.StringBuilder
        Try
            btnBuscar.Cursor = Cursors.WaitCursor
            sSQL = New System.Text.StringBuilder
            sSQL.Append("SELECT idCliente,RFC,isnull(CodigoCliente,'') as Codigo,C.Nombre,Calle,Colonia,Municipio, ")
            sSQL.Append("isnull(C.idComisionista,0) as idComisionista, isNull(CM.Nombre,'') as Vendedor, isNull(C.Referencia,'') as Referencia  ")
            sSQL.Append("FROM Cliente C ")
            sSQL.Append("LEFT OUTER JOIN  Comisionista CM On C.idComisionista= CM.idComisionista ")
            sSQL.Append(" Where isNull(C.Estatus,'A') = 'A' and  C.idEmpresa =")
            sSQL.Append(DatosEmpresa.idEmpresa)
            If txtCodigoCliente.Text.Trim.Length > 0 Then
                sSQL.Append(" and (RFC like '%")
                ' Single quotes are doubled so the typed text stays inside the SQL string literal.
                ' For example, a'b becomes a''b.
                sSQL.Append(txtCodigoCliente.Text.Trim.Replace("'", "''")).Append("%' ")
                Dim FiltroNombre As String = ""
                FiltroNombre = fnDameFiltroBusquedaNombreCliente(txtCodigoCliente.Text.Trim)
                ' The name filter is inserted as SQL text between the OR clauses, so
                ' fnDameFiltroBusquedaNombreCliente has to return a complete condition.
                sSQL.Append(" OR " & FiltroNombre)
                sSQL.Append(" Or  C.CodigoCliente like '%")
                sSQL.Append(txtCodigoCliente.Text.Trim.Replace("'", "''")).Append("%') ")
            End If
            sSQL.Append(" ORDER BY C.Nombre")
            dgClientes.DataSource = LoadDataSet(sSQL.ToString, Cnn)
            ' These column names come from the query's columns and aliases. CM.Nombre is aliased
            ' Vendedor, so Nombre means the client name only. Renaming a query column makes these
            ' lookups throw, which ends in the Catch.
            dgClientes.Columns("idCliente").Visible = False
            dgClientes.Columns("idComisionista").Visible = False
            dgClientes.Columns("RFC").Width = 100
            dgClientes.Columns("Nombre").Width = 200
            dgClientes.Columns("Calle").Width = 100
            dgClientes.Columns("Colonia").Width = 100
            dgClientes.Columns("Municipio").Width = 100
            ' Clears the selection so that no row starts out selected.
            dgClientes.ClearSelection()
            sSQL = Nothing
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            ' Runs on success and on error, restoring the button cursor and disposing the
            ' connection.
            btnBuscar.Cursor = Cursors.Hand
            If Not Cnn Is Nothing Then Cnn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Each change that leaves text in the box runs the full query again and sets HuboCambios.
    ''' Clearing the box only hides the grid.
    ''' </summary>
    Private Sub txtCodigoCliente_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtCodigoCliente.TextChanged
        If Buscando Then Exit Sub
        If txtCodigoCliente.Text.Length > 0 Then
            dgClientes.Visible = True
            BuscarClientes()
            HuboCambios = True
        Else
            dgClientes.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' e.RowIndex is -1 for header cells, which are ignored. Any error while reading the row shows
    ''' a prompt to select a client instead of the exception text.
    ''' </summary>
    Private Sub dgClientes_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgClientes.CellContentClick
        Dim Id, fila As Integer
        fila = e.RowIndex
        If fila >= 0 Then
            Try
                Id = sender.Rows(fila).Cells("idCliente").Value
                If fila >= 0 Then
                    cbComisionista.SelectedValue = dgClientes.Rows(fila).Cells("idComisionista").Value
                    ' Writing the RFC into the box raises TextChanged, which searches again with
                    ' that RFC unless Buscando is True.
                    txtCodigoCliente.Text = sender.Rows(fila).Cells("RFC").Value
                    arrDatosCliente = fnDatosCliente(Id)
                End If
                ' Focus moves to the CFDI use field once the client is set.
                cbUsoCfdi.Focus()
            Catch ex As Exception
                ShowErrorMessage("Seleccione el cliente.", DatosEmpresa.Nombre)
            End Try
        End If
    End Sub

    Private Sub txtDatosEnvio_Enter(sender As Object, e As System.EventArgs) Handles txtDatosEnvio.Enter
        ' Entering the shipping data box hides the client result grid.
        dgClientes.Visible = False
    End Sub

    Private Sub txtIdentificador_TextChanged(sender As Object, e As System.EventArgs) Handles txtIdentificador.TextChanged
        If Buscando Then Exit Sub
        ' The search starts only when the text is longer than CantidadCaracteresBusqueda. For
        ' example, with a setting of 3, four characters are needed. The setting is converted with
        ' CInt on every change.
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgProductos.Visible = True
            BuscarProductos()
            HuboCambios = True
        Else
            dgProductos.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Uses the same length rule as TextChanged but does not set HuboCambios, and it also hides the
    ''' client grid.
    ''' </summary>
    Private Sub txtIdentificador_Enter(sender As Object, e As System.EventArgs) Handles txtIdentificador.Enter
        dgClientes.Visible = False
        If Buscando Then Exit Sub
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgProductos.Visible = True
            BuscarProductos()
        Else
            dgProductos.Visible = False
        End If
    End Sub


End Class
