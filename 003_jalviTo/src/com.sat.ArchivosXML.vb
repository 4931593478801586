''' <summary>
''' Enumerations that fix the exact text XmlSerializer may write for, and accept back from,
''' attribute or element values in several XML vocabularies. Each member's name is that text, unless
''' an XmlEnum attribute supplies different text. Matching is exact and case-sensitive, and text
''' with no matching member makes deserialization throw an InvalidOperationException. XmlType sets
''' the namespace of each enum and, where AnonymousType is True, makes it an inline schema type. No
''' member has an explicit numeric value, so each member's integer is its position from 0, unrelated
''' to its XML text, and the first member is the default of any unassigned field.
''' </summary>
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum AddendaFISCALMONEDA
    ''' <summary>
    ''' PESOS is member 0, so a field of this type that is never assigned holds PESOS and is written
    ''' as that text, not left empty.
    ''' </summary>
    PESOS
    DOLARES
    EUROS
End Enum

''' <summary>
''' Underscores are part of the XML text: NOTA_CREDITO is written and matched as "NOTA_CREDITO", and
''' a space in its place does not match.
''' </summary>
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum AddendaFISCALTIPO_DOCUMENTO
    FACTURA
    NOTA_CREDITO
    NOTA_DEBITO
    RECIBO_ARRENDAMIENTO
    RECIBO_HONORARIOS
    FACTURA_PARCIAL
    CARTA_PORTE
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum AddendaNEGOCIOTIPO
    DI
    ''' <summary>
    ''' The brackets only escape a Visual Basic keyword and are not part of the name, so this member
    ''' is written and read as "IN".
    ''' </summary>
    [IN]
    LO
    OT
End Enum

''' <summary>
''' Member names cannot start with a digit or contain a dot, so each XmlEnum supplies the real text:
''' Item15 is written as "1.5", and an incoming "1.6" has no member and makes deserialization throw.
''' </summary>
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum AddendaVERSIONNUMERO
    <System.Xml.Serialization.XmlEnumAttribute("1.0")> _
    Item10
    <System.Xml.Serialization.XmlEnumAttribute("1.5")> _
    Item15
    <System.Xml.Serialization.XmlEnumAttribute("1.8")> _
    Item18
    ''' <summary>
    ''' Integers follow position, not the text: Item20 is 3 and Item10 is 0, so the integer is not a
    ''' version number and cannot be compared as one.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("2.0")> _
    Item20
End Enum

''' <summary>
''' With a single member, B2B is both the default and the only accepted text, and any other value
''' fails to deserialize.
''' </summary>
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum AddendaVERSIONTIPO
    B2B
End Enum

