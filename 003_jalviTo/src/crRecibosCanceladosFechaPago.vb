' Typed Crystal Reports document for the embedded crRecibosCanceladosFechaPago.rpt layout. The
' resource properties tell the ReportClass base which embedded definition to load. Seven read-only
' properties expose the report's sections by position, so that code can reach them by name.
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports System.ComponentModel
Public Class crRecibosCanceladosFechaPago
    Inherits ReportClass

    ''' <summary>
    ''' This is the short name of the embedded .rpt. The setter ignores any value, so this resource
    ''' is always the one loaded.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "crRecibosCanceladosFechaPago.rpt"
        End Get

        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' This is fixed at True, and as with the other overrides, assignments are discarded.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)

            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' This is the root namespace plus the file name, and it must match the embedded resource name.
    ''' Renaming the .rpt file or the jalviTo namespace means updating this string and ResourceName
    ''' together.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "jalviTo.crRecibosCanceladosFechaPago.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' These attributes hide the property from the property grid and from designer serialization.
    ''' Each section property looks up ReportDefinition.Sections by index, so the indexes stay
    ''' correct only while the .rpt keeps its sections in this order.
    ''' </summary>
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The group header is at index 2. Together with the footer at index 4, it brackets
            ' Section3 at index 3.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 6 is the last of the seven sections exposed here.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property


End Class
