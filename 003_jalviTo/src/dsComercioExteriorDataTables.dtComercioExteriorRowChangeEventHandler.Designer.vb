Partial Public Class dsComercioExteriorDataTables
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub dtComercioExteriorRowChangeEventHandler(ByVal sender As Object, ByVal e As dtComercioExteriorRowChangeEvent)
    
    Public Delegate Sub dtComercioExteriorDestinatarioRowChangeEventHandler(ByVal sender As Object, ByVal e As dtComercioExteriorDestinatarioRowChangeEvent)
    
    Public Delegate Sub dtComercioExteriorMercanciasRowChangeEventHandler(ByVal sender As Object, ByVal e As dtComercioExteriorMercanciasRowChangeEvent)
    
    Public Delegate Sub dtComercioExteriorPropietarioRowChangeEventHandler(ByVal sender As Object, ByVal e As dtComercioExteriorPropietarioRowChangeEvent)
    
    Public Delegate Sub SPFacturaComplementoComercioExteriorRowChangeEventHandler(ByVal sender As Object, ByVal e As SPFacturaComplementoComercioExteriorRowChangeEvent)
    
    Public Delegate Sub SPFacturaComplementoComercioExteriorDestinatarioRowChangeEventHandler(ByVal sender As Object, ByVal e As SPFacturaComplementoComercioExteriorDestinatarioRowChangeEvent)
    
    Public Delegate Sub SPFacturaComplementoComercioExteriorMercanciasRowChangeEventHandler(ByVal sender As Object, ByVal e As SPFacturaComplementoComercioExteriorMercanciasRowChangeEvent)
    
    Public Delegate Sub SPFacturaComplementoComercioExteriorPropietarioRowChangeEventHandler(ByVal sender As Object, ByVal e As SPFacturaComplementoComercioExteriorPropietarioRowChangeEvent)
    
    Public Delegate Sub dtCFDiRelacionadosRowChangeEventHandler(ByVal sender As Object, ByVal e As dtCFDiRelacionadosRowChangeEvent)
    
    Partial Public Class SPFacturaComplementoComercioExteriorMercanciasRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantidadAduanaNull()
            Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.CantidadAduanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnidadAduanaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExteriorMercancias.UnidadAduanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnidadAduanaNull()
            Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.UnidadAduanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorUnitarioAduanaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExteriorMercancias.ValorUnitarioAduanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorUnitarioAduanaNull()
            Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.ValorUnitarioAduanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorDolaresNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExteriorMercancias.ValorDolaresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorDolaresNull()
            Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.ValorDolaresColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPFacturaComplementoComercioExteriorPropietarioRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPFacturaComplementoComercioExteriorPropietario As SPFacturaComplementoComercioExteriorPropietarioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPFacturaComplementoComercioExteriorPropietario = CType(Me.Table,SPFacturaComplementoComercioExteriorPropietarioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoComercioExteriorPropietario() As Integer
            Get
                Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorPropietario.idComplementoComercioExteriorPropietarioColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorPropietario.idComplementoComercioExteriorPropietarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoComercioExterior() As Integer
            Get
                Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorPropietario.idComplementoComercioExteriorColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorPropietario.idComplementoComercioExteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumRegIdTribPropietario() As String
            Get
                Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorPropietario.NumRegIdTribPropietarioColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorPropietario.NumRegIdTribPropietarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResidenciaFiscalPropietario() As String
            Get
                Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorPropietario.ResidenciaFiscalPropietarioColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorPropietario.ResidenciaFiscalPropietarioColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtCFDiRelacionadosRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtCFDiRelacionados As dtCFDiRelacionadosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtCFDiRelacionados = CType(Me.Table,dtCFDiRelacionadosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idCFDiRelacionado() As Integer
            Get
                Return CType(Me(Me.tabledtCFDiRelacionados.idCFDiRelacionadoColumn),Integer)
            End Get
            Set
                Me(Me.tabledtCFDiRelacionados.idCFDiRelacionadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFactura() As Integer
            Get
                Return CType(Me(Me.tabledtCFDiRelacionados.idFacturaColumn),Integer)
            End Get
            Set
                Me(Me.tabledtCFDiRelacionados.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFacturaRelacionada() As Integer
            Get
                Return CType(Me(Me.tabledtCFDiRelacionados.idFacturaRelacionadaColumn),Integer)
            End Get
            Set
                Me(Me.tabledtCFDiRelacionados.idFacturaRelacionadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As String
            Get
                Return CType(Me(Me.tabledtCFDiRelacionados.FolioColumn),String)
            End Get
            Set
                Me(Me.tabledtCFDiRelacionados.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UUID() As String
            Get
                Return CType(Me(Me.tabledtCFDiRelacionados.UUIDColumn),String)
            End Get
            Set
                Me(Me.tabledtCFDiRelacionados.UUIDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtComercioExteriorRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtComercioExteriorRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtComercioExteriorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtComercioExteriorRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtComercioExteriorDestinatarioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtComercioExteriorDestinatarioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtComercioExteriorDestinatarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtComercioExteriorDestinatarioRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtComercioExteriorMercanciasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtComercioExteriorMercanciasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtComercioExteriorMercanciasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtComercioExteriorMercanciasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtComercioExteriorPropietarioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtComercioExteriorPropietarioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtComercioExteriorPropietarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtComercioExteriorPropietarioRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPFacturaComplementoComercioExteriorRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SPFacturaComplementoComercioExteriorRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SPFacturaComplementoComercioExteriorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SPFacturaComplementoComercioExteriorRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPFacturaComplementoComercioExteriorDestinatarioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SPFacturaComplementoComercioExteriorDestinatarioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SPFacturaComplementoComercioExteriorDestinatarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SPFacturaComplementoComercioExteriorDestinatarioRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPFacturaComplementoComercioExteriorMercanciasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SPFacturaComplementoComercioExteriorMercanciasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SPFacturaComplementoComercioExteriorMercanciasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SPFacturaComplementoComercioExteriorMercanciasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPFacturaComplementoComercioExteriorPropietarioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SPFacturaComplementoComercioExteriorPropietarioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SPFacturaComplementoComercioExteriorPropietarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SPFacturaComplementoComercioExteriorPropietarioRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtCFDiRelacionadosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtCFDiRelacionadosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtCFDiRelacionadosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtCFDiRelacionadosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