''' <summary>
''' This enum sets a namespace on XmlType, so it is a separate schema type even where its members
''' resemble another enum's: its Carta_Porte differs from CARTA_PORTE in
''' AddendaFISCALTIPO_DOCUMENTO, and case-sensitive matching accepts only its own spelling.
''' </summary>
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://factura.envasesuniversales.com/addenda/eu", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum AddendaEUTipoFacturaIdFactura

    Factura

    ''' <summary>
    ''' "Nota_Credito" is accepted here, while "NOTA_CREDITO", which is valid for
    ''' AddendaFISCALTIPO_DOCUMENTO, is rejected.
    ''' </summary>
    Nota_Credito

    Recibo_Honorarios

    Carta_Porte
End Enum

''' <summary>
''' Eight members: Con_Pedido is value 0 and therefore the default, and General is value 7.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://factura.envasesuniversales.com/addenda/eu", AnonymousType:=True)> _
Public Enum AddendaEUTipoTransaccionIdTransaccion

    Con_Pedido

    Carta_Porte

    Consignacion

    Sin_Pedido

    Nota_Credito

    Anticipo

    Aduana

    General
End Enum

''' <summary>
''' The same codes sit at different positions in the other enums of this kind, so their integers do
''' not carry over: MXN is 2 here but 0 in FacturaInterfacturaEncabezadoMoneda.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://factura.envasesuniversales.com/addenda/eu", AnonymousType:=True)> _
Public Enum AddendaEUMonedaMonedaCve

    USD

    EUR

    MXN
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tordatra.com", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum AddendaTORDATRARetencion
    ''' <summary>
    ''' Text and position are reversed: Item1 is written as "1" but has integer 0, and Item0 is
    ''' written as "0" but has integer 1. Casting the digit from the text to this enum therefore
    ''' gives the opposite member, and an unassigned field holds Item1.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("1")> _
    Item1
    <System.Xml.Serialization.XmlEnumAttribute("0")> _
    Item0
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tordatra.com", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum AddendaTORDATRABrand
    ''' <summary>
    ''' Member 0 is the default and is written with this exact capitalization; an all-lowercase
    ''' input does not match.
    ''' </summary>
    Tordatra
    Sealand
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/esquemas/retencionpago/1/dividendos", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42")> _
Public Enum DividendosDividOUtilCveTipDivOUtil
    ''' <summary>
    ''' The leading zero is part of the text: Item01 is written as "01", so an input of "1" is
    ''' rejected. Integers run from 0 for Item01 to 5 for Item06.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("01")> _
    Item01
    <System.Xml.Serialization.XmlEnumAttribute("02")> _
    Item02
    <System.Xml.Serialization.XmlEnumAttribute("03")> _
    Item03
    <System.Xml.Serialization.XmlEnumAttribute("04")> _
    Item04
    <System.Xml.Serialization.XmlEnumAttribute("05")> _
    Item05
    <System.Xml.Serialization.XmlEnumAttribute("06")> _
    Item06
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/esquemas/retencionpago/1/dividendos", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42")> _
Public Enum DividendosDividOUtilTipoSocDistrDiv
    ''' <summary>
    ''' An identifier cannot hold a space, so XmlEnum maps SociedadNacional to "Sociedad Nacional",
    ''' and input written without the space does not match.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("Sociedad Nacional")> _
    SociedadNacional
    <System.Xml.Serialization.XmlEnumAttribute("Sociedad Extranjera")> _
    SociedadExtranjera
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/divisas", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum DivisasTipoOperacion
    ''' <summary>
    ''' Lowercase members are matched exactly: "compra" is accepted and "Compra" is rejected.
    ''' </summary>
    compra
    venta
End Enum

''' <summary>
''' The Factura, NotaCredito and ReciboHonorarios groups that follow declare the same members in the
''' same order under separate type names in one namespace. A value from one group must be converted,
''' for example through its integer since the positions line up, before it can go into a field typed
''' by another group.
''' </summary>
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.interfactura.com/Schemas/Documentos", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum FacturaInterfacturaEncabezadoTipoFacturacion

    AUTOS

    GASTOSMEDICOSAUTOS
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.interfactura.com/Schemas/Documentos", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum FacturaInterfacturaEncabezadoMoneda

    MXN

    USD
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.interfactura.com/Schemas/Documentos", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum FacturaInterfacturaEncabezadoImpuestoCodigoMultiple

    ''' <summary>
    ''' TrasladosLocales is the only accepted text and also the default.
    ''' </summary>
    TrasladosLocales
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.interfactura.com/Schemas/Documentos", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum FacturaInterfacturaEncabezadoImpuestoImpLocTrasladado

    ''' <summary>
    ''' XmlEnum restores the space, so the member is written and read as "Impuesto Cedular".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("Impuesto Cedular")> _
    ImpuestoCedular
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.interfactura.com/Schemas/Documentos", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum FacturaInterfacturaEncabezadoProcesoId

    ''' <summary>
    ''' Item200 is written as "200", but its integer value is 0.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("200")> _
    Item200
End Enum

''' <summary>
''' This has the same members and positions as FacturaInterfacturaEncabezadoTipoFacturacion, but it
''' is a distinct type, so the compiler will not assign one to the other directly.
''' </summary>
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.interfactura.com/Schemas/Documentos", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum NotaCreditoInterfacturaEncabezadoTipoFacturacion

    AUTOS

    GASTOSMEDICOSAUTOS
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.interfactura.com/Schemas/Documentos", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum NotaCreditoInterfacturaEncabezadoMoneda

    MXN

    USD
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.interfactura.com/Schemas/Documentos", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum NotaCreditoInterfacturaEncabezadoImpuestoCodigoMultiple

    TrasladosLocales
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.interfactura.com/Schemas/Documentos", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum NotaCreditoInterfacturaEncabezadoImpuestoImpLocTrasladado

    <System.Xml.Serialization.XmlEnumAttribute("Impuesto Cedular")> _
    ImpuestoCedular
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.interfactura.com/Schemas/Documentos", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum NotaCreditoInterfacturaEncabezadoProcesoId

    <System.Xml.Serialization.XmlEnumAttribute("200")> _
    Item200
