' Handles the sale ticket's detail grid and its save button for the point-of-sale form. A cell
' click in the grid does one of two things. It can delete lines, and deleting a package header
' also deletes the component rows under it, then recomputes the total. It can also open the
' series, lots or sizes dialog for that row. Saving checks prices, header selections, client and
' RFC, recomputes the total, opens the return search for an "egreso" voucher, then calls
' GuardarFactura, shows the last change, deletes the pending ticket, optionally invoices and
' clears the form through btnLimpiar. The lot and size helpers turn semicolon-encoded strings from
' hidden grid columns into UPDATE statements whose sign the caller chooses.
Imports ClassDatos.datos
Imports System.Data.OleDb
Imports System.Text.RegularExpressions
Imports System.Security.Cryptography
Imports System.Web
Imports System.Data.SqlClient
Imports ThoughtWorks.QRCode.Codec
Imports System.Net.Mail
Imports Telerik.WinControls
Imports Telerik.WinControls.Data
Imports Telerik.WinControls.UI
Partial Public Class frmPuntodeVenta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reset to 0 on each save, just before the return-search dialog, which receives this form, may
    ''' open.
    ''' </summary>
    Public vidDevolucion As Integer
    ''' <summary>
    ''' Element 0 must be non-empty or the save stops at the client check.
    ''' </summary>
    Public arrDatosCliente As String()
    ''' <summary>
    ''' Filled from fnGetTipoComprobante on each save; the value "egreso" triggers the return
    ''' search.
    ''' </summary>
    Public TipoComprobante As String

    ''' <summary>
    ''' Shows the change from the last payment of the saved ticket, formatted as currency.
    ''' </summary>
    Friend WithEvents txtUltimoCambioEntregado As System.Windows.Forms.TextBox
    Friend WithEvents chkFacturar As System.Windows.Forms.CheckBox

    Friend WithEvents clidProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clidProductoLotes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clidProductoTallas As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' In this code a value above 0 marks a package header and -1 marks a component row; components
    ''' follow their header directly.
    ''' </summary>
    Friend WithEvents clesPaquete As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eliminar As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clBtnLotes As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clBtnTallas As System.Windows.Forms.DataGridViewButtonColumn

    Private Sub dgDetalle_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        ' A disabled save button means the ticket is already saved, so every grid click is
        ' rejected before the column is checked.
        If btnGuardar.Enabled = False Then
            ShowErrorMessage("Este ticket ya está guardado, no se puede modificar.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If dgDetalle.Columns(e.ColumnIndex).Name = "Eliminar" Then
            If e.RowIndex >= 0 Then
                ' Se agrega esta validacion para que en el caso de un paquete se nos eliminen todos sus items
                Dim intRows As Integer = e.RowIndex
                Dim intIDPaquete As Integer = sender.Rows(intRows).Cells("clesPaquete").Value
                ' A component row can be deleted on its own only when EliminaPartePaquete is not
                ' "0".
                If intIDPaquete = "-1" And ContaConfiguracion.EliminaPartePaquete = "0" Then
                    ShowErrorMessage("Este producto pertenece a un paquete. Elimine el paquete.", DatosEmpresa.Nombre)
                    Exit Sub
                End If
                If intIDPaquete > 0 Then
                    Dim op As Boolean = MessageBox.Show("Este producto es un paquete. Se eliminará todo el contenido del paquete. ¿Seguro desea continuar?", "Nuevo documento", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes
                    If op = True Then
                        dgDetalle.Rows(intRows).Selected = True
                        ' Selects the header row plus the consecutive -1 rows below it, stopping
                        ' at the first other row; with the header at row 3, rows 4 and 5 at -1 and
                        ' row 6 at 0, rows 3 to 5 are selected.
                        For intItems As Integer = intRows + 1 To dgDetalle.Rows.Count - 1
                            If sender.Rows(intItems).Cells("clesPaquete").Value = "-1" Then
                                dgDetalle.Rows(intItems).Selected = True
                            Else
                                Exit For
                            End If
                        Next

                        'Eliminamos todos
                        For Each row As DataGridViewRow In dgDetalle.SelectedRows


                            ' Pending-ticket storage is updated only when the company RFC differs
                            ' from this fixed value; the same test guards the single-row delete
                            ' and the pending-ticket delete after saving.
                            If DatosEmpresa.RFC <> "AAA010101AAA" Then
                                Dim intRowIndex As Integer = row.Index
                                EliminaTicketPendienteDetalle(sender.Rows(intRowIndex).Cells("clidProducto").Value)
                            End If


                            dgDetalle.Rows.Remove(row)
                        Next

                        ' The total is recomputed once after all selected rows are gone, then the
                        ' handler returns without checking the other columns.
                        ActualizaTotal()
                        Exit Sub
                    Else
                        Exit Sub
                    End If
                Else
                    If e.RowIndex >= 0 Then
                        If DatosEmpresa.RFC <> "AAA010101AAA" Then
                            Call EliminaTicketPendienteDetalle(sender.Rows(e.RowIndex).Cells("clidProducto").Value)
                        End If
                    End If

                    ' Ordinary rows, and component rows when allowed, are removed alone.
                    dgDetalle.Rows.RemoveAt(e.RowIndex)
                    ActualizaTotal()
                End If
            End If
            txtIdentificador.Focus()
        End If

        ' The series, lots and sizes dialogs each receive this form, the product id, quantity, row
        ' index and the row's current encoded string, and are disposed once their modal display
        ' ends.
        If dgDetalle.Columns(e.ColumnIndex).Name = "clBtnSeries" Then
            If e.RowIndex >= 0 Then
                Dim frm As New frmPuntodeVenta
                frm = Me
                Dim intRow As Integer = e.RowIndex
                Dim idProducto As String = sender.Rows(intRow).Cells("clidProducto").Value
                Dim cantidad As String = sender.Rows(intRow).Cells("clCantidad").Value
                Dim idProductoSeries As String = sender.Rows(intRow).Cells("clidProductoSeries").Value

                Dim frmSerie As New frmPuntoVentaDetalleSerie(frm, idProducto, cantidad, intRow, idProductoSeries)
                With frmSerie
                    .StartPosition = FormStartPosition.CenterScreen
                    .ShowDialog()
                    .Dispose()
                End With
                frmSerie = Nothing
                frm = Nothing
                txtIdentificador.Focus()
            End If
        End If

        If dgDetalle.Columns(e.ColumnIndex).Name = "clBtnLotes" Then
            If e.RowIndex >= 0 Then
                Dim frm As New frmPuntodeVenta
                frm = Me
                Dim intRows As Integer = e.RowIndex
                Dim idProducto As String = sender.Rows(intRows).Cells("clidProducto").Value
                Dim cantidad As String = sender.Rows(intRows).Cells("clCantidad").Value
                Dim idProductoLotes As String = sender.Rows(intRows).Cells("clidProductoLotes").Value

                Dim frmLote As New frmPuntoVentaDetalleLote(frm, idProducto, cantidad, intRows, idProductoLotes)
                With frmLote
                    .StartPosition = FormStartPosition.CenterScreen
                    .ShowDialog()
                    .Dispose()
                End With
                frmLote = Nothing
                frm = Nothing
                txtIdentificador.Focus()
            End If
        End If

        If dgDetalle.Columns(e.ColumnIndex).Name = "clBtnTallas" Then
            If e.RowIndex >= 0 Then
                Dim frm As New frmPuntodeVenta
                frm = Me
                Dim intRows As Integer = e.RowIndex
                Dim idProducto As String = sender.Rows(intRows).Cells("clidProducto").Value
                Dim cantidad As String = sender.Rows(intRows).Cells("clCantidad").Value
                Dim idProductoTallas As String = sender.Rows(intRows).Cells("clidProductoTallas").Value

                Dim frmTalla As New frmPuntoVentaDetalleTalla(frm, idProducto, cantidad, intRows, idProductoTallas)
                With frmTalla
                    .StartPosition = FormStartPosition.CenterScreen
                    .ShowDialog()
                    .Dispose()
                End With

                frmTalla = Nothing
                frm = Nothing
                txtIdentificador.Focus()
            End If
        End If
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        ' Cleared before any validation runs.
        PagoCorrecto = False
        ' When VentaPrecioCeros is "0", any row whose clPrecioFinal is 0 blocks the save.
        If ContaConfiguracion.VentaPrecioCeros = "0" Then
            For x = 0 To dgDetalle.Rows.Count - 1
                Dim Preciot As Double = dgDetalle.Rows(x).Cells("clPrecioFinal").Value
                If Preciot = 0 Then
                    ShowErrorMessage("No se permite venta de productos con precio en ceros", DatosEmpresa.Nombre)
                    Exit Sub
                End If
            Next
        End If

        If cbTipoDocumento.SelectedValue = 0 Then
            MessageBox.Show("Debe seleccionar el tipo de documento.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbTipoDocumento.Focus()
            Exit Sub
        End If
        If cbFormaPago.SelectedValue = 0 Then
            MessageBox.Show("Debe seleccionar la forma de pago", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbFormaPago.Focus()
            Exit Sub
        End If
        ' Uses the index rather than the value, so the first list entry counts as no selection.
        If cbMetodoPago.SelectedIndex = 0 Then
            MessageBox.Show("Debe seleccionar el método de pago.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbMetodoPago.Focus()
            Exit Sub
        End If
        If arrDatosCliente(0) = "" Then
            MessageBox.Show("Debe seleccionar el cliente.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCodigoCliente.Focus()
            Exit Sub
        End If
        If dgDetalle.RowCount = 0 Then
            MessageBox.Show("Debe agregar al ticket a menos un concepto. " & vbNewLine & "Presione el botón Agregar al carrito.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtIdentificador.Focus()
            Exit Sub
        End If
        ' An empty discount is stored as "0" before the later steps run.
        If txtDescuento.Text = "" Then
            txtDescuento.Text = "0"
        End If

        ' Checks for 3 or 4 letters, a YYMMDD-shaped date and 3 alphanumerics, e.g. ABCD850312XY1.
        If Not Regex.IsMatch(txtCodigoCliente.Text, "^[A-ZÑ&]{3,4}[0-9]{2}[0-1][0-9][0-3][0-9][A-Z0-9][A-Z0-9][0-9A-Z]$") Then
            ' The pattern is case-sensitive, so lowercase letters fail, and it checks only digit
            ' shapes, so a month pair such as 19 still passes.
            MessageBox.Show("Teclee un RFC valido", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCodigoCliente.Focus()
            Exit Sub
        End If

        ' No early exit follows, so the wait cursor is always restored at the end of this handler.
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' Se manda llamar a la funcion para validar campos de encabezado (Documento, forma de pago, metodo, etc)
        If ValidaCamposEncabezado() Then

            ' Recomputes the total from the grid before the voucher type is read and the save
            ' runs.
            ActualizaTotal()

            TipoComprobante = fnGetTipoComprobante(cbTipoDocumento.SelectedValue)
            vidDevolucion = 0
            ' The return-search dialog opens modally, and the save then continues whatever the
            ' dialog did.
            If TipoComprobante = "egreso" Then
                Dim frm As New frmPuntodeVenta
                frm = Me
                Dim frmDev As New frmPuntoVentabuscaDevolucion(frm)
                With frmDev
                    .StartPosition = FormStartPosition.CenterScreen
                    .ShowDialog()
                End With
                frmDev = Nothing
                GC.Collect()
            End If

            If GuardarFactura() Then
                ' UBound gives the last payment's index, so with three payments the change of
                ' element 2 is shown; with no payments the text shows zero in the current
                ' culture's currency format.
                If PagoTicket.Length > 0 Then
                    txtUltimoCambioEntregado.Text = Format(CDbl(PagoTicket(UBound(PagoTicket, 1)).Cambio), "c")
                Else
                    txtUltimoCambioEntregado.Text = Format(0, "c")
                End If

                If DatosEmpresa.RFC <> "AAA010101AAA" Then
                    ' The pending ticket id goes through Val and CLng, so non-numeric text becomes
                    ' 0.
                    EjecutarQuerySinResultados("Delete from TicketPendiente where idTicketPendiente =" & CLng(Val(txtidTicketPendiente.Text)).ToString())
                End If

                ' Invoicing runs only after a successful save and only when the checkbox is
                ' ticked.
                If chkFacturar.Checked Then Call Facturar()

                btnLimpiar.PerformClick()

            End If
        Else
            ' The message names the selected document type when header validation fails.
            ShowErrorMessage("Información incompleta en los datos del " & cbTipoDocumento.Text, DatosEmpresa.Nombre)
        End If

        Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

#Region "Actualiza inventarios"
    ''' <summary>
    ''' Builds one UPDATE per lot from the clidProductoLotes cell, shaped as "(ids);(quantities)".
    ''' Each quantity is multiplied by operacion and added to stock, so -1 deducts. For
    ''' "(12,15);(2,1)" with -1 it yields "+ -2" for id 12 and "+ -1" for id 15. The caller executes
    ''' the returned list.
    ''' </summary>
    Private Function ActualizaExistenciaLotes(ByVal operacion As Integer) As ArrayList
        Dim cadLote As String = ""
        Dim cadLoteActualiza As ArrayList = New ArrayList
        For x As Integer = 0 To dgDetalle.Rows.Count - 1

            Dim cadena As String = dgDetalle.Rows(x).Cells("clidProductoLotes").Value
            Dim cadenaSplit As String() = cadena.Split(";")
            Dim cInfoLotes As String = cadenaSplit(0).Replace("(", "").Replace(")", "")
            Dim arrInfo As String() = cInfoLotes.Split(",")

            ' A cell whose id part is empty, such as "" or "();()", has no lots and adds nothing.
            If arrInfo(0) <> "" Then 'Si tiene lotes el producto se actualiza cada uno
                Dim canDescontar As String = cadenaSplit(1).Replace("(", "").Replace(")", "")
                Dim arrDescontar As String() = canDescontar.Split(",")
                Dim nDescontar As Double

                For i As Integer = 0 To arrInfo.Length - 1

                    ' Ids and quantities are paired by position; quantities parse with CDbl under
                    ' the current culture, and ids go through Val and CLng, so a non-numeric id
                    ' becomes 0.
                    nDescontar = CDbl(arrDescontar(i)) * operacion
                    cadLote = "UPDATE ProductosDetalle SET ExistenciaDetalle = ExistenciaDetalle + " & nDescontar.ToString & " Where idProductoDetalle = " & CLng(Val(arrInfo(i))).ToString
                    cadLoteActualiza.Add(cadLote)
                Next
            End If
        Next
        ' The statements are only returned here; none are executed by this function.
        Return cadLoteActualiza
    End Function

    ''' <summary>
    ''' Same scheme as the lot helper, reading clidProductoTallas and targeting ProductosTallaColor
    ''' by idProductoTallaColor.
    ''' </summary>
    Private Function ActualizaExistenciaTallas(ByVal operacion As Integer) As ArrayList
        Dim cadTalla As String = ""
        Dim cadTallaActualiza As ArrayList = New ArrayList
        For x As Integer = 0 To dgDetalle.Rows.Count - 1

            Dim cadena As String = dgDetalle.Rows(x).Cells("clidProductoTallas").Value
            Dim cadenaSplit As String() = cadena.Split(";")
            Dim cInfoTallas As String = cadenaSplit(0).Replace("(", "").Replace(")", "")
            Dim arrInfo As String() = cInfoTallas.Split(",")

            ' An empty id part means the product has no sizes and the row adds no statement.
            If arrInfo(0) <> "" Then 'Si tiene tallas el producto se actualiza cada una
                Dim canDescontar As String = cadenaSplit(1).Replace("(", "").Replace(")", "")
                Dim arrDescontar As String() = canDescontar.Split(",")
                Dim nDescontar As Double

                For i As Integer = 0 To arrInfo.Length - 1

                    ' The sign comes from operacion, so -1 turns a quantity of 3 into "+ -3" on
                    ' the matching size row.
                    nDescontar = CDbl(arrDescontar(i)) * operacion
                    cadTalla = "UPDATE ProductosTallaColor SET ExistenciaTallaColor = ExistenciaTallaColor + " & nDescontar.ToString & " Where idProductoTallaColor = " & CLng(Val(arrInfo(i))).ToString
                    cadTallaActualiza.Add(cadTalla)
                Next
            End If
        Next
        ' Returns the statements in grid row order, with each row's sizes in their listed order.
        Return cadTallaActualiza
    End Function
#End Region

End Class
