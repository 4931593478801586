''' <summary>
''' Maps each XML code text to an enum member, so XmlSerializer reads and writes the quoted strings
''' "01" through "21" and "99" in the ComercioExterior11 namespace rather than member names or
''' numbers. The integer values are only sequential positions, not the codes: Item10 is 9 but
''' serializes as "10", and Item99 is 21. Converting a numeric code straight to this enum therefore
''' gives the wrong member. Any code text not listed here makes deserialization fail.
''' </summary>
<System.Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://www.sat.gob.mx/ComercioExterior11"), _
 System.CodeDom.Compiler.GeneratedCode("xsd", "2.0.50727.3038")> _
Public Enum c_UnidadAduana As Integer

    <System.Xml.Serialization.XmlEnum("01")> _
    Item01 = 0

    <System.Xml.Serialization.XmlEnum("02")> _
    Item02 = 1

    <System.Xml.Serialization.XmlEnum("03")> _
    Item03 = 2

    <System.Xml.Serialization.XmlEnum("04")> _
    Item04 = 3

    <System.Xml.Serialization.XmlEnum("05")> _
    Item05 = 4

    <System.Xml.Serialization.XmlEnum("06")> _
    Item06 = 5

    <System.Xml.Serialization.XmlEnum("07")> _
    Item07 = 6

    <System.Xml.Serialization.XmlEnum("08")> _
    Item08 = 7

    <System.Xml.Serialization.XmlEnum("09")> _
    Item09 = 8

    <System.Xml.Serialization.XmlEnum("10")> _
    Item10 = 9

    <System.Xml.Serialization.XmlEnum("11")> _
    Item11 = 10

    <System.Xml.Serialization.XmlEnum("12")> _
    Item12 = 11

    <System.Xml.Serialization.XmlEnum("13")> _
    Item13 = 12

    <System.Xml.Serialization.XmlEnum("14")> _
    Item14 = 13

    <System.Xml.Serialization.XmlEnum("15")> _
    Item15 = 14

    <System.Xml.Serialization.XmlEnum("16")> _
    Item16 = 15

    <System.Xml.Serialization.XmlEnum("17")> _
    Item17 = 16

    <System.Xml.Serialization.XmlEnum("18")> _
    Item18 = 17

    <System.Xml.Serialization.XmlEnum("19")> _
    Item19 = 18

    <System.Xml.Serialization.XmlEnum("20")> _
    Item20 = 19

    <System.Xml.Serialization.XmlEnum("21")> _
    Item21 = 20

    <System.Xml.Serialization.XmlEnum("99")> _
    Item99 = 21
End Enum
