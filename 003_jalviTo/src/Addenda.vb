' Defines an object model that XmlSerializer maps to and from an unqualified Addenda XML element,
' so code can build an addenda in memory and write it out, or read one back. Addenda is the root:
' it holds one instance of each section class and a DETALLE array of AddendaLINEA lines. Every
' class only stores values behind public read/write properties and does no validation or
' calculation. Child elements are written in each class's property declaration order, and a
' serializer built for Addenda reaches every nested class through these property types.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

''' <summary>
''' XmlRoot with an empty namespace makes the root element unqualified, and IsNullable True lets the
''' root be marked xsi:nil. AnonymousType keeps this class from becoming a named schema type of its
''' own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=True)> _
Public Class Addenda

    ''' <summary>
    ''' Every section field starts as Nothing, and a section left Nothing is omitted from the
    ''' written XML. A caller must therefore create and assign each section it wants to appear in
    ''' the output.
    ''' </summary>
    Private vERSIONField As AddendaVERSION

    Private fISCALField As AddendaFISCAL

    Private nEGOCIOField As AddendaNEGOCIO

    Private cOMERCIALField As AddendaCOMERCIAL

    Private pROVEEDORField As AddendaPROVEEDOR

    Private aLMACENField As AddendaALMACEN

    ''' <summary>
    ''' Holds the lines in the order they are written. DETALLE replaces the whole array rather than
    ''' growing it, so adding a line means building a new, larger array and assigning it.
    ''' </summary>
    Private dETALLEField() As AddendaLINEA

    Private tOTALField As AddendaTOTAL

    ''' <summary>
    ''' Each property is written as a child element named exactly after the property, in the order
    ''' VERSION, FISCAL, NEGOCIO, COMERCIAL, PROVEEDOR, ALMACEN, DETALLE, TOTAL. Renaming or
    ''' reordering these properties changes the XML produced.
    ''' </summary>
    Public Property VERSION() As AddendaVERSION
        Get
            Return Me.vERSIONField
        End Get
        Set(ByVal value As AddendaVERSION)
            Me.vERSIONField = value
        End Set
    End Property

    Public Property FISCAL() As AddendaFISCAL
        Get
            Return Me.fISCALField
        End Get
        Set(ByVal value As AddendaFISCAL)
            Me.fISCALField = value
        End Set
    End Property

    Public Property NEGOCIO() As AddendaNEGOCIO
        Get
            Return Me.nEGOCIOField
        End Get
        Set(ByVal value As AddendaNEGOCIO)
            Me.nEGOCIOField = value
        End Set
    End Property

    Public Property COMERCIAL() As AddendaCOMERCIAL
        Get
            Return Me.cOMERCIALField
        End Get
        Set(ByVal value As AddendaCOMERCIAL)
            Me.cOMERCIALField = value
        End Set
    End Property

    Public Property PROVEEDOR() As AddendaPROVEEDOR
        Get
            Return Me.pROVEEDORField
        End Get
        Set(ByVal value As AddendaPROVEEDOR)
            Me.pROVEEDORField = value
        End Set
    End Property

    Public Property ALMACEN() As AddendaALMACEN
        Get
            Return Me.aLMACENField
        End Get
        Set(ByVal value As AddendaALMACEN)
            Me.aLMACENField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlArrayItem turns this into a DETALLE wrapper element with one LINEA child per entry; for
    ''' example, a two-entry array yields DETALLE containing two LINEA elements. With IsNullable
    ''' False, a Nothing entry is skipped instead of being written as nil. An empty array gives an
    ''' empty DETALLE element, while Nothing omits DETALLE entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("LINEA", IsNullable:=False)> _
    Public Property DETALLE() As AddendaLINEA()
        Get
            Return Me.dETALLEField
        End Get
        Set(ByVal value As AddendaLINEA())
            Me.dETALLEField = value
        End Set
    End Property

    ''' <summary>
    ''' The TOTAL section is stored exactly as assigned; nothing in this model derives its figures
    ''' from the DETALLE lines or checks them against those lines.
    ''' </summary>
    Public Property TOTAL() As AddendaTOTAL
        Get
            Return Me.tOTALField
        End Get
        Set(ByVal value As AddendaTOTAL)
            Me.tOTALField = value
        End Set
    End Property

End Class

''' <summary>
''' Without an XmlRoot attribute, this class appears in the output only as the VERSION child of
''' Addenda.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Class AddendaVERSION

    Private tIPOField As AddendaVERSIONTIPO

    Private nUMEROField As AddendaVERSIONNUMERO

    Public Property TIPO() As AddendaVERSIONTIPO
        Get
            Return Me.tIPOField
        End Get
        Set(ByVal value As AddendaVERSIONTIPO)
            Me.tIPOField = value
        End Set
    End Property

    Public Property NUMERO() As AddendaVERSIONNUMERO
        Get
            Return Me.nUMEROField
        End Get
        Set(ByVal value As AddendaVERSIONNUMERO)
            Me.nUMEROField = value
        End Set
    End Property

