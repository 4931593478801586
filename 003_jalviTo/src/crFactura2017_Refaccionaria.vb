Imports System.ComponentModel

''' <summary>
''' Typed wrapper over the embedded auto-parts layout crFactura2017_Refaccionaria.rpt. It uses the
''' same sixteen-section arrangement as the compact layouts.
''' </summary>
Public Class crFactura2017_Refaccionaria
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' ResourceName pairs with FullResourceName below, and both end in the same file name. Renaming
    ''' the .rpt therefore means editing both strings.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            ' Has to match the .rpt file name. Assignments are ignored, so this value is fixed.
            Return "crFactura2017_Refaccionaria.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Like the other overrides here, the setter discards any assignment, so callers always read
    ''' True.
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
    ''' The setter discards the value, so code can't point an instance at a different embedded
    ''' layout at run time. Every instance loads this one resource.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            ' The namespace prefix and the file name together form the manifest name. A change to
            ' either one breaks loading.
            Return "jalviTo.crFactura2017_Refaccionaria.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Sections are looked up by position. Adding, removing or moving a section in the designer
    ''' changes which section each of these names returns.
    ''' </summary>
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Indexes into Sections are zero-based. Section1 is the first of the sixteen sections,
            ' and Section5 is the sixteenth at index 15.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    ''' <summary>
    ''' Browsable(False) hides each section property from the property grid. Hidden keeps the
    ''' designer from writing it into generated initialization code, so these properties stay
    ''' lookups made at run time.
    ''' </summary>
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    ''' <summary>
    ''' Attribute order differs among these properties but has no effect, because each one carries
    ''' the same two attributes.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The group header is the third section, so it takes index 2. The group footer closes
            ' the group at index 7, after the three detail sections.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Each getter reads ReportDefinition on every call and keeps no cached Section in this
            ' class. The returned object reflects the definition as it stands when the getter
            ' runs.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property DetailSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' DetailSection3 comes before DetailSection1 and DetailSection2 in this layout, at
            ' index 4.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property DetailSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' DetailSection1 and DetailSection2 follow DetailSection3 at indexes 5 and 6. The
            ' digits in these names therefore do not give print order.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property DetailSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' GroupFooterSection1 sits after all three detail sections, so it holds index 7 rather
            ' than following the header directly.
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section4 is index 8, between the group footer and the report footers that start at
            ' index 9.
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The six report footers fill the contiguous indexes 9 through 14.
            ' ReportFooterSectionN returns index N + 8; for example, ReportFooterSection1 gives 9.
            Return Me.ReportDefinition.Sections(9)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(10)
        End Get
    End Property

    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property ReportFooterSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' ReportFooterSection3 gives 3 + 8 = 11, in line with the N + 8 rule for the footers.
            Return Me.ReportDefinition.Sections(11)
        End Get
    End Property

    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property ReportFooterSection4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' ReportFooterSection4 gives 4 + 8 = 12. Inserting a footer before it in the designer
            ' would make this property return a different footer.
            Return Me.ReportDefinition.Sections(12)
        End Get
    End Property

    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property ReportFooterSection5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(13)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooterSection6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' ReportFooterSection6 gives 6 + 8 = 14, the last footer before Section5 at index 15.
            Return Me.ReportDefinition.Sections(14)
        End Get
    End Property

    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Last and highest index. A layout with fewer than 16 sections makes this getter
            ' throw.
            Return Me.ReportDefinition.Sections(15)
        End Get
    End Property
End Class
