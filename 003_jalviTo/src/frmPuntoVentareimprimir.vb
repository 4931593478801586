Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' Busca un ticket guardado por tipo de documento y folio y lo deja en la venta (su id y su ruta)
''' para que ésta lo vuelva a imprimir.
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
        Using cn As New SqlConnection(StringConection)
            Dim vSql As String = "SELECT top 200 F.idFactura, TD.TipoDocumento, F.Serie, F.Folio, F.Fecha, C.Nombre as Cliente, F.Total, isnull(F.RutaXML,'') as RutaXML " &
                "FROM Facturas F Inner Join TipoDocumento TD On TD.idTipoDocumento = F.idTipoDocumento Left Join Cliente C On C.idCliente = F.idCliente " &
                "WHERE F.idEmpresa = @idEmpresa and (TD.TipoDocumento like '%TICKET%' or TD.TipoDocumento like '%DEVOL%')"
            If IsNumeric(txtBuscar.Text) Then vSql &= " and F.Folio = @Folio"
            dgDocumentos.DataSource = fnConsultaINV(vSql & " ORDER BY F.idFactura desc", "@idEmpresa", DatosEmpresa.idEmpresa, "@Folio", Val(txtBuscar.Text))
            dgDocumentos.Columns("idFactura").Visible = False
            dgDocumentos.Columns("RutaXML").Visible = False
        End Using
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        If dgDocumentos.CurrentRow Is Nothing Then
            datos.ShowErrorMessage("Seleccione el ticket.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        vFormPadre.txtidFactura.Text = dgDocumentos.CurrentRow.Cells("idFactura").Value.ToString
        vFormPadre.txtRutaXML.Text = dgDocumentos.CurrentRow.Cells("RutaXML").Value.ToString
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        vFormPadre.txtidFactura.Text = ""
        Me.Close()
    End Sub
End Class