End Class

''' <summary>
''' SERIE, FOLIO, SUSTITUYE and TC are written verbatim as element text, with no format or length
''' checks. A Nothing value leaves the element out, while an empty string still produces an empty
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Class AddendaFISCAL

    Private tIPO_DOCUMENTOField As AddendaFISCALTIPO_DOCUMENTO

    Private sERIEField As String

    Private fOLIOField As String

    Private sUSTITUYEField As String

    Private mONEDAField As AddendaFISCALMONEDA

    Private tcField As String

    Public Property TIPO_DOCUMENTO() As AddendaFISCALTIPO_DOCUMENTO
        Get
            Return Me.tIPO_DOCUMENTOField
        End Get
        Set(ByVal value As AddendaFISCALTIPO_DOCUMENTO)
            Me.tIPO_DOCUMENTOField = value
        End Set
    End Property

    Public Property SERIE() As String
        Get
            Return Me.sERIEField
        End Get
        Set(ByVal value As String)
            Me.sERIEField = value
        End Set
    End Property

    Public Property FOLIO() As String
        Get
            Return Me.fOLIOField
        End Get
        Set(ByVal value As String)
            Me.fOLIOField = value
        End Set
    End Property

    Public Property SUSTITUYE() As String
        Get
            Return Me.sUSTITUYEField
        End Get
        Set(ByVal value As String)
            Me.sUSTITUYEField = value
        End Set
    End Property

    Public Property MONEDA() As AddendaFISCALMONEDA
        Get
            Return Me.mONEDAField
        End Get
        Set(ByVal value As AddendaFISCALMONEDA)
            Me.mONEDAField = value
        End Set
    End Property

    ''' <summary>
    ''' Held as String rather than Decimal, so the serializer applies no numeric formatting; the
    ''' text appears exactly as the caller stored it.
    ''' </summary>
    Public Property TC() As String
        Get
            Return Me.tcField
        End Get
        Set(ByVal value As String)
            Me.tcField = value
        End Set
    End Property

End Class

''' <summary>
''' The string members follow the same rule as in FISCAL: Nothing omits the element, an empty string
''' writes an empty one. The serializer emits them in the order DIVISION, INST_ESP, TIPO, GASTO,
''' PRESUPUESTO.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Class AddendaNEGOCIO

    Private dIVISIONField As String

    Private iNST_ESPField As String

    Private tIPOField As AddendaNEGOCIOTIPO

    ''' <summary>
    ''' GASTO and PRESUPUESTO are plain strings, so any number they contain is neither parsed on
    ''' read nor formatted on write.
    ''' </summary>
    Private gASTOField As String

    Private pRESUPUESTOField As String

    Public Property DIVISION() As String
        Get
            Return Me.dIVISIONField
        End Get
        Set(ByVal value As String)
            Me.dIVISIONField = value
        End Set
    End Property

    Public Property INST_ESP() As String
        Get
            Return Me.iNST_ESPField
        End Get
        Set(ByVal value As String)
            Me.iNST_ESPField = value
        End Set
    End Property

    Public Property TIPO() As AddendaNEGOCIOTIPO
        Get
            Return Me.tIPOField
        End Get
        Set(ByVal value As AddendaNEGOCIOTIPO)
            Me.tIPOField = value
        End Set
    End Property

    Public Property GASTO() As String
        Get
            Return Me.gASTOField
        End Get
        Set(ByVal value As String)
            Me.gASTOField = value
        End Set
    End Property

    Public Property PRESUPUESTO() As String
        Get
            Return Me.pRESUPUESTOField
        End Get
        Set(ByVal value As String)
            Me.pRESUPUESTOField = value
        End Set
    End Property

End Class

''' <summary>
''' All three members are plain strings; the serializer converts none of them, so their text appears
''' in the output unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Class AddendaCOMERCIAL

    Private ocField As String

    Private fOCField As String

    Private ccField As String

    Public Property OC() As String
        Get
            Return Me.ocField
        End Get
        Set(ByVal value As String)
            Me.ocField = value
        End Set
    End Property

    Public Property FOC() As String
        Get
            Return Me.fOCField
        End Get
        Set(ByVal value As String)
            Me.fOCField = value
        End Set
    End Property

    Public Property CC() As String
        Get
            Return Me.ccField
        End Get
        Set(ByVal value As String)
            Me.ccField = value
        End Set
    End Property

