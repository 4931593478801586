''' <summary>
''' The payment taken for a phone top-up: the payment form, what was received and the change, as
''' text, the way TPagoTicket holds a sale note's payment.
''' </summary>
Public Class TPagoRecarga
    Public Property idFormaPago As String = ""
    Public Property Recibido As String = ""
    Public Property Cambio As String = ""
End Class
