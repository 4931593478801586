' Loads a previously chosen invoice into the main invoice form frmFactura33 and sets up that
' form's buttons for it. Clicking a grid row, or moving through the grid with the navigation keys,
' copies the row's values into this form's own controls through datos.FillControlsOnSelectRow and
' the hsFields map. Closing the form then reads those controls, pushes each value into
' frmFactura33, loads the invoice detail lines and related invoices, and enables or disables
' actions by status, stamp state and user permission. A helper query finds the other invoices in
' Facturas whose idNotaVenta points at the current invoice.
Imports jalviTo.ModuleGenerales
Imports ClassDatos
Imports Telerik.WinControls.UI
Imports System.Data.SqlClient


Partial Public Class frmBuscarFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' An empty value means no row has been picked, and closing then just closes this form without
    ''' changing frmFactura33.
    ''' </summary>
    Public WithEvents txtidFactura As Telerik.WinControls.UI.RadTextBox
    Public WithEvents dgFacturas As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Later steps override earlier ones on the same buttons, so their order matters. The status
    ''' block sets the first state, the stamp check changes Complementos and Addendas, the CFD check
    ''' can turn off Timbrar, Addendas is then forced back on, and the permission check on Eliminar
    ''' runs last.
    ''' </summary>
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click

        If txtidFactura.Text <> "" Then
            frmFactura33.btnGuardar.Enabled = False
            ' Payments are allowed only for status A or G here. The txtEstatus branch below sets
            ' btnCobros again.
            frmFactura33.btnCobros.Enabled = (cbEstatus.SelectedValue = "A" Or cbEstatus.SelectedValue = "G")
            frmFactura33.txtidFactura.Text = txtidFactura.Text
            'selecciona tipo de comprobante 
            frmFactura33.cbTipoDocumento.SelectedValue = cbTipoDocumento.SelectedValue
            frmFactura33.cbMoneda.SelectedValue = cbMoneda.SelectedValue
            ' Currency data is fetched for the same value just given to the combo, so arrMoneda
            ' matches what the user sees.
            frmFactura33.arrMoneda = frmFactura33.fnDatosMoneda(cbMoneda.SelectedValue)
            frmFactura33.cbFormaPago.SelectedValue = txtidFormaPago.Text.Trim
            frmFactura33.cbMetodoPago.SelectedValue = txtidMetodoPago.Text.Trim
            frmFactura33.txtFechaSat.Text = txtFechaSAT.Text
            frmFactura33.txtidEmpresa.Text = txtidEmpresa.Text
            frmFactura33.txtFecha.Text = txtFecha.Text
            frmFactura33.txtFechaVencimientoCredito.Text = txtFechaVencimientoCredito.Text
            frmFactura33.txtSerie.Text = txtSerie.Text
            frmFactura33.txtFolio.Text = txtFolio.Text
            frmFactura33.txtTipoRelacion.Text = txtTipoRelacion.Text

            frmFactura33.txtRutaXML.Text = txtRutaXML.Text
            frmFactura33.txtUUID.Text = txtUUID.Text
            frmFactura33.txtidCliente.Text = txtidCliente.Text
            frmFactura33.txtFacturado.Text = txtFacturado.Text
            frmFactura33.txtDatosEnvio.Text = txtDatosEnvio.Text
            ' CDbl throws on text that is not numeric. Format "c" uses the current culture, so
            ' 1234.5 shows as "$1,234.50" in a peso culture.
            frmFactura33.lblSaldo.Text = Format(CDbl(txtSaldo.Text), "c")
            frmFactura33.txtTipoCambio.Text = txtTipoCambio.Text
            frmFactura33.txtRFCPAC.Text = txtRFCPAC.Text
            frmFactura33.txtLlavePrivada.Text = txtLLavePrivada.Text
            frmFactura33.txtRutaCertificado.Text = txtRutaCertificado.Text

            frmFactura33.cbComisionista.SelectedValue = txtidVendedor.Text

            ' A, C, F and G are the status codes handled here. Any other value leaves the label
            ' and these buttons as they were.
            If txtEstatus.Text = "A" Then
                frmFactura33.lblEstatus.Text = "Activa"
                frmFactura33.lblEstatus.BackColor = frmFactura33.BackColor
                frmFactura33.lblEstatus.ForeColor = Color.Black
                frmFactura33.btnEliminar.Enabled = True
                frmFactura33.btnComplementos.Enabled = True
                frmFactura33.btnAddendas.Enabled = True
                frmFactura33.btnCobros.Enabled = True
            ElseIf txtEstatus.Text = "C" Then
                frmFactura33.lblEstatus.Text = "Cancelada"
                frmFactura33.lblEstatus.BackColor = frmFactura33.BackColor
                frmFactura33.lblEstatus.ForeColor = Color.Red
                frmFactura33.btnEliminar.Enabled = False
                frmFactura33.btnComplementos.Enabled = False
                frmFactura33.btnAddendas.Enabled = False
                ' The acknowledgment button is only made visible for a cancelled invoice that
                ' carries a UUID, meaning it was stamped.
                If txtUUID.Text <> "" Then frmFactura33.btnAcuse.Visible = True
                frmFactura33.btnCobros.Enabled = False
            ElseIf txtEstatus.Text = "F" Then
                frmFactura33.lblEstatus.Text = "Facturada"
                frmFactura33.lblEstatus.BackColor = frmFactura33.BackColor
                frmFactura33.lblEstatus.ForeColor = Color.Black
                frmFactura33.btnEliminar.Enabled = True
                frmFactura33.btnComplementos.Enabled = True
                frmFactura33.btnAddendas.Enabled = True
                frmFactura33.btnCobros.Enabled = False
            ElseIf txtEstatus.Text = "G" Then
                frmFactura33.lblEstatus.Text = "GLOBAL"
                frmFactura33.lblEstatus.BackColor = frmFactura33.BackColor
                frmFactura33.lblEstatus.ForeColor = Color.Black
                frmFactura33.btnEliminar.Enabled = True
                frmFactura33.btnComplementos.Enabled = True
                frmFactura33.btnAddendas.Enabled = True
                frmFactura33.btnCobros.Enabled = True
            End If

            ' Stamping is blocked when a UUID already exists, when there is no folio, or when the
            ' combo status is C. Example: an active invoice with a UUID gets Complementos enabled
            ' by the status block, but this branch then disables it along with Timbrar.
            If txtUUID.Text.Length > 0 Or txtFolio.Text = "" Or cbEstatus.SelectedValue = "C" Then
                frmFactura33.btnTimbrar.Enabled = False
                frmFactura33.btnMail.Enabled = True
                frmFactura33.btnComplementos.Enabled = False
                frmFactura33.btnAddendas.Enabled = False
            Else
                frmFactura33.btnTimbrar.Enabled = True
                frmFactura33.btnMail.Enabled = True
                frmFactura33.btnComplementos.Enabled = True
                frmFactura33.btnAddendas.Enabled = True
            End If

            frmFactura33.txtCodigoCliente.Text = txtRFCCliente.Text
            frmFactura33.lblNombreCliente.Text = txtNombreCliente.Text
            frmFactura33.txtDescuento.Text = txtPorcentajeDescuento.Text

            frmFactura33.txtCadenaOriginal.Text = txtCadenaOriginal.Text
            frmFactura33.txtCadenaOriginalTFD.Text = txtCadenaOriginalTFD.Text
            frmFactura33.txtSelloDigital.Text = txtSelloDigital.Text
            frmFactura33.txtidPAC.Text = txtidPAC.Text
            frmFactura33.vidNotaVenta = txtidNotaVenta.Text
            frmFactura33.cbCondicionesPago.SelectedValue = txtidCondicionesPago.Text
            ' This trimmed type code is compared with "P" further down to detect a payment
            ' document.
            frmFactura33.TipoComprobante33 = txtTipoComprobante.Text.Trim
            frmFactura33.TipoComprobante = frmFactura33.fnGetTipoComprobante(cbTipoDocumento.SelectedValue)

            ' The esGas flag picks which detail loader fills frmFactura33's lines for this
            ' invoice.
            If esGas = True Then
                frmFactura33.BuscarDetallesParaGas(txtidFactura.Text)
            Else
                frmFactura33.BuscarDetalles(txtidFactura.Text)
            End If

            ' Document types that are not CFD can never be stamped, whatever the previous checks
            ' decided.
            frmFactura33.EsCFD = fnVerificarSiEsCFD(cbTipoDocumento.SelectedValue)
            If Not frmFactura33.EsCFD Then
                frmFactura33.btnTimbrar.Enabled = False
            End If
            frmFactura33.btnImprimir.Enabled = True
            'agregar la posibilidad de imprimir addenda
            frmFactura33.btnAddendas.Enabled = True

            ' The result is either "" or a list such as "(15,22)", and the label reflects which
            ' one came back.
            frmFactura33.vidNotasDeVentaFacturar = fnTraeNotasVenta(txtidFactura.Text)
            If frmFactura33.vidNotasDeVentaFacturar = "" Then
                frmFactura33.lblNotasVenta.Text = ""
            Else
                frmFactura33.lblNotasVenta.Text = "Elaborada a partir de notas de venta/ticket."
            End If

            frmFactura33.arrDatosCliente = frmFactura33.fnDatosCliente(txtidCliente.Text)
            frmFactura33.btnBuscarCliente.Enabled = True

            If txtidUsoCFDi.Text.Trim <> "" Then
                frmFactura33.cbUsoCfdi.SelectedValue = txtidUsoCFDi.Text.Trim
            End If

            ' Empty tax amounts become "0" so the CDbl calls below do not throw.
            If String.IsNullOrEmpty(txtImporteIMCD.Text) Then txtImporteIMCD.Text = "0"
            If String.IsNullOrEmpty(txtImporteRetIVA.Text) Then txtImporteRetIVA.Text = "0"
            If String.IsNullOrEmpty(txtImporteISR.Text) Then txtImporteISR.Text = "0"

            'totales 
            frmFactura33.txtTotalIMCD.Text = Format(CDbl(txtImporteIMCD.Text), "c")
            ' The local-tax caption is changed only when there is a positive IMCD amount.
            ' Otherwise the labels keep their current text.
            If CDbl(txtImporteIMCD.Text) > 0 Then
                frmFactura33.lblDescImpLocRet.Text = "IMCD:"
                frmFactura33.lblPorcientoImpLocRet.Text = "0%"
            End If

            frmFactura33.txtTotalRetIVA.Text = Format(CDbl(txtImporteRetIVA.Text), "c")
            frmFactura33.txtTotalISR.Text = Format(CDbl(txtImporteISR.Text), "c")
            frmFactura33.txtSubTotalSinDesc.Text = Format(CDbl(txtSubTotalAntesDescuento.Text), "c")
            frmFactura33.txtSubTotalConDesc.Text = Format(CDbl(txtSubTotalConDescuento.Text), "c")
            frmFactura33.txtTotalDescuento.Text = Format(CDbl(txtImporteDescuento.Text), "c")
            frmFactura33.txtTotalIEPS.Text = Format(CDbl(txtImporteIEPS.Text), "c")
            frmFactura33.txtTotalIVA.Text = Format(CDbl(txtImporteIVA.Text), "c")
            frmFactura33.txtTotal.Text = Format(CDbl(txtTotal.Text), "c")

            'factura global
            esFacturaGlobal = CBool(txtesFacturaGlobal.Text) '21/03/2013

            'pagos
            If frmFactura33.TipoComprobante33 = "P" Then
                ' A payment document has no payment form, method or terms. The combos are reset to
                ' "0" and locked, and the detail panel is disabled.
                frmFactura33.cbFormaPago.SelectedValue = "0"
                frmFactura33.cbMetodoPago.SelectedValue = "0"
                frmFactura33.cbCondicionesPago.SelectedValue = "0"

                frmFactura33.cbFormaPago.Enabled = False
                frmFactura33.cbMetodoPago.Enabled = False
                frmFactura33.cbCondicionesPago.Enabled = False
                frmFactura33.PanelDetalle.Enabled = False
            Else
                frmFactura33.cbFormaPago.Enabled = True
                frmFactura33.cbMetodoPago.Enabled = True
                frmFactura33.cbCondicionesPago.Enabled = True
                frmFactura33.PanelDetalle.Enabled = True
            End If

            ' This runs last so a user without cancel permission never gets Eliminar enabled,
            ' whatever the status block set.
            If DatosUsuario.CancelarFacturas = "0" Then frmFactura33.btnEliminar.Enabled = False
        End If
        ' The form closes whether or not an invoice was selected.
        Me.Close()

    End Sub
   
    ''' <summary>
    ''' Builds a parenthesized, comma-separated list of invoice ids whose idNotaVenta equals the
    ''' given id, leaving out the invoice itself. Example: rows 15 and 22 give "(15,22," and, once
    ''' the last comma is removed, "(15,22)". With no rows, "(" has no comma, becomes "()" and is
    ''' returned as "".
    ''' </summary>
    Private Function fnTraeNotasVenta(ByVal idFactura As String) As String
        Dim Cadena As String = "("
        Dim Conn As New SqlConnection(StringConection)
        Try
            Dim reader As SqlDataReader
            Conn.Open()
            Using cmd As SqlCommand = Conn.CreateCommand
                cmd.Connection = Conn
                cmd.CommandText = "" & _
                "SELECT idFactura " & _
                "FROM Facturas " & _
                "WHERE idNotaVenta =  @idFactura and idFactura <> @idFactura"
                cmd.Parameters.AddWithValue("@idFactura", idFactura)
                reader = cmd.ExecuteReader
                While reader.Read
                    Cadena = Cadena & reader("idFactura") & ","
                End While
                reader.Close()
                ' Cadena has no leading spaces, so the index found on the trimmed text also points
                ' at the trailing comma in the untrimmed text.
                If Cadena.Trim.LastIndexOf(",") > 0 Then Cadena = Cadena.Remove(Cadena.Trim.LastIndexOf(","), 1)
                Cadena &= ")"
                If Cadena = "()" Then Cadena = ""
                Return Cadena
            End Using
        Finally
            ' The Finally block disposes the connection even when Open or the query throws.
            If Not Conn Is Nothing Then Conn.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' A click reloads the form's controls from the clicked row. The hsFields map decides which
    ''' column goes into which control, and any error is shown with its stack trace.
    ''' </summary>
    Private Sub dgFacturas_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgFacturas.CellClick
        Try
            If dgFacturas.RowCount > 0 Then
                datos.FillControlsOnSelectRow(DirectCast(sender, DataGridView), hsFields, Me)
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' The controls are refreshed on KeyUp, after the grid has already moved its current row, so
    ''' the newly selected row is the one read.
    ''' </summary>
    Private Sub dgFacturas_KeyUp(sender As Object, e As KeyEventArgs) Handles dgFacturas.KeyUp
        Try
            Dim KeyPressed As Integer
            If DirectCast(sender, DataGridView).RowCount > 0 Then

                KeyPressed = e.KeyValue
                Select Case KeyPressed

                    Case Keys.Up, _
                         Keys.Down, _
                         Keys.Enter, _
                         Keys.PageUp, _
                         Keys.PageDown
                        datos.FillControlsOnSelectRow(DirectCast(sender, DataGridView), hsFields, Me)
                End Select

            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub
End Class