End Enum

''' <summary>
''' This is the third copy of the same two members; AUTOS is 0 and GASTOSMEDICOSAUTOS is 1 in each
''' copy.
''' </summary>
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.interfactura.com/Schemas/Documentos", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum ReciboHonorariosInterfacturaEncabezadoTipoFacturacion

    AUTOS

    GASTOSMEDICOSAUTOS
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.interfactura.com/Schemas/Documentos", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum ReciboHonorariosInterfacturaEncabezadoMoneda

    MXN

    USD
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.interfactura.com/Schemas/Documentos", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum ReciboHonorariosInterfacturaEncabezadoImpuestoCodigoMultiple

    TrasladosLocales
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.interfactura.com/Schemas/Documentos", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum ReciboHonorariosInterfacturaEncabezadoImpuestoImpLocTrasladado

    <System.Xml.Serialization.XmlEnumAttribute("Impuesto Cedular")> _
    ImpuestoCedular
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.interfactura.com/Schemas/Documentos", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum ReciboHonorariosInterfacturaEncabezadoProcesoId

    <System.Xml.Serialization.XmlEnumAttribute("200")> _
    Item200
End Enum

''' <summary>
''' AnonymousType is left False here and on the next two enums, so XmlSerializer treats each one as
''' a named schema type in its namespace rather than as an inline one.
''' </summary>
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/ine"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum INETipoComite

    <System.Xml.Serialization.XmlEnumAttribute("Ejecutivo Nacional")> _
    EjecutivoNacional

    <System.Xml.Serialization.XmlEnumAttribute("Ejecutivo Estatal")> _
    EjecutivoEstatal

    <System.Xml.Serialization.XmlEnumAttribute("Directivo Estatal")> _
    DirectivoEstatal
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/ine"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum INETipoProceso

    Ordinario

    ''' <summary>
    ''' The non-ASCII letter is part of the XML text, so "Precampana" without the tilde is rejected.
    ''' The source file's encoding must keep the character for the name to compile unchanged.
    ''' </summary>
    Precampaña

    Campaña
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/ine"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum INEEntidadAmbito

    Local

    Federal
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/Pagos"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum c_TipoCadenaPago

    ''' <summary>
    ''' This is the only member: "01" is the one accepted value, and it has integer 0.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("01")> _
    Item01
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/cfd/3"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum c_TipoFactor

    Tasa

    Cuota

    Exento
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/cfd/3"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum c_TipoDeComprobante

    I

    E

    T

    N

    P
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/ComercioExterior11"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum c_TipoOperacion

    ''' <summary>
    ''' Item2 is the only member: it is written as "2" and has integer 0.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("2")> _
    Item2
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/nomina12"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum c_TipoNomina

    O

    E
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/nomina12"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum c_PeriodicidadPago

    <System.Xml.Serialization.XmlEnumAttribute("01")> _
    Item01

    <System.Xml.Serialization.XmlEnumAttribute("02")> _
    Item02

    <System.Xml.Serialization.XmlEnumAttribute("03")> _
    Item03

    <System.Xml.Serialization.XmlEnumAttribute("04")> _
    Item04

    <System.Xml.Serialization.XmlEnumAttribute("05")> _
    Item05

    <System.Xml.Serialization.XmlEnumAttribute("06")> _
    Item06

    <System.Xml.Serialization.XmlEnumAttribute("07")> _
    Item07

    <System.Xml.Serialization.XmlEnumAttribute("08")> _
    Item08

    <System.Xml.Serialization.XmlEnumAttribute("09")> _
    Item09

    ''' <summary>
    ''' The text jumps from "09" to "99", but the integers stay consecutive: Item09 is 8 and Item99
    ''' is 9, so the code cannot be rebuilt from the integer.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("99")> _
    Item99
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/nomina12"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum c_TipoHoras

    <System.Xml.Serialization.XmlEnumAttribute("01")> _
    Item01

    <System.Xml.Serialization.XmlEnumAttribute("02")> _
    Item02

    <System.Xml.Serialization.XmlEnumAttribute("03")> _
    Item03
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/nomina12"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum c_TipoIncapacidad

    <System.Xml.Serialization.XmlEnumAttribute("01")> _
    Item01

    <System.Xml.Serialization.XmlEnumAttribute("02")> _
    Item02

    <System.Xml.Serialization.XmlEnumAttribute("03")> _
    Item03
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/nomina12"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum c_OrigenRecurso

    IP

    ''' <summary>
    ''' The brackets escape the keyword, so the member is written and read as "IF".
    ''' </summary>
    [IF]

    IM
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/nomina12"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum c_RiesgoPuesto

    ''' <summary>
    ''' "1" to "5" map to integers 0 to 4, so casting the parsed digit directly is off by one:
    ''' CType(3, c_RiesgoPuesto) gives Item4, and 5 gives a value with no member.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("1")> _
    Item1

    <System.Xml.Serialization.XmlEnumAttribute("2")> _
    Item2

    <System.Xml.Serialization.XmlEnumAttribute("3")> _
    Item3

    <System.Xml.Serialization.XmlEnumAttribute("4")> _
    Item4

    <System.Xml.Serialization.XmlEnumAttribute("5")> _
    Item5
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/esquemas/retencionpago/1", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42")> _
Public Enum RetencionesReceptorNacionalidad
    Nacional
    Extranjero
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/esquemas/retencionpago/1", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42")> _
Public Enum RetencionesTotalesImpRetenidosImpuesto
    ''' <summary>
    ''' This uses the same zero-padded style as DividendosDividOUtilCveTipDivOUtil, but it is a
    ''' separate three-member type: Item03 is "03" with integer 2.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("01")> _
    Item01
    <System.Xml.Serialization.XmlEnumAttribute("02")> _
    Item02
    <System.Xml.Serialization.XmlEnumAttribute("03")> _
    Item03
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/esquemas/retencionpago/1", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42")> _
Public Enum RetencionesTotalesImpRetenidosTipoPagoRet
    ''' <summary>
    ''' XmlEnum restores the space: Pagodefinitivo is written as "Pago definitivo", and the member
    ''' name itself is never accepted as input.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("Pago definitivo")> _
    Pagodefinitivo
    <System.Xml.Serialization.XmlEnumAttribute("Pago provisional")> _
    Pagoprovisional
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.fact.com.mx/schema/inbursa", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42")> _
Public Enum ReferenciaReceptorSiniestroAfectado
    A
    T
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.zennotro.com/CFD/Addenda/Receptor", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42")> _
Public Enum AddendaZennotroImpuestoRTipo
    ISR
    IVA
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.zennotro.com/CFD/Addenda/Receptor", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42")> _
Public Enum AddendaZennotroImpuestoTTipo
    ''' <summary>
    ''' IVA is member 0 here but member 1 in the enum above, so integers for the same text cannot be
    ''' exchanged between the two types.
    ''' </summary>
    IVA
    IEPS
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://recepcionfe.mabempresa.com/cfd/addenda/v1", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42")> _
Public Enum FacturaMonedaTipoMoneda
    MXN
    USD
    YEN
    VEF
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://recepcionfe.mabempresa.com/cfd/addenda/v1", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42")> _
Public Enum FacturaDescuentosTipo
    ''' <summary>
    ''' NA is member 0 and so the default; it is an ordinary value written as "NA", not an empty
    ''' field.
    ''' </summary>
    NA
    CARGO
    DESCUENTO
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://recepcionfe.mabempresa.com/cfd/addenda/v1", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42")> _
Public Enum FacturaTipoDocumento
    FACTURA
    ''' <summary>
    ''' The text has a space, "NOTA CREDITO", unlike the underscored NOTA_CREDITO used by
    ''' AddendaFISCALTIPO_DOCUMENTO.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("NOTA CREDITO")> _
    NOTACREDITO
    <System.Xml.Serialization.XmlEnumAttribute("NOTA CARGO")> _
    NOTACARGO
End Enum

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/nomina12", AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
Public Enum NominaReceptorSindicalizado
    ''' <summary>
    ''' The accented letter is part of the text, so "Sí" is accepted and "Si" is rejected.
    ''' </summary>
    Sí
    No
End Enum
