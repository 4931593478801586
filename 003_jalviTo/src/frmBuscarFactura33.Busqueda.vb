Imports System.Data.SqlClient

Partial Public Class frmBuscarFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Busca los comprobantes de la empresa con los filtros capturados (tipo, estatus, serie,
    ''' folio, fecha, RFC, nombre del cliente, UUID). Las columnas llevan los nombres de hsFields.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Dim vSql As New Text.StringBuilder("SELECT F.idFactura, F.idEmpresa, F.idTipoDocumento, isnull(F.idFormaPago,'0') as idFormaPago, isnull(F.idMetodoPago,'0') as idMetodoPago, isnull(F.UsoCFDi,'0') as idUsoCFDi, isnull(F.TipoRelacion,'0') as TipoRelacion, " &
            "F.FechaSAT, F.Fecha, NULL as FechaVencimientoCredito, F.idCliente, F.CadenaOriginal, F.CadenaOriginalTFD, F.SelloDigital, isnull(F.Estatus,'A') as Estatus, isnull(F.Serie,'') as Serie, F.Folio, C.RFC, F.DatosEnvio, " &
            "isnull(F.PorcentajeDescuento,0) as PorcentajeDescuento, isnull(F.SubTotalAntesDescuento,0) as SubTotalAntesDescuento, isnull(F.SubTotalConDescuento,0) as SubTotalConDescuento, isnull(F.Total,0) as Total, isnull(F.ImporteDescuento,0) as ImporteDescuento, " &
            "isnull(F.ImporteIVA,0) as ImporteIVA, isnull(F.ImporteRetIVA,0) as ImporteRetIVA, isnull(F.ImporteISR,0) as ImporteISR, isnull(F.ImporteIMCD,0) as ImporteIMCD, isnull(F.ImporteISSH,0) as ImporteISSH, C.Nombre as NombreCliente, isnull(F.ImporteIEPS,0) as ImporteIEPS, " &
            "isnull(F.RutaXML,'') as RutaXML, isnull(F.UUID,'') as UUID, isnull(F.facturado,0) as Facturado, isnull(F.Total,0) - dbo.fnFacturaTotalCobrado(F.idFactura) as Saldo, isnull(F.idMoneda,1) as idMoneda, isnull(F.idCondicionesPago,0) as idCondicionesPago, " &
            "isnull(F.TipoCambio,1) as TipoCambio, '' as LlavePrivada, isnull(F.RutaCertificado,'') as RutaCertificado, isnull(F.idPAC,0) as idPAC, isnull(F.idNotaVenta,0) as idNotaVenta, isnull(F.idVendedor,0) as idVendedor, isnull(F.TipoComprobante,'') as TipoComprobante, " &
            "isnull(F.RFC_PAC,'') as RFCPAC, 0 as esFacturaGlobal " &
            "FROM Facturas F LEFT JOIN Cliente C ON C.idCliente = F.idCliente WHERE F.idEmpresa = @idEmpresa")
        Dim vParametros As New List(Of SqlParameter) From {New SqlParameter("@idEmpresa", DatosEmpresa.idEmpresa)}
        If cbTipoDocumento.SelectedValue IsNot Nothing AndAlso Val(cbTipoDocumento.SelectedValue) <> 0 Then
            vSql.Append(" and F.idTipoDocumento = @idTipoDocumento")
            vParametros.Add(New SqlParameter("@idTipoDocumento", CInt(cbTipoDocumento.SelectedValue)))
        End If
        If cbEstatus.SelectedValue IsNot Nothing AndAlso CStr(cbEstatus.SelectedValue).Trim <> "" AndAlso CStr(cbEstatus.SelectedValue) <> "0" Then
            vSql.Append(" and isnull(F.Estatus,'A') = @Estatus")
            vParametros.Add(New SqlParameter("@Estatus", CStr(cbEstatus.SelectedValue)))
        End If
        If txtSerie.Text.Trim <> "" Then
            vSql.Append(" and F.Serie = @Serie")
            vParametros.Add(New SqlParameter("@Serie", txtSerie.Text.Trim))
        End If
        If Val(txtFolio.Text) <> 0 Then
            vSql.Append(" and F.Folio = @Folio")
            vParametros.Add(New SqlParameter("@Folio", CInt(Val(txtFolio.Text))))
        End If
        If IsDate(txtFecha.Text) Then
            vSql.Append(" and F.Fecha >= @FechaInicial and F.Fecha < @FechaFinal")
            vParametros.Add(New SqlParameter("@FechaInicial", CDate(txtFecha.Text).Date))
            vParametros.Add(New SqlParameter("@FechaFinal", CDate(txtFecha.Text).Date.AddDays(1)))
        End If
        If txtRFCCliente.Text.Trim <> "" Then
            vSql.Append(" and C.RFC like @RFC")
            vParametros.Add(New SqlParameter("@RFC", "%" & txtRFCCliente.Text.Trim & "%"))
        End If
        If txtNombreCliente.Text.Trim <> "" Then
            vSql.Append(" and C.Nombre like @Nombre")
            vParametros.Add(New SqlParameter("@Nombre", "%" & txtNombreCliente.Text.Trim & "%"))
        End If
        If txtUUID.Text.Trim <> "" Then
            vSql.Append(" and F.UUID like @UUID")
            vParametros.Add(New SqlParameter("@UUID", "%" & txtUUID.Text.Trim & "%"))
        End If
        vSql.Append(" ORDER BY F.idFactura DESC")
        Dim dt As New DataTable
        Using cn As New SqlConnection(StringConection)
            Using da As New SqlDataAdapter(vSql.ToString, cn)
                da.SelectCommand.Parameters.AddRange(vParametros.ToArray)
                da.Fill(dt)
            End Using
        End Using
        dgFacturas.DataSource = dt
        Dim vVisibles() As String = {"Serie", "Folio", "Fecha", "RFC", "NombreCliente", "Total", "Saldo", "UUID", "Estatus"}
        For Each vColumna As DataGridViewColumn In dgFacturas.Columns
            vColumna.Visible = Array.IndexOf(vVisibles, vColumna.Name) >= 0
        Next
        dgFacturas.Columns("Total").DefaultCellStyle.Format = "c"
        dgFacturas.Columns("Saldo").DefaultCellStyle.Format = "c"
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        For Each vCaja As Control In New Control() {txtSerie, txtFolio, txtRFCCliente, txtNombreCliente, txtUUID, txtidFactura}
            vCaja.Text = ""
        Next
        txtFecha.Text = ""
        cbTipoDocumento.SelectedIndex = If(cbTipoDocumento.Items.Count > 0, 0, -1)
        cbEstatus.SelectedIndex = If(cbEstatus.Items.Count > 0, 0, -1)
        dgFacturas.DataSource = Nothing
    End Sub

    ''' <summary>Obra: moves the chosen document to another works (frmCambiarObra, Tipo 0 for Facturas).</summary>
    Private Sub btnObra_Click(sender As Object, e As EventArgs) Handles btnObra.Click
        If Val(txtIdFactura.Text) = 0 Then
            datos.ShowErrorMessage("Debe seleccionar un documento.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim idObra As Object = fnEjecutaINV("SELECT ISNULL(idObra,0) FROM Facturas WHERE idFactura = @idFactura", "@idFactura", CInt(txtIdFactura.Text))
        Using frmObra As New frmCambiarObra(CInt(txtIdFactura.Text), CInt(If(idObra, 0)), 0)
            frmObra.StartPosition = FormStartPosition.CenterScreen
            frmObra.ShowDialog()
        End Using
    End Sub

    ''' <summary>Doble clic en un comprobante: lo elige y lo pasa a la factura.</summary>
    Private Sub dgFacturas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgFacturas.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        datos.FillControlsOnSelectRow(dgFacturas, hsFields, Me)
        btnCerrar.PerformClick()
    End Sub
End Class
