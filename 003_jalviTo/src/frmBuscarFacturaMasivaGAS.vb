''' <summary>
''' Busca los procesos de factura masiva de gas y carga el elegido en la pantalla de factura
''' masiva de gas abierta.
''' </summary>
Public Class frmBuscarFacturaMasivaGAS
    Inherits frmBuscarFacturaMasiva

    Protected Overrides Sub Cargar(ByVal idFacturaMasiva As Integer, ByVal idTipoDocumento As Object, ByVal idPlantillaFactura As Object, ByVal Nombre As String)
        Dim f As frmFacturaMasivaGAS = fnFormaAbierta(Of frmFacturaMasivaGAS)()
        If f Is Nothing Then Exit Sub
        f.cbTipoDocumento.SelectedValue = idTipoDocumento
        f.cbPlantillaFactura.SelectedValue = idPlantillaFactura
        f.BuscarDetallesPlantilla(CInt(idPlantillaFactura))
        f.txtNombre.Text = Nombre
        f.txtidFacturaMasiva.Text = idFacturaMasiva
        f.BuscarDetallesFacturaMasiva(idFacturaMasiva)
        f.btnGuardar.Enabled = False
        f.btnTimbrar.Enabled = True
        f.btnImprimir.Enabled = True
        f.btnMail.Enabled = True
    End Sub

End Class
