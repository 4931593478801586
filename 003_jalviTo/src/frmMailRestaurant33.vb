''' <summary>
''' Envía por correo el XML y el PDF de la factura del restaurante; la factura se busca por la ruta de
''' su XML.
''' </summary>
Public Class frmMailRestaurant33
    Inherits frmMail33

    Public Sub New(ByVal ArchivoXML As String)
        MyBase.New(ArchivoXML, fnidFacturaPorXML(ArchivoXML))
        Me.Name = "frmMailRestaurant33"
    End Sub

End Class
