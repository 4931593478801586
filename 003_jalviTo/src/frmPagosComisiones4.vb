''' <summary>
''' Payments of the commission of the agent in slot 4 of an invoice (frmAsociarFacturaComisionista).
''' The payments of every slot are kept in PagosComisiones against the invoice's commission record,
''' so this is the payments form of frmPagosComisiones under the name its callers use.
''' </summary>
Public Class frmPagosComisiones4
    Inherits frmPagosComisiones

    Public Sub New(ByVal NombreComisionista As String, ByVal idFacturaCom As String, ByVal Tot As String)
        MyBase.New(NombreComisionista, idFacturaCom, Tot)
    End Sub

End Class
