''' <summary>
''' Envía por correo el XML y el PDF de la factura de la agencia aduanal; la factura se busca por la ruta de
''' su XML.
''' </summary>
Public Class frmMailAduana33
    Inherits frmMail33

    Public Sub New(ByVal ArchivoXML As String)
        MyBase.New(ArchivoXML, fnidFacturaPorXML(ArchivoXML))
        Me.Name = "frmMailAduana33"
    End Sub

End Class
