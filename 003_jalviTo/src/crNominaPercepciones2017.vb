' Wraps a second embedded Crystal Reports layout in a typed class built the same way: fixed
' resource names whose setters ignore assignments, plus read-only accessors for sections of the
' loaded definition. This layout has seven positions, including a group header and footer pair.
' The SectionN names do not follow the indexes once the group sections appear, so callers should
' rely on the index each property reads, not on its number.
Imports Microsoft.VisualBasic
Imports System
Public Class crNominaPercepciones2017
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' File name of the layout; the empty setter means assignments are silently discarded.
            Return "crNominaPercepciones2017.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            ' Fixed at True; any value assigned is ignored.
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            ' Root namespace jalviTo plus the file name from ResourceName; both strings must name
            ' the same report.
            Return "jalviTo.crNominaPercepciones2017.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ' For each section in the report, a property is created that returns
    ' the section object.
    <Global.System.ComponentModel.BrowsableAttribute(False), _
        Global.System.ComponentModel.DesignerSerializationVisibilityAttribute( _
            Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Positions are zero-based and follow the layout order, so Section1 reads index 0.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    ''' <summary>
    ''' Both attributes keep this accessor out of the property browser and out of designer
    ''' serialization, because it only reads the report definition.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(False), _
        Global.System.ComponentModel.DesignerSerializationVisibilityAttribute( _
            Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(False), _
        Global.System.ComponentModel.DesignerSerializationVisibilityAttribute( _
            Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The group header takes index 2, so the next plain section, Section3, reads index 3
            ' instead of 2.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(False), _
        Global.System.ComponentModel.DesignerSerializationVisibilityAttribute( _
            Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section3 sits between the group header at index 2 and the group footer at index 4.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(False), _
        Global.System.ComponentModel.DesignerSerializationVisibilityAttribute( _
            Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The group footer closes the group opened at index 2.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(False), _
        Global.System.ComponentModel.DesignerSerializationVisibilityAttribute( _
            Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section4 reads index 5, not 3, because the two group sections take positions ahead
            ' of it.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(False), _
        Global.System.ComponentModel.DesignerSerializationVisibilityAttribute( _
            Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 6 is the last position this class reads: seven sections in all.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

End Class