End Class

''' <summary>
''' Every member is a string. A PROVEEDOR instance with no member set therefore still serializes,
''' but as an empty PROVEEDOR element rather than being dropped.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Class AddendaPROVEEDOR

    Private nOM_PROVField As String

    Private cORREO_CONTField As String

    Private vERIFICACION_RFCField As String

    Private tELEFONOField As String

    Private gLN_COMPField As String

    Private gLN_PROVField As String

    Private vENDORField As String

    Public Property NOM_PROV() As String
        Get
            Return Me.nOM_PROVField
        End Get
        Set(ByVal value As String)
            Me.nOM_PROVField = value
        End Set
    End Property

    Public Property CORREO_CONT() As String
        Get
            Return Me.cORREO_CONTField
        End Get
        Set(ByVal value As String)
            Me.cORREO_CONTField = value
        End Set
    End Property

    Public Property VERIFICACION_RFC() As String
        Get
            Return Me.vERIFICACION_RFCField
        End Get
        Set(ByVal value As String)
            Me.vERIFICACION_RFCField = value
        End Set
    End Property

    Public Property TELEFONO() As String
        Get
            Return Me.tELEFONOField
        End Get
        Set(ByVal value As String)
            Me.tELEFONOField = value
        End Set
    End Property

    Public Property GLN_COMP() As String
        Get
            Return Me.gLN_COMPField
        End Get
        Set(ByVal value As String)
            Me.gLN_COMPField = value
        End Set
    End Property

    Public Property GLN_PROV() As String
        Get
            Return Me.gLN_PROVField
        End Get
        Set(ByVal value As String)
            Me.gLN_PROVField = value
        End Set
    End Property

    Public Property VENDOR() As String
        Get
            Return Me.vENDORField
        End Get
        Set(ByVal value As String)
            Me.vENDORField = value
        End Set
    End Property

End Class

''' <summary>
''' Five independent string members; nothing in the class ties ENTREGA to ENTREGA_GLN or requires
''' any member to be filled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Class AddendaALMACEN

    Private eNTREGAField As String

    Private eNTREGA_GLNField As String

    Private nOMBRE_ALMField As String

    Private dIR_ALMField As String

    Private cD_ALMField As String

    Public Property ENTREGA() As String
        Get
            Return Me.eNTREGAField
        End Get
        Set(ByVal value As String)
            Me.eNTREGAField = value
        End Set
    End Property

    Public Property ENTREGA_GLN() As String
        Get
            Return Me.eNTREGA_GLNField
        End Get
        Set(ByVal value As String)
            Me.eNTREGA_GLNField = value
        End Set
    End Property

    Public Property NOMBRE_ALM() As String
        Get
            Return Me.nOMBRE_ALMField
        End Get
        Set(ByVal value As String)
            Me.nOMBRE_ALMField = value
        End Set
    End Property

    Public Property DIR_ALM() As String
        Get
            Return Me.dIR_ALMField
        End Get
        Set(ByVal value As String)
            Me.dIR_ALMField = value
        End Set
    End Property

    Public Property CD_ALM() As String
        Get
            Return Me.cD_ALMField
        End Get
        Set(ByVal value As String)
            Me.cD_ALMField = value
        End Set
    End Property

End Class

