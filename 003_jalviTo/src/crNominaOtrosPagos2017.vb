' Exposes an embedded Crystal Reports layout as a typed report class. The three name properties
' tell the report engine which resource to load, and their setters discard any assignment so those
' values stay fixed. The five Section properties return the loaded definition's sections by
' zero-based position, so their meaning depends on the section order stored in the report file.
Imports Microsoft.VisualBasic
Imports System
Public Class crNominaOtrosPagos2017
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' Relative report file name; assigning the property has no effect because the setter
            ' is empty.
            Return "crNominaOtrosPagos2017.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            ' Always returns True whatever is assigned, because the setter ignores its value.
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            ' Manifest resource name: the jalviTo prefix plus the same file name as ResourceName.
            ' The two must stay consistent with how the report is embedded, or the layout cannot
            ' be found.
            Return "jalviTo.crNominaOtrosPagos2017.rpt"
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
            ' Section1 maps to index 0; each following property adds one, so reordering sections
            ' in the layout changes what every property returns.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    ''' <summary>
    ''' These attributes hide the property from the property browser and keep it out of designer
    ''' serialization, since its value comes from the report definition and is not stored state.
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
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(False), _
        Global.System.ComponentModel.DesignerSerializationVisibilityAttribute( _
            Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(False), _
        Global.System.ComponentModel.DesignerSerializationVisibilityAttribute( _
            Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 4 is the highest position this class reads, matching the five sections it
            ' exposes.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

End Class
