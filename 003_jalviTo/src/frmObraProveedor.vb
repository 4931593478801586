Imports ClassDatos.datos

''' <summary>
''' Supplier and payment data of one works expense line. It opens with the line's values; Aceptar
''' hands the chosen ones back through the shared Obra* values, which frmObrasRegistroGastos writes
''' into the line; Cerrar leaves them as they were.
''' </summary>
Public Class frmObraProveedor
    Dim ld_Valores() As String

    Public Sub New(ByVal idProveedor As String, ByVal idFormaPago As String, ByVal idTipoDocumento As String, ByVal NumeroDocumento As String,
                   ByVal FechaDocumento As String, ByVal idBanco As String, ByVal idCuentaBanco As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        ld_Valores = {idProveedor, idFormaPago, idTipoDocumento, NumeroDocumento, FechaDocumento, idBanco, idCuentaBanco}
    End Sub

    Private Sub frmObraProveedor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cbProveedor.DataSource = fnConsultaINV("SELECT '' AS idProveedor, '--Seleccione Proveedor--' AS Nombre UNION SELECT CONVERT(varchar(20), idProveedor), Nombre FROM Proveedor WHERE idEmpresa = @idEmpresa ORDER BY Nombre",
                                               "@idEmpresa", DatosEmpresa.idEmpresa)
        cbProveedor.DisplayMember = "Nombre"
        cbProveedor.ValueMember = "idProveedor"
        FillFormaPago33(cbFormaPago)
        FillTipoDocumentoCompras(cbTipoDocumento)
        FillBancos(cbBanco)
        cbProveedor.SelectedValue = If(ld_Valores(0), "")
        cbFormaPago.SelectedValue = If(ld_Valores(1), "0")
        cbTipoDocumento.SelectedValue = If(ld_Valores(2), "")
        txtNumeroDocumento.Text = ld_Valores(3)
        txtFechaDocumento.Text = ld_Valores(4)
        cbBanco.SelectedValue = If(ld_Valores(5), "")
        cbCuentaBanco.SelectedValue = If(ld_Valores(6), "")
    End Sub

    Private Sub cbBanco_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbBanco.SelectedIndexChanged
        If IsNumeric(cbBanco.SelectedValue) Then FillCuentasBancos(cbCuentaBanco, cbBanco.SelectedValue.ToString)
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        If cbProveedor.SelectedValue Is Nothing OrElse cbProveedor.SelectedValue.ToString = "" Then
            ShowErrorMessage("Debe seleccionar el proveedor.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If txtFechaDocumento.Text.Trim <> "" And Not IsDate(txtFechaDocumento.Text) Then
            ShowErrorMessage("La fecha del documento no es válida.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ObraidProveedor = cbProveedor.SelectedValue.ToString
        ObraidFormaPago = If(cbFormaPago.SelectedValue, "").ToString
        ObraidTipoDocumento = If(cbTipoDocumento.SelectedValue, "").ToString
        ObraNumeroDocumento = txtNumeroDocumento.Text.Trim
        ObraFechaDocumento = txtFechaDocumento.Text.Trim
        ObraidBanco = If(cbBanco.SelectedValue, "").ToString
        ObraidCuentaBanco = If(cbCuentaBanco.SelectedValue, "").ToString
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
