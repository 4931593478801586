Imports System.Data.SqlClient

''' <summary>
''' Copia en la pantalla de estimaciones una estimación ya guardada, buscada por tipo de
''' documento y folio: cliente, forma y método de pago, descripción, importe y conceptos, como
''' una estimación nueva por guardar.
''' </summary>
Public Class frmPreCargarFacturaConstDetalle33

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmPreCargarFacturaConstDetalle33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillTipoDocumento(cbTipoDocumento)
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Dim f As frmFacturaConstConDetalle33 = fnFormaAbierta(Of frmFacturaConstConDetalle33)()
        If f Is Nothing Then Exit Sub
        Dim enc As New DataTable
        Dim det As New DataTable
        Using cn As New SqlConnection(StringConection)
            Using da As New SqlDataAdapter("SELECT F.idFactura, F.idCliente, C.RFC, F.idTipoDocumento, F.idFormaPago, F.idMetodoPago, isnull(F.idCondicionesPago,0) as idCondicionesPago, F.UsoCFDi, isnull(F.DatosEnvio,'') as DatosEnvio FROM Facturas F LEFT JOIN Cliente C ON C.idCliente = F.idCliente WHERE F.idEmpresa = @idEmpresa and F.idTipoDocumento = @idTipoDocumento and F.Folio = @Folio", cn)
                da.SelectCommand.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                da.SelectCommand.Parameters.AddWithValue("@idTipoDocumento", Val(cbTipoDocumento.SelectedValue))
                da.SelectCommand.Parameters.AddWithValue("@Folio", Val(txtFolioFactura.Text))
                da.Fill(enc)
            End Using
            If enc.Rows.Count = 0 Then
                ShowValidationMessage(cbTipoDocumento.Text & " no existe.", DatosEmpresa.Nombre)
                txtFolioFactura.Focus()
                Exit Sub
            End If
            Using da As New SqlDataAdapter("SELECT isnull(IdentificadorProducto,'') as idConcepto, isnull(DescripcionProducto,'') as Concepto, isnull(SubTotalSinDescuentoDetalle,0) as Importe, isnull(DescImpLocalTrasladado,'') as Tipo, isnull(PorcientoRetIVA,0) as TasaRetenido, isnull(PorcientoIVA,0) as TasaTrasladado, isnull(Observaciones,'') as ClaveProdServ FROM FacturasDetalle WHERE idFactura = @idFactura ORDER BY idFacturaDetalle", cn)
                da.SelectCommand.Parameters.AddWithValue("@idFactura", enc.Rows(0)("idFactura"))
                da.Fill(det)
            End Using
        End Using
        Dim r As DataRow = enc.Rows(0)
        f.LimpiaTodo()
        f.cbTipoDocumento.SelectedValue = r("idTipoDocumento")
        f.TipoComprobante33 = fnTipoComprobanteDocumento33(r("idTipoDocumento"))
        f.txtCodigoCliente.Text = CStr(If(IsDBNull(r("RFC")), "", r("RFC")))
        f.arrDatosCliente = f.fnDatosCliente(CStr(r("idCliente")))
        f.cbFormaPago.SelectedValue = r("idFormaPago")
        f.cbMetodoPago.SelectedValue = r("idMetodoPago")
        f.cbCondicionesPago.SelectedValue = r("idCondicionesPago")
        f.cbUsoCfdi.SelectedValue = r("UsoCFDi")
        f.txtDatosEnvio.Text = CStr(r("DatosEnvio"))
        For i As Integer = 0 To det.Rows.Count - 1
            Dim d As DataRow = det.Rows(i)
            If i = 0 Then
                f.txtDescripcion.Text = CStr(d("Concepto"))
                f.txtClaveProdServ.Text = CStr(d("ClaveProdServ"))
                f.txtSubTotalSinDescuento.Text = CDbl(d("Importe"))
            Else
                Dim vTipo As String = CStr(d("Tipo"))
                f.dgDetalle.Rows.Add(d("idConcepto"), d("Concepto"), CDbl(d("Importe")), If(vTipo.Contains("R"), 1, 0), d("TasaRetenido"), If(vTipo.Contains("T"), 1, 0), d("TasaTrasladado"), If(vTipo.Contains("D"), 1, 0))
            End If
        Next
        f.ActualizaTotal()
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
