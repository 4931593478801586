''' <summary>
''' La factura de una empresa gasera (fnVerificarSiEsGAS): el formato de factura que la
''' configuración elige para las facturas de gas (SeleccionarFormatoGas), o el de CFDI.
''' </summary>
Public Class frmImprimirFacturaGAS33
    Inherits frmImprimirFactura33

    Public Sub New(ByVal idFactura As Integer, ByVal ArchivoPDF As String, ByVal CFD As Boolean)
        MyBase.New(idFactura, ArchivoPDF, CFD)
        Me.Name = "frmImprimirFacturaGAS33"
        FormatoReporte = If(ContaConfiguracion.SeleccionarFormatoGas Like "cr*", ContaConfiguracion.SeleccionarFormatoGas, ContaConfiguracion.idFormatoCFDi)
    End Sub

End Class
