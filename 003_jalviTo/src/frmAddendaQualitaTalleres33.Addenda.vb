Partial Public Class frmAddendaQualitaTalleres33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>Escribe en el XML la addenda de Qualitas con los datos de la factura y lo capturado.</summary>
    Private Sub actXML()
        Dim vDatos As New Dictionary(Of String, String) From {{"TipoCFD", tipo}, {"Serie", serie}, {"Folio", folio}, {"Fecha", fechaSAT}, {"FormaPago", formaPago}, {"idCliente", idCliente}, {"UUID", uuid}}
        Dim vCapturas As New List(Of Control)
        For p As Integer = 1 To TabControl1.TabPages.Count - 1
            For Each vControl As Control In TabControl1.TabPages(p).Controls
                If TypeOf vControl Is TextBox Or TypeOf vControl Is ComboBox Then vCapturas.Add(vControl)
            Next
        Next
        EscribirAddendaTalleres(txtRutaXML.Text, "QualitasTalleres", vDatos, vCapturas)
    End Sub
    ''' <summary>Envía al cliente el XML con la addenda y su PDF.</summary>
    Private Sub btnMail_Click(sender As Object, e As EventArgs) Handles btnMail.Click
        If Val(txtidFactura.Text) = 0 Then Exit Sub
        Dim vCorreo As New frmMail33(txtRutaXML.Text, CInt(Val(txtidFactura.Text)))
        vCorreo.StartPosition = FormStartPosition.CenterScreen
        vCorreo.ShowDialog()
    End Sub
End Class