''' <summary>
''' Decimal members are value types, so each one is always written, as 0 when never assigned. Unlike
''' the string members, they cannot be left out of a LINEA element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Class AddendaLINEA

    Private nUM_LINField As String

    Private cOD_INTField As String

    Private cOD_EXTField As String

    Private cANT_FACTField As Decimal

    Private pRECIO_UField As Decimal

    Private iEPSField As Decimal

    ''' <summary>
    ''' TOTAL_LIN_OUT and TOTAL_LIN_IMP are stored independently of CANT_FACT and PRECIO_U. For
    ''' example, CANT_FACT 3 with PRECIO_U 10.50 does not set either total to 31.50; the caller must
    ''' assign it.
    ''' </summary>
    Private tOTAL_LIN_OUTField As Decimal

    Private tOTAL_LIN_IMPField As Decimal

    Private raField As String

    Private feField As String

    Public Property NUM_LIN() As String
        Get
            Return Me.nUM_LINField
        End Get
        Set(ByVal value As String)
            Me.nUM_LINField = value
        End Set
    End Property

    Public Property COD_INT() As String
        Get
            Return Me.cOD_INTField
        End Get
        Set(ByVal value As String)
            Me.cOD_INTField = value
        End Set
    End Property

    Public Property COD_EXT() As String
        Get
            Return Me.cOD_EXTField
        End Get
        Set(ByVal value As String)
            Me.cOD_EXTField = value
        End Set
    End Property

    Public Property CANT_FACT() As Decimal
        Get
            Return Me.cANT_FACTField
        End Get
        Set(ByVal value As Decimal)
            Me.cANT_FACTField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer writes Decimal values with a period as the decimal separator whatever the
    ''' current culture, so 10.5 appears as 10.5 even on a system that formats numbers with a comma.
    ''' </summary>
    Public Property PRECIO_U() As Decimal
        Get
            Return Me.pRECIO_UField
        End Get
        Set(ByVal value As Decimal)
            Me.pRECIO_UField = value
        End Set
    End Property

    Public Property IEPS() As Decimal
        Get
            Return Me.iEPSField
        End Get
        Set(ByVal value As Decimal)
            Me.iEPSField = value
        End Set
    End Property

    Public Property TOTAL_LIN_OUT() As Decimal
        Get
            Return Me.tOTAL_LIN_OUTField
        End Get
        Set(ByVal value As Decimal)
            Me.tOTAL_LIN_OUTField = value
        End Set
    End Property

    Public Property TOTAL_LIN_IMP() As Decimal
        Get
            Return Me.tOTAL_LIN_IMPField
        End Get
        Set(ByVal value As Decimal)
            Me.tOTAL_LIN_IMPField = value
        End Set
    End Property

    Public Property RA() As String
        Get
            Return Me.raField
        End Get
        Set(ByVal value As String)
            Me.raField = value
        End Set
    End Property

    Public Property FE() As String
        Get
            Return Me.feField
        End Get
        Set(ByVal value As String)
            Me.feField = value
        End Set
    End Property

End Class

''' <summary>
''' Seven Decimal members, each always written. A TOTAL element therefore carries every child even
''' if only GRAN_TOTAL was set, with the rest showing 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Class AddendaTOTAL

    Private sUM_SUBTOTALField As Decimal

    Private iVA_16Field As Decimal

    Private iVA_11Field As Decimal

    Private iMP_IEPSField As Decimal

    Private rET_IVAField As Decimal

    Private rET_ISRField As Decimal

    Private gRAN_TOTALField As Decimal

    Public Property SUM_SUBTOTAL() As Decimal
        Get
            Return Me.sUM_SUBTOTALField
        End Get
        Set(ByVal value As Decimal)
            Me.sUM_SUBTOTALField = value
        End Set
    End Property

    Public Property IVA_16() As Decimal
        Get
            Return Me.iVA_16Field
        End Get
        Set(ByVal value As Decimal)
            Me.iVA_16Field = value
        End Set
    End Property

    Public Property IVA_11() As Decimal
        Get
            Return Me.iVA_11Field
        End Get
        Set(ByVal value As Decimal)
            Me.iVA_11Field = value
        End Set
    End Property

    Public Property IMP_IEPS() As Decimal
        Get
            Return Me.iMP_IEPSField
        End Get
        Set(ByVal value As Decimal)
            Me.iMP_IEPSField = value
        End Set
    End Property

    Public Property RET_IVA() As Decimal
        Get
            Return Me.rET_IVAField
        End Get
        Set(ByVal value As Decimal)
            Me.rET_IVAField = value
        End Set
    End Property

    Public Property RET_ISR() As Decimal
        Get
            Return Me.rET_ISRField
        End Get
        Set(ByVal value As Decimal)
            Me.rET_ISRField = value
        End Set
    End Property

    ''' <summary>
    ''' Not computed from the other members: setting SUM_SUBTOTAL to 100 and IVA_16 to 16 leaves
    ''' GRAN_TOTAL at 0 until it is assigned.
    ''' </summary>
    Public Property GRAN_TOTAL() As Decimal
        Get
            Return Me.gRAN_TOTALField
        End Get
        Set(ByVal value As Decimal)
            Me.gRAN_TOTALField = value
        End Set
    End Property

End Class
