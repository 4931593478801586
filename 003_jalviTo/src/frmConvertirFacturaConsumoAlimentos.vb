''' <summary>
''' Factura por consumo de alimentos: como la factura global, pero los tickets se facturan con el
''' concepto de consumo (BuscarDetallesParaFacturaConsumoAlimentos) y son de un solo cliente.
''' </summary>
Public Class frmConvertirFacturaConsumoAlimentos
    Inherits frmConvertirFacturaGlobal33

    Public Sub New()
        MyBase.New()
        Me.Name = "frmConvertirFacturaConsumoAlimentos"
        Me.Text = "Factura por consumo de alimentos"
    End Sub

    Protected Overrides ReadOnly Property UnSoloCliente As Boolean
        Get
            Return True
        End Get
    End Property

    Protected Overrides Sub CargarDocumento(ByVal vFactura As Object, ByVal vId As Integer, ByVal DesglosaIEPS As Integer, ByVal DesglosaIVA As Integer)
        vFactura.BuscarDetallesParaFacturaConsumoAlimentos(vId, DesglosaIEPS, DesglosaIVA)
    End Sub
End Class
