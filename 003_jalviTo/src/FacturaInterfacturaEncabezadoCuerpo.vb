Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

''' <summary>
''' The Cuerpo (detail line) element of FacturaInterfacturaEncabezado. Nothing fills its lines
''' yet, so it declares no attributes.
''' </summary>
<System.SerializableAttribute(),
 XmlType(AnonymousType:=True, [Namespace]:="https://www.interfactura.com/Schemas/Documentos")>
Partial Public Class FacturaInterfacturaEncabezadoCuerpo
End Class
