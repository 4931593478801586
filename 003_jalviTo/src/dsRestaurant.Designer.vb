Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsRestaurant"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dsRestaurant
    Inherits Global.System.Data.DataSet
    
    Private tableSPRestaurantImprimirCuenta As SPRestaurantImprimirCuentaDataTable
    
    Private tableSPRestaurantImprimirComandas As SPRestaurantImprimirComandasDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("SPRestaurantImprimirCuenta")) Is Nothing) Then
                MyBase.Tables.Add(New SPRestaurantImprimirCuentaDataTable(ds.Tables("SPRestaurantImprimirCuenta")))
            End If
            If (Not (ds.Tables("SPRestaurantImprimirComandas")) Is Nothing) Then
                MyBase.Tables.Add(New SPRestaurantImprimirComandasDataTable(ds.Tables("SPRestaurantImprimirComandas")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPRestaurantImprimirCuenta() As SPRestaurantImprimirCuentaDataTable
        Get
            Return Me.tableSPRestaurantImprimirCuenta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPRestaurantImprimirComandas() As SPRestaurantImprimirComandasDataTable
        Get
            Return Me.tableSPRestaurantImprimirComandas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsRestaurant = CType(MyBase.Clone,dsRestaurant)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("SPRestaurantImprimirCuenta")) Is Nothing) Then
                MyBase.Tables.Add(New SPRestaurantImprimirCuentaDataTable(ds.Tables("SPRestaurantImprimirCuenta")))
            End If
            If (Not (ds.Tables("SPRestaurantImprimirComandas")) Is Nothing) Then
                MyBase.Tables.Add(New SPRestaurantImprimirComandasDataTable(ds.Tables("SPRestaurantImprimirComandas")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSPRestaurantImprimirCuenta = CType(MyBase.Tables("SPRestaurantImprimirCuenta"),SPRestaurantImprimirCuentaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPRestaurantImprimirCuenta) Is Nothing) Then
                Me.tableSPRestaurantImprimirCuenta.InitVars
            End If
        End If
        Me.tableSPRestaurantImprimirComandas = CType(MyBase.Tables("SPRestaurantImprimirComandas"),SPRestaurantImprimirComandasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPRestaurantImprimirComandas) Is Nothing) Then
                Me.tableSPRestaurantImprimirComandas.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsRestaurant"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsRestaurant.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSPRestaurantImprimirCuenta = New SPRestaurantImprimirCuentaDataTable()
        MyBase.Tables.Add(Me.tableSPRestaurantImprimirCuenta)
        Me.tableSPRestaurantImprimirComandas = New SPRestaurantImprimirComandasDataTable()
        MyBase.Tables.Add(Me.tableSPRestaurantImprimirComandas)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPRestaurantImprimirCuenta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPRestaurantImprimirComandas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsRestaurant = New dsRestaurant()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub SPRestaurantImprimirCuentaRowChangeEventHandler(ByVal sender As Object, ByVal e As SPRestaurantImprimirCuentaRowChangeEvent)
    
    Public Delegate Sub SPRestaurantImprimirComandasRowChangeEventHandler(ByVal sender As Object, ByVal e As SPRestaurantImprimirComandasRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPRestaurantImprimirCuentaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidCuentaDetalle As Global.System.Data.DataColumn
        
        Private columnidCuenta As Global.System.Data.DataColumn
        
        Private columnidProducto As Global.System.Data.DataColumn
        
        Private columnNumeroCuenta As Global.System.Data.DataColumn
        
        Private columnMesa As Global.System.Data.DataColumn
        
        Private columnZona As Global.System.Data.DataColumn
        
        Private columnMesero As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnProducto As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnSubTotalDetalleSinDescuento As Global.System.Data.DataColumn
        
        Private columnPorcientoDescuentoDetalle As Global.System.Data.DataColumn
        
        Private columnDescuentoDetalle As Global.System.Data.DataColumn
        
        Private columnTotalDetalle As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnEmisorNombre As Global.System.Data.DataColumn
        
        Private columnAlias As Global.System.Data.DataColumn
        
        Private columnLeyenda As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPRestaurantImprimirCuenta"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idCuentaDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidCuentaDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idCuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidCuenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroCuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroCuenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZona
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MeseroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubTotalDetalleSinDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotalDetalleSinDescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoDescuentoDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoDescuentoDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescuentoDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuentoDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisorNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisorNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlias
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeyendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeyenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPRestaurantImprimirCuentaRow
            Get
                Return CType(Me.Rows(index),SPRestaurantImprimirCuentaRow)
            End Get
        End Property
        
        Public Event SPRestaurantImprimirCuentaRowChanging As SPRestaurantImprimirCuentaRowChangeEventHandler
        
        Public Event SPRestaurantImprimirCuentaRowChanged As SPRestaurantImprimirCuentaRowChangeEventHandler
        
        Public Event SPRestaurantImprimirCuentaRowDeleting As SPRestaurantImprimirCuentaRowChangeEventHandler
        
        Public Event SPRestaurantImprimirCuentaRowDeleted As SPRestaurantImprimirCuentaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPRestaurantImprimirCuentaRow(ByVal row As SPRestaurantImprimirCuentaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPRestaurantImprimirCuentaRow(ByVal idCuenta As Integer, ByVal idProducto As Integer, ByVal NumeroCuenta As Integer, ByVal Mesa As String, ByVal Zona As String, ByVal Mesero As String, ByVal Fecha As Date, ByVal Producto As String, ByVal Cantidad As Decimal, ByVal Precio As Decimal, ByVal SubTotalDetalleSinDescuento As Decimal, ByVal PorcientoDescuentoDetalle As Decimal, ByVal DescuentoDetalle As Decimal, ByVal TotalDetalle As Decimal, ByVal Observaciones As String, ByVal EmisorNombre As String, ByVal _Alias As String, ByVal Leyenda As String) As SPRestaurantImprimirCuentaRow
            Dim rowSPRestaurantImprimirCuentaRow As SPRestaurantImprimirCuentaRow = CType(Me.NewRow,SPRestaurantImprimirCuentaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idCuenta, idProducto, NumeroCuenta, Mesa, Zona, Mesero, Fecha, Producto, Cantidad, Precio, SubTotalDetalleSinDescuento, PorcientoDescuentoDetalle, DescuentoDetalle, TotalDetalle, Observaciones, EmisorNombre, _Alias, Leyenda}
            rowSPRestaurantImprimirCuentaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPRestaurantImprimirCuentaRow)
            Return rowSPRestaurantImprimirCuentaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidCuentaDetalle(ByVal idCuentaDetalle As Integer) As SPRestaurantImprimirCuentaRow
            Return CType(Me.Rows.Find(New Object() {idCuentaDetalle}),SPRestaurantImprimirCuentaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPRestaurantImprimirCuentaDataTable = CType(MyBase.Clone,SPRestaurantImprimirCuentaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPRestaurantImprimirCuentaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidCuentaDetalle = MyBase.Columns("idCuentaDetalle")
            Me.columnidCuenta = MyBase.Columns("idCuenta")
            Me.columnidProducto = MyBase.Columns("idProducto")
            Me.columnNumeroCuenta = MyBase.Columns("NumeroCuenta")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnZona = MyBase.Columns("Zona")
            Me.columnMesero = MyBase.Columns("Mesero")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnProducto = MyBase.Columns("Producto")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnSubTotalDetalleSinDescuento = MyBase.Columns("SubTotalDetalleSinDescuento")
            Me.columnPorcientoDescuentoDetalle = MyBase.Columns("PorcientoDescuentoDetalle")
            Me.columnDescuentoDetalle = MyBase.Columns("DescuentoDetalle")
            Me.columnTotalDetalle = MyBase.Columns("TotalDetalle")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnEmisorNombre = MyBase.Columns("EmisorNombre")
            Me.columnAlias = MyBase.Columns("Alias")
            Me.columnLeyenda = MyBase.Columns("Leyenda")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidCuentaDetalle = New Global.System.Data.DataColumn("idCuentaDetalle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidCuentaDetalle)
            Me.columnidCuenta = New Global.System.Data.DataColumn("idCuenta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidCuenta)
            Me.columnidProducto = New Global.System.Data.DataColumn("idProducto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidProducto)
            Me.columnNumeroCuenta = New Global.System.Data.DataColumn("NumeroCuenta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroCuenta)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnZona = New Global.System.Data.DataColumn("Zona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZona)
            Me.columnMesero = New Global.System.Data.DataColumn("Mesero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesero)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnProducto = New Global.System.Data.DataColumn("Producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnSubTotalDetalleSinDescuento = New Global.System.Data.DataColumn("SubTotalDetalleSinDescuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotalDetalleSinDescuento)
            Me.columnPorcientoDescuentoDetalle = New Global.System.Data.DataColumn("PorcientoDescuentoDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcientoDescuentoDetalle)
            Me.columnDescuentoDetalle = New Global.System.Data.DataColumn("DescuentoDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuentoDetalle)
            Me.columnTotalDetalle = New Global.System.Data.DataColumn("TotalDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDetalle)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnEmisorNombre = New Global.System.Data.DataColumn("EmisorNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisorNombre)
            Me.columnAlias = New Global.System.Data.DataColumn("Alias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnAlias.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "AliasColumn")
            Me.columnAlias.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnAlias")
            Me.columnAlias.ExtendedProperties.Add("Generator_UserColumnName", "Alias")
            MyBase.Columns.Add(Me.columnAlias)
            Me.columnLeyenda = New Global.System.Data.DataColumn("Leyenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeyenda)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidCuentaDetalle}, true))
            Me.columnidCuentaDetalle.AutoIncrement = true
            Me.columnidCuentaDetalle.AllowDBNull = false
            Me.columnidCuentaDetalle.ReadOnly = true
            Me.columnidCuentaDetalle.Unique = true
            Me.columnidCuenta.AllowDBNull = false
            Me.columnidProducto.AllowDBNull = false
            Me.columnNumeroCuenta.AllowDBNull = false
            Me.columnMesa.AllowDBNull = false
            Me.columnMesa.MaxLength = 100
            Me.columnZona.AllowDBNull = false
            Me.columnZona.MaxLength = 100
            Me.columnMesero.AllowDBNull = false
            Me.columnMesero.MaxLength = 100
            Me.columnFecha.AllowDBNull = false
            Me.columnProducto.AllowDBNull = false
            Me.columnProducto.MaxLength = 1000
            Me.columnCantidad.AllowDBNull = false
            Me.columnPrecio.AllowDBNull = false
            Me.columnSubTotalDetalleSinDescuento.AllowDBNull = false
            Me.columnPorcientoDescuentoDetalle.AllowDBNull = false
            Me.columnDescuentoDetalle.AllowDBNull = false
            Me.columnTotalDetalle.AllowDBNull = false
            Me.columnObservaciones.MaxLength = 1000
            Me.columnEmisorNombre.MaxLength = 300
            Me.columnAlias.ReadOnly = true
            Me.columnAlias.MaxLength = 300
            Me.columnLeyenda.ReadOnly = true
            Me.columnLeyenda.MaxLength = 1000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPRestaurantImprimirCuentaRow() As SPRestaurantImprimirCuentaRow
            Return CType(Me.NewRow,SPRestaurantImprimirCuentaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPRestaurantImprimirCuentaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPRestaurantImprimirCuentaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SPRestaurantImprimirCuentaRowChanged(Me, New SPRestaurantImprimirCuentaRowChangeEvent(CType(e.Row,SPRestaurantImprimirCuentaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SPRestaurantImprimirCuentaRowChanging(Me, New SPRestaurantImprimirCuentaRowChangeEvent(CType(e.Row,SPRestaurantImprimirCuentaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SPRestaurantImprimirCuentaRowDeleted(Me, New SPRestaurantImprimirCuentaRowChangeEvent(CType(e.Row,SPRestaurantImprimirCuentaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SPRestaurantImprimirCuentaRowDeleting(Me, New SPRestaurantImprimirCuentaRowChangeEvent(CType(e.Row,SPRestaurantImprimirCuentaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPRestaurantImprimirCuentaRow(ByVal row As SPRestaurantImprimirCuentaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsRestaurant = New dsRestaurant()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SPRestaurantImprimirCuentaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPRestaurantImprimirCuentaRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPRestaurantImprimirCuenta As SPRestaurantImprimirCuentaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPRestaurantImprimirCuenta = CType(Me.Table,SPRestaurantImprimirCuentaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idCuentaDetalle() As Integer
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirCuenta.idCuentaDetalleColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.idCuentaDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idCuenta() As Integer
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirCuenta.idCuentaColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.idCuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idProducto() As Integer
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirCuenta.idProductoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.idProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroCuenta() As Integer
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirCuenta.NumeroCuentaColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.NumeroCuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mesa() As String
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirCuenta.MesaColumn),String)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.MesaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zona() As String
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirCuenta.ZonaColumn),String)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.ZonaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mesero() As String
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirCuenta.MeseroColumn),String)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.MeseroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirCuenta.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Producto() As String
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirCuenta.ProductoColumn),String)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.ProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirCuenta.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Precio() As Decimal
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirCuenta.PrecioColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.PrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotalDetalleSinDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirCuenta.SubTotalDetalleSinDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.SubTotalDetalleSinDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoDescuentoDetalle() As Decimal
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirCuenta.PorcientoDescuentoDetalleColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.PorcientoDescuentoDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescuentoDetalle() As Decimal
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirCuenta.DescuentoDetalleColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.DescuentoDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalDetalle() As Decimal
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirCuenta.TotalDetalleColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.TotalDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRestaurantImprimirCuenta.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'SPRestaurantImprimirCuenta' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRestaurantImprimirCuenta.EmisorNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorNombre' de la tabla 'SPRestaurantImprimirCuenta' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.EmisorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Alias() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRestaurantImprimirCuenta.AliasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Alias' de la tabla 'SPRestaurantImprimirCuenta' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.AliasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Leyenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRestaurantImprimirCuenta.LeyendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Leyenda' de la tabla 'SPRestaurantImprimirCuenta' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirCuenta.LeyendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableSPRestaurantImprimirCuenta.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tableSPRestaurantImprimirCuenta.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPRestaurantImprimirCuenta.EmisorNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorNombreNull()
            Me(Me.tableSPRestaurantImprimirCuenta.EmisorNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_AliasNull() As Boolean
            Return Me.IsNull(Me.tableSPRestaurantImprimirCuenta.AliasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_AliasNull()
            Me(Me.tableSPRestaurantImprimirCuenta.AliasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeyendaNull() As Boolean
            Return Me.IsNull(Me.tableSPRestaurantImprimirCuenta.LeyendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeyendaNull()
            Me(Me.tableSPRestaurantImprimirCuenta.LeyendaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPRestaurantImprimirComandasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidComandaDetalle As Global.System.Data.DataColumn
        
        Private columnidComanda As Global.System.Data.DataColumn
        
        Private columnidProducto As Global.System.Data.DataColumn
        
        Private columnNumeroComanda As Global.System.Data.DataColumn
        
        Private columnObservacionesComanda As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnMesa As Global.System.Data.DataColumn
        
        Private columnZona As Global.System.Data.DataColumn
        
        Private columnMesero As Global.System.Data.DataColumn
        
        Private columnFamilia As Global.System.Data.DataColumn
        
        Private columnZonaImpresion As Global.System.Data.DataColumn
        
        Private columnRuta As Global.System.Data.DataColumn
        
        Private columnProducto As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnTotalDetalleSinDescuento As Global.System.Data.DataColumn
        
        Private columnPorcientoDescuentoDetalle As Global.System.Data.DataColumn
        
        Private columnDescuentoDetalle As Global.System.Data.DataColumn
        
        Private columnTotalDetalleConDescuento As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnesModificadorDe As Global.System.Data.DataColumn
        
        Private columnesComplementoDe As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPRestaurantImprimirComandas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idComandaDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComandaDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComanda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroComanda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservacionesComanda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZona
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MeseroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamilia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZonaImpresionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZonaImpresion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalDetalleSinDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDetalleSinDescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoDescuentoDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoDescuentoDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescuentoDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuentoDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalDetalleConDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDetalleConDescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property esModificadorDeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnesModificadorDe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property esComplementoDeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnesComplementoDe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPRestaurantImprimirComandasRow
            Get
                Return CType(Me.Rows(index),SPRestaurantImprimirComandasRow)
            End Get
        End Property
        
        Public Event SPRestaurantImprimirComandasRowChanging As SPRestaurantImprimirComandasRowChangeEventHandler
        
        Public Event SPRestaurantImprimirComandasRowChanged As SPRestaurantImprimirComandasRowChangeEventHandler
        
        Public Event SPRestaurantImprimirComandasRowDeleting As SPRestaurantImprimirComandasRowChangeEventHandler
        
        Public Event SPRestaurantImprimirComandasRowDeleted As SPRestaurantImprimirComandasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPRestaurantImprimirComandasRow(ByVal row As SPRestaurantImprimirComandasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPRestaurantImprimirComandasRow(ByVal idComanda As Integer, ByVal idProducto As Integer, ByVal NumeroComanda As Integer, ByVal ObservacionesComanda As String, ByVal Fecha As Date, ByVal Mesa As String, ByVal Zona As String, ByVal Mesero As String, ByVal Familia As String, ByVal ZonaImpresion As String, ByVal Ruta As String, ByVal Producto As String, ByVal Cantidad As Decimal, ByVal Precio As Decimal, ByVal TotalDetalleSinDescuento As Decimal, ByVal PorcientoDescuentoDetalle As Decimal, ByVal DescuentoDetalle As Decimal, ByVal TotalDetalleConDescuento As Decimal, ByVal Observaciones As String, ByVal esModificadorDe As Integer, ByVal esComplementoDe As Integer) As SPRestaurantImprimirComandasRow
            Dim rowSPRestaurantImprimirComandasRow As SPRestaurantImprimirComandasRow = CType(Me.NewRow,SPRestaurantImprimirComandasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idComanda, idProducto, NumeroComanda, ObservacionesComanda, Fecha, Mesa, Zona, Mesero, Familia, ZonaImpresion, Ruta, Producto, Cantidad, Precio, TotalDetalleSinDescuento, PorcientoDescuentoDetalle, DescuentoDetalle, TotalDetalleConDescuento, Observaciones, esModificadorDe, esComplementoDe}
            rowSPRestaurantImprimirComandasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPRestaurantImprimirComandasRow)
            Return rowSPRestaurantImprimirComandasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidComandaDetalle(ByVal idComandaDetalle As Integer) As SPRestaurantImprimirComandasRow
            Return CType(Me.Rows.Find(New Object() {idComandaDetalle}),SPRestaurantImprimirComandasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPRestaurantImprimirComandasDataTable = CType(MyBase.Clone,SPRestaurantImprimirComandasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPRestaurantImprimirComandasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidComandaDetalle = MyBase.Columns("idComandaDetalle")
            Me.columnidComanda = MyBase.Columns("idComanda")
            Me.columnidProducto = MyBase.Columns("idProducto")
            Me.columnNumeroComanda = MyBase.Columns("NumeroComanda")
            Me.columnObservacionesComanda = MyBase.Columns("ObservacionesComanda")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnZona = MyBase.Columns("Zona")
            Me.columnMesero = MyBase.Columns("Mesero")
            Me.columnFamilia = MyBase.Columns("Familia")
            Me.columnZonaImpresion = MyBase.Columns("ZonaImpresion")
            Me.columnRuta = MyBase.Columns("Ruta")
            Me.columnProducto = MyBase.Columns("Producto")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnTotalDetalleSinDescuento = MyBase.Columns("TotalDetalleSinDescuento")
            Me.columnPorcientoDescuentoDetalle = MyBase.Columns("PorcientoDescuentoDetalle")
            Me.columnDescuentoDetalle = MyBase.Columns("DescuentoDetalle")
            Me.columnTotalDetalleConDescuento = MyBase.Columns("TotalDetalleConDescuento")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnesModificadorDe = MyBase.Columns("esModificadorDe")
            Me.columnesComplementoDe = MyBase.Columns("esComplementoDe")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidComandaDetalle = New Global.System.Data.DataColumn("idComandaDetalle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidComandaDetalle)
            Me.columnidComanda = New Global.System.Data.DataColumn("idComanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidComanda)
            Me.columnidProducto = New Global.System.Data.DataColumn("idProducto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidProducto)
            Me.columnNumeroComanda = New Global.System.Data.DataColumn("NumeroComanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroComanda)
            Me.columnObservacionesComanda = New Global.System.Data.DataColumn("ObservacionesComanda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservacionesComanda)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnZona = New Global.System.Data.DataColumn("Zona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZona)
            Me.columnMesero = New Global.System.Data.DataColumn("Mesero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesero)
            Me.columnFamilia = New Global.System.Data.DataColumn("Familia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamilia)
            Me.columnZonaImpresion = New Global.System.Data.DataColumn("ZonaImpresion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZonaImpresion)
            Me.columnRuta = New Global.System.Data.DataColumn("Ruta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta)
            Me.columnProducto = New Global.System.Data.DataColumn("Producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnTotalDetalleSinDescuento = New Global.System.Data.DataColumn("TotalDetalleSinDescuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDetalleSinDescuento)
            Me.columnPorcientoDescuentoDetalle = New Global.System.Data.DataColumn("PorcientoDescuentoDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcientoDescuentoDetalle)
            Me.columnDescuentoDetalle = New Global.System.Data.DataColumn("DescuentoDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuentoDetalle)
            Me.columnTotalDetalleConDescuento = New Global.System.Data.DataColumn("TotalDetalleConDescuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDetalleConDescuento)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnesModificadorDe = New Global.System.Data.DataColumn("esModificadorDe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnesModificadorDe)
            Me.columnesComplementoDe = New Global.System.Data.DataColumn("esComplementoDe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnesComplementoDe)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidComandaDetalle}, true))
            Me.columnidComandaDetalle.AutoIncrement = true
            Me.columnidComandaDetalle.AllowDBNull = false
            Me.columnidComandaDetalle.ReadOnly = true
            Me.columnidComandaDetalle.Unique = true
            Me.columnidComanda.AllowDBNull = false
            Me.columnidProducto.AllowDBNull = false
            Me.columnNumeroComanda.AllowDBNull = false
            Me.columnObservacionesComanda.MaxLength = 500
            Me.columnFecha.AllowDBNull = false
            Me.columnMesa.AllowDBNull = false
            Me.columnMesa.MaxLength = 100
            Me.columnZona.AllowDBNull = false
            Me.columnZona.MaxLength = 100
            Me.columnMesero.AllowDBNull = false
            Me.columnMesero.MaxLength = 100
            Me.columnFamilia.AllowDBNull = false
            Me.columnFamilia.MaxLength = 50
            Me.columnZonaImpresion.ReadOnly = true
            Me.columnZonaImpresion.MaxLength = 100
            Me.columnRuta.ReadOnly = true
            Me.columnRuta.MaxLength = 100
            Me.columnProducto.MaxLength = 1000
            Me.columnCantidad.AllowDBNull = false
            Me.columnPrecio.AllowDBNull = false
            Me.columnTotalDetalleSinDescuento.AllowDBNull = false
            Me.columnPorcientoDescuentoDetalle.AllowDBNull = false
            Me.columnDescuentoDetalle.AllowDBNull = false
            Me.columnTotalDetalleConDescuento.AllowDBNull = false
            Me.columnObservaciones.MaxLength = 1000
            Me.columnesModificadorDe.ReadOnly = true
            Me.columnesComplementoDe.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPRestaurantImprimirComandasRow() As SPRestaurantImprimirComandasRow
            Return CType(Me.NewRow,SPRestaurantImprimirComandasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPRestaurantImprimirComandasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPRestaurantImprimirComandasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SPRestaurantImprimirComandasRowChanged(Me, New SPRestaurantImprimirComandasRowChangeEvent(CType(e.Row,SPRestaurantImprimirComandasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SPRestaurantImprimirComandasRowChanging(Me, New SPRestaurantImprimirComandasRowChangeEvent(CType(e.Row,SPRestaurantImprimirComandasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SPRestaurantImprimirComandasRowDeleted(Me, New SPRestaurantImprimirComandasRowChangeEvent(CType(e.Row,SPRestaurantImprimirComandasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SPRestaurantImprimirComandasRowDeleting(Me, New SPRestaurantImprimirComandasRowChangeEvent(CType(e.Row,SPRestaurantImprimirComandasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPRestaurantImprimirComandasRow(ByVal row As SPRestaurantImprimirComandasRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsRestaurant = New dsRestaurant()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SPRestaurantImprimirComandasDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPRestaurantImprimirComandasRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPRestaurantImprimirComandas As SPRestaurantImprimirComandasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPRestaurantImprimirComandas = CType(Me.Table,SPRestaurantImprimirComandasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComandaDetalle() As Integer
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirComandas.idComandaDetalleColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.idComandaDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComanda() As Integer
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirComandas.idComandaColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.idComandaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idProducto() As Integer
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirComandas.idProductoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.idProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroComanda() As Integer
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirComandas.NumeroComandaColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.NumeroComandaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObservacionesComanda() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRestaurantImprimirComandas.ObservacionesComandaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ObservacionesComanda' de la tabla 'SPRestaurantImprimirCo"& _ 
                            "mandas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.ObservacionesComandaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirComandas.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mesa() As String
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirComandas.MesaColumn),String)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.MesaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zona() As String
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirComandas.ZonaColumn),String)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.ZonaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mesero() As String
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirComandas.MeseroColumn),String)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.MeseroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Familia() As String
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirComandas.FamiliaColumn),String)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.FamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZonaImpresion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRestaurantImprimirComandas.ZonaImpresionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ZonaImpresion' de la tabla 'SPRestaurantImprimirComandas'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.ZonaImpresionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ruta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRestaurantImprimirComandas.RutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ruta' de la tabla 'SPRestaurantImprimirComandas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.RutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Producto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRestaurantImprimirComandas.ProductoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Producto' de la tabla 'SPRestaurantImprimirComandas' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.ProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirComandas.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Precio() As Decimal
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirComandas.PrecioColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.PrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalDetalleSinDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirComandas.TotalDetalleSinDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.TotalDetalleSinDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoDescuentoDetalle() As Decimal
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirComandas.PorcientoDescuentoDetalleColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.PorcientoDescuentoDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescuentoDetalle() As Decimal
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirComandas.DescuentoDetalleColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.DescuentoDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalDetalleConDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPRestaurantImprimirComandas.TotalDetalleConDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.TotalDetalleConDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRestaurantImprimirComandas.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'SPRestaurantImprimirComandas"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property esModificadorDe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPRestaurantImprimirComandas.esModificadorDeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'esModificadorDe' de la tabla 'SPRestaurantImprimirComanda"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.esModificadorDeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property esComplementoDe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPRestaurantImprimirComandas.esComplementoDeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'esComplementoDe' de la tabla 'SPRestaurantImprimirComanda"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRestaurantImprimirComandas.esComplementoDeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesComandaNull() As Boolean
            Return Me.IsNull(Me.tableSPRestaurantImprimirComandas.ObservacionesComandaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesComandaNull()
            Me(Me.tableSPRestaurantImprimirComandas.ObservacionesComandaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZonaImpresionNull() As Boolean
            Return Me.IsNull(Me.tableSPRestaurantImprimirComandas.ZonaImpresionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZonaImpresionNull()
            Me(Me.tableSPRestaurantImprimirComandas.ZonaImpresionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutaNull() As Boolean
            Return Me.IsNull(Me.tableSPRestaurantImprimirComandas.RutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutaNull()
            Me(Me.tableSPRestaurantImprimirComandas.RutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductoNull() As Boolean
            Return Me.IsNull(Me.tableSPRestaurantImprimirComandas.ProductoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductoNull()
            Me(Me.tableSPRestaurantImprimirComandas.ProductoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableSPRestaurantImprimirComandas.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tableSPRestaurantImprimirComandas.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsesModificadorDeNull() As Boolean
            Return Me.IsNull(Me.tableSPRestaurantImprimirComandas.esModificadorDeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetesModificadorDeNull()
            Me(Me.tableSPRestaurantImprimirComandas.esModificadorDeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsesComplementoDeNull() As Boolean
            Return Me.IsNull(Me.tableSPRestaurantImprimirComandas.esComplementoDeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetesComplementoDeNull()
            Me(Me.tableSPRestaurantImprimirComandas.esComplementoDeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPRestaurantImprimirCuentaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SPRestaurantImprimirCuentaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SPRestaurantImprimirCuentaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SPRestaurantImprimirCuentaRow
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
    Public Class SPRestaurantImprimirComandasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SPRestaurantImprimirComandasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SPRestaurantImprimirComandasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SPRestaurantImprimirComandasRow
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
