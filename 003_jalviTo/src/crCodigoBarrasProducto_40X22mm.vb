''' <summary>
''' Typed wrapper over the embedded crCodigoBarrasProducto_40X22mm.rpt layout, made by
''' CachedcrCodigoBarrasProducto_40X22mm.CreateReport. The engine loads the layout named by
''' ResourceName and FullResourceName, and six properties expose its sections by position. Unlike
''' the other product reports, a DetailSection1 sits at index 3, so Section4 and Section5 shift up
''' one index. Overridden properties return constants and ignore assignments.
''' </summary>
Public Class crCodigoBarrasProducto_40X22mm
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' File name of the embedded layout without the namespace prefix; assignments are thrown away.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "crCodigoBarrasProducto_40X22mm.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
    ''' <summary>
    ''' Fixed at True regardless of what is assigned.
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
    ''' Must equal the root namespace plus ResourceName, e.g. "jalviTo." +
    ''' "crCodigoBarrasProducto_40X22mm.rpt"; it has to stay in step with the embedded file name.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "jalviTo.crCodigoBarrasProducto_40X22mm.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
    ''' <summary>
    ''' Section1 to Section3 read indexes 0 to 2 of ReportDefinition.Sections. Hidden from the
    ''' property grid and from designer serialization by these attributes.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    ''' <summary>
    ''' Takes index 3, the slot Section4 uses in the other product reports.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property DetailSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Reads the definition on each access; nothing is held on this object.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 4, not 3: with DetailSection1 in between, Section4 here corresponds to
            ' Sections(3)'s successor, whereas crCodigoBarrasProducto.Section4 returns
            ' Sections(3).
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 5, so this layout must have at least six sections; removing DetailSection1
            ' from the layout would shift every later section and break this mapping.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
End Class
