Imports ClassDatos

''' <summary>
''' Busca un ticket guardado por su folio y lo deja en la venta, ya guardado, para que ésta lo
''' vuelva a imprimir o lo cancele.
''' </summary>
Public Class frmPuntoVentareimprimir
    Private vFormPadre As frmPuntodeVenta

    Public Sub New(ByVal FormPadre As frmPuntodeVenta)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        vFormPadre = FormPadre
        InitializeComponent()
    End Sub

    Private Sub frmPuntoVentareimprimir_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblBuscar.Text = "Folio"
        Buscar()
    End Sub

    Private Sub txtBuscar_TextChanged(sender As Object, e As EventArgs) Handles txtBuscar.TextChanged
        Buscar()
    End Sub

    Private Sub Buscar()
        Dim vSql As String = "SELECT top 200 F.idFactura, F.idTipoDocumento, F.idCliente, TD.TipoDocumento, isnull(F.Serie,'') as Serie, F.Folio, F.Fecha, C.Nombre as Cliente, F.Total, isnull(F.RutaXML,'') as RutaXML " &
            "FROM Facturas F Inner Join TipoDocumento TD On TD.idTipoDocumento = F.idTipoDocumento Left Join Cliente C On C.idCliente = F.idCliente " &
            "WHERE F.idEmpresa = @idEmpresa and (TD.TipoDocumento like '%TICKET%' or TD.TipoDocumento like '%DEVOL%')"
        If IsNumeric(txtBuscar.Text) Then vSql &= " and F.Folio = @Folio"
        dgDocumentos.DataSource = fnConsultaINV(vSql & " ORDER BY F.idFactura desc", "@idEmpresa", DatosEmpresa.idEmpresa, "@Folio", Val(txtBuscar.Text))
        dgDocumentos.Columns("idFactura").Visible = False
        dgDocumentos.Columns("RutaXML").Visible = False
        dgDocumentos.Columns("idTipoDocumento").Visible = False
        dgDocumentos.Columns("idCliente").Visible = False
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        If dgDocumentos.CurrentRow Is Nothing Then
            datos.ShowErrorMessage("Seleccione el ticket.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ' El ticket queda en pantalla, ya guardado: para reimprimirlo o cancelarlo.
        Dim vidFactura As Integer = dgDocumentos.CurrentRow.Cells("idFactura").Value
        Dim vFila As DataGridViewRow = dgDocumentos.CurrentRow
        vFormPadre.LimpiaTodo()
        vFormPadre.arrDatosCliente = vFormPadre.fnDatosCliente(vFila.Cells("idCliente").Value.ToString)
        vFormPadre.txtCodigoCliente.Text = vFormPadre.arrDatosCliente(4)
        vFormPadre.dgClientes.Visible = False
        vFormPadre.cbTipoDocumento.SelectedValue = vFila.Cells("idTipoDocumento").Value
        vFormPadre.txtidFactura.Text = vidFactura.ToString
        vFormPadre.txtSerie.Text = vFila.Cells("Serie").Value.ToString
        vFormPadre.txtFolio.Text = vFila.Cells("Folio").Value.ToString
        vFormPadre.txtRutaXML.Text = vFila.Cells("RutaXML").Value.ToString
        vFormPadre.BuscarDetalles(vidFactura)
        vFormPadre.btnGuardar.Enabled = False
        vFormPadre.ActualizaTotal()
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        vFormPadre.txtidFactura.Text = ""
        Me.Close()
    End Sub
End Class
