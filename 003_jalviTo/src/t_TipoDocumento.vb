''' <summary>
''' Lacks XmlEnum attributes, so XmlSerializer writes the member names themselves, such as
''' "NotaCredito", not 0–2.
''' </summary>
<System.Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="https://www.interfactura.com/Schemas/Documentos"), _
 System.CodeDom.Compiler.GeneratedCode("xsd", "2.0.50727.3038")> _
Public Enum t_TipoDocumento As Integer
    Factura = 0
    ReciboHonorarios = 1
    NotaCredito = 2
End Enum
