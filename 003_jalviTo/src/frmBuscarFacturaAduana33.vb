Imports System.Data.SqlClient

''' <summary>
''' Busca las facturas de la empresa por tipo de documento, folio y cliente, y abre la elegida
''' en la pantalla de factura de la agencia aduanal (o en la que pasa su cargador): encabezado,
''' renglones, timbre y estatus.
''' </summary>
Public Class frmBuscarFacturaAduana33

    ''' <summary>Loads the chosen invoice in another invoice screen instead of the customs one.</summary>
    Private vCargar As Action(Of Integer)

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Public Sub New(ByVal Cargar As Action(Of Integer))
        Me.New()
        vCargar = Cargar
    End Sub

    Private Sub frmBuscarFacturaAduana33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillTipoDocumento(cbTipoDocumento)
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Dim sql As New System.Text.StringBuilder("SELECT F.idFactura, TD.TipoDocumento, isnull(F.Serie,'') as Serie, F.Folio, F.Fecha, C.RFC, C.Nombre, F.Total, isnull(F.UUID,'') as UUID, F.Estatus FROM Facturas F LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento LEFT JOIN Cliente C ON C.idCliente = F.idCliente WHERE F.idEmpresa = @idEmpresa")
        If Val(cbTipoDocumento.SelectedValue) <> 0 Then sql.Append(" AND F.idTipoDocumento = @idTipoDocumento")
        If Val(txtFolio.Text) <> 0 Then sql.Append(" AND F.Folio = @Folio")
        If txtCliente.Text.Trim <> "" Then sql.Append(" AND (C.Nombre like @Cliente OR C.RFC like @Cliente)")
        sql.Append(" ORDER BY F.idFactura DESC")
        Dim tabla As New DataTable
        Using cn As New SqlConnection(StringConection)
            Using da As New SqlDataAdapter(sql.ToString, cn)
                da.SelectCommand.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                da.SelectCommand.Parameters.AddWithValue("@idTipoDocumento", Val(cbTipoDocumento.SelectedValue))
                da.SelectCommand.Parameters.AddWithValue("@Folio", Val(txtFolio.Text))
                da.SelectCommand.Parameters.AddWithValue("@Cliente", "%" & txtCliente.Text.Trim & "%")
                da.Fill(tabla)
            End Using
        End Using
        dgFacturas.DataSource = tabla
        If dgFacturas.Columns.Contains("idFactura") Then dgFacturas.Columns("idFactura").Visible = False
    End Sub

    Private Sub dgFacturas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgFacturas.CellDoubleClick
        If e.RowIndex >= 0 Then btnAceptar.PerformClick()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        If dgFacturas.CurrentRow Is Nothing Then
            ShowErrorMessage("Seleccione una factura.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If vCargar IsNot Nothing Then
            vCargar(CInt(dgFacturas.CurrentRow.Cells("idFactura").Value))
        Else
            Dim f As frmFacturaAduana33 = fnFormaAbierta(Of frmFacturaAduana33)()
            If f IsNot Nothing Then Cargar(f, CInt(dgFacturas.CurrentRow.Cells("idFactura").Value))
        End If
        Me.Close()
    End Sub

    ''' <summary>Shows the saved invoice in the customs invoice screen, read-only unless it can still be stamped.</summary>
    Private Sub Cargar(ByVal f As frmFacturaAduana33, ByVal idFactura As Integer)
        Dim enc As New DataTable
        Dim det As New DataTable
        Using cn As New SqlConnection(StringConection)
            Using da As New SqlDataAdapter("SELECT F.*, C.RFC FROM Facturas F LEFT JOIN Cliente C ON C.idCliente = F.idCliente WHERE F.idFactura = @id", cn)
                da.SelectCommand.Parameters.AddWithValue("@id", idFactura)
                da.Fill(enc)
            End Using
            Using da As New SqlDataAdapter("SELECT FD.*, isnull(P.Modelo,'') as Modelo, isnull(UM.ClaveUnidadMedida,'') + '|' + isnull(UM.UnidadMedida,'') as UnidadMedida, isnull(P.ClaveProdServ,'') as ClaveProdServ FROM FacturasDetalle FD LEFT JOIN Productos P ON P.idProducto = FD.idProducto LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida WHERE FD.idFactura = @id ORDER BY FD.idFacturaDetalle", cn)
                da.SelectCommand.Parameters.AddWithValue("@id", idFactura)
                da.Fill(det)
            End Using
        End Using
        If enc.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = enc.Rows(0)
        Dim v = Function(c As String) As Object
                    Return If(r.Table.Columns.Contains(c) AndAlso Not IsDBNull(r(c)), r(c), "")
                End Function
        f.LimpiaTodo()
        f.Buscando = True
        f.cbTipoDocumento.SelectedValue = r("idTipoDocumento")
        f.TipoComprobante33 = fnTipoComprobanteDocumento33(r("idTipoDocumento"))
        f.EsCFD = fnVerificarSiEsCFD(r("idTipoDocumento"))
        f.txtCodigoCliente.Text = CStr(v("RFC"))
        f.arrDatosCliente = f.fnDatosCliente(CStr(v("idCliente")))
        f.cbFormaPago.SelectedValue = v("idFormaPago")
        f.cbMetodoPago.SelectedValue = v("idMetodoPago")
        f.cbCondicionesPago.SelectedValue = v("idCondicionesPago")
        f.cbUsoCfdi.SelectedValue = v("UsoCFDi")
        f.txtidFactura.Text = idFactura
        f.txtSerie.Text = CStr(v("Serie"))
        f.txtFolio.Text = CStr(v("Folio"))
        If IsDate(v("Fecha")) Then f.txtFecha.Text = Format(CDate(v("Fecha")), "dd/MM/yyyy")
        f.txtFechaSat.Text = If(IsDate(v("FechaSAT")), Format(CDate(v("FechaSAT")), "yyyy-MM-ddTHH:mm:ss"), "")
        f.txtDatosEnvio.Text = CStr(v("DatosEnvio"))
        f.txtRutaXML.Text = CStr(v("RutaXML"))
        f.txtUUID.Text = CStr(v("UUID"))
        f.txtCadenaOriginal.Text = CStr(v("CadenaOriginal"))
        f.txtSelloDigital.Text = CStr(v("SelloDigital"))
        f.txtTipoRelacion.Text = If(CStr(v("TipoRelacion")) = "", "0", CStr(v("TipoRelacion")))
        f.txtTipoCambio.Text = If(Val(v("TipoCambio")) = 0, "1", CStr(v("TipoCambio")))
        f.txtDescuento.Text = Val(v("PorcentajeDescuento"))
        For Each d As DataRow In det.Rows
            Dim w = Function(c As String) As Object
                        Return If(d.Table.Columns.Contains(c) AndAlso Not IsDBNull(d(c)), d(c), "")
                    End Function
            f.dgDetalle.Rows.Add(w("idProducto"), w("IdentificadorProducto"), w("Modelo"), w("DescripcionProducto"), Val(w("Cantidad")), Val(w("PrecioInicial")), Val(w("PrecioFinal")), Val(w("PorcentajeDescuento")),
                                 Val(w("DescuentoDetalle")), Val(w("IEPS")), Val(w("SubTotalSinDescuentoDetalle")), Val(w("SubTotalConDescuentoDetalle")), Val(w("ImporteIVA")), Val(w("TotalDetalle")), w("UnidadMedida"),
                                 Val(w("RetIVA")), Val(w("ISR")), Val(w("IMCD")), Val(w("ISSH")), w("Observaciones"), w("nombreAlumno"), w("CURP"), w("nivelEducativo"), w("autRVOE"), w("ComplementoAduana"),
                                 w("ComplementoFechaPedimento"), w("ComplementoPedimento"), w("CuentaPredial"), 0, Val(w("ExistenciaFinal")), w("idProductoSeries"), w("idProductoLotes"), Val(w("PorcientoIEPS")),
                                 w("DescImpLocalTrasladado"), w("ClaveProdServ"), Val(w("PorcientoIVA")), Val(w("PorcientoRetIVA")), Val(w("PorcientoISR")), Val(w("Exento")), Val(w("esPaquete")))
        Next
        f.ActualizaTotal()
        Dim vCancelada As Boolean = CStr(v("Estatus")) = "C"
        f.lblEstatus.Text = If(vCancelada, "CANCELADA", If(f.txtUUID.Text <> "", "TIMBRADA", ""))
        f.btnGuardar.Enabled = False
        f.btnTimbrar.Enabled = f.EsCFD And f.txtUUID.Text = "" And Not vCancelada
        f.btnImprimir.Enabled = True
        f.btnMail.Enabled = f.txtUUID.Text <> ""
        f.btnCobros.Enabled = Not vCancelada
        f.btnAduana.Enabled = True
        f.btnEliminar.Enabled = Not vCancelada And DatosUsuario.CancelarFacturas = "1"
        f.HuboCambios = False
        f.Buscando = False
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
