''' <summary>
''' Factura global: los tickets y notas sin facturar del periodo pasan a la factura agrupados por
''' tasa (BuscarDetallesParaFacturaGlobal) y, al guardarla, quedan facturados.
''' </summary>
Public Class frmConvertirFacturaGlobal33
    Inherits frmConvertirVariasNotaVenta33

    Public Sub New()
        MyBase.New()
        Me.Name = "frmConvertirFacturaGlobal33"
        Me.Text = "Factura global"
        chkDesglosaIEPS.Visible = True
        chkDesglosaIVA.Visible = True
    End Sub

    Protected Overrides ReadOnly Property UnSoloCliente As Boolean
        Get
            Return False
        End Get
    End Property

    Protected Overrides Sub Convertir(ByVal vFactura As Object, ByVal vIds As List(Of Integer))
        For Each vId As Integer In vIds
            CargarDocumento(vFactura, vId, If(chkDesglosaIEPS.Checked, 1, 0), If(chkDesglosaIVA.Checked, 1, 0))
        Next
        vFactura.vidNotaVenta = vIds(0)
        vFactura.vidNotasDeVentaFacturar = "(" & String.Join(",", vIds) & ")"
    End Sub

    Protected Overridable Sub CargarDocumento(ByVal vFactura As Object, ByVal vId As Integer, ByVal DesglosaIEPS As Integer, ByVal DesglosaIVA As Integer)
        vFactura.BuscarDetallesParaFacturaGlobal(vId, DesglosaIEPS, DesglosaIVA)
    End Sub
End Class
