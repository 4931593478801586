''' <summary>
''' One ticket sent to the auto-invoicing portal. frmAutoFactura serializes it with XmlSerializer
''' (each property an element) and appends it to the Envio root of the batch file.
''' </summary>
Public Class AutoFactura
    Public Property fecha As Date
    Public Property folioWeb As String
    Public Property Conceptos As AutoFacturaConcepto()
End Class

''' <summary>
''' One line of the ticket, with its amounts and tax rates as numbers.
''' </summary>
Public Class AutoFacturaConcepto
    Public Property Cantidad As Double
    Public Property ValorUnitario As Double
    Public Property ClaveProdServ As String
    Public Property ClaveUnidad As String
    Public Property Unidad As String
    Public Property NoIdentificacion As String
    Public Property Descripcion As String
    Public Property Descuento As Double
    Public Property Importe As Double
    Public Property TasaIVA As Double
    Public Property ImporteIVA As Double
    Public Property TasaIEPS As Double
    Public Property ImporteIEPS As Double
    Public Property TasaISH As Double
    Public Property ImporteISH As Double
    Public Property TasaISR As Double
    Public Property ImporteISR As Double
    Public Property TasaIVARet As Double
    Public Property ImporteIVARet As Double
    Public Property Total As Double
End Class
