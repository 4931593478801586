Option Strict Off
Option Explicit On

Partial Public Class dsComercioExteriorDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaComplementoComercioExteriorDestinatarioDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPFacturaComplementoComercioExteriorDestinatarioRow(ByVal idComplementoComercioExterior As Integer, ByVal NumRegIdTribDestinatario As String, ByVal NombreDestintario As String, ByVal CalleDestinatario As String, ByVal EstadoDestinatario As String, ByVal PaisDestinatario As String, ByVal CodigoPostalDestinatario As String) As SPFacturaComplementoComercioExteriorDestinatarioRow
            Dim rowSPFacturaComplementoComercioExteriorDestinatarioRow As SPFacturaComplementoComercioExteriorDestinatarioRow = CType(Me.NewRow,SPFacturaComplementoComercioExteriorDestinatarioRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idComplementoComercioExterior, NumRegIdTribDestinatario, NombreDestintario, CalleDestinatario, EstadoDestinatario, PaisDestinatario, CodigoPostalDestinatario}
            rowSPFacturaComplementoComercioExteriorDestinatarioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPFacturaComplementoComercioExteriorDestinatarioRow)
            Return rowSPFacturaComplementoComercioExteriorDestinatarioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidComplementoComercioExteriorDestinatario(ByVal idComplementoComercioExteriorDestinatario As Integer) As SPFacturaComplementoComercioExteriorDestinatarioRow
            Return CType(Me.Rows.Find(New Object() {idComplementoComercioExteriorDestinatario}),SPFacturaComplementoComercioExteriorDestinatarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPFacturaComplementoComercioExteriorDestinatarioDataTable = CType(MyBase.Clone,SPFacturaComplementoComercioExteriorDestinatarioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPFacturaComplementoComercioExteriorDestinatarioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidComplementoComercioExteriorDestinatario = MyBase.Columns("idComplementoComercioExteriorDestinatario")
            Me.columnidComplementoComercioExterior = MyBase.Columns("idComplementoComercioExterior")
            Me.columnNumRegIdTribDestinatario = MyBase.Columns("NumRegIdTribDestinatario")
            Me.columnNombreDestintario = MyBase.Columns("NombreDestintario")
            Me.columnCalleDestinatario = MyBase.Columns("CalleDestinatario")
            Me.columnEstadoDestinatario = MyBase.Columns("EstadoDestinatario")
            Me.columnPaisDestinatario = MyBase.Columns("PaisDestinatario")
            Me.columnCodigoPostalDestinatario = MyBase.Columns("CodigoPostalDestinatario")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidComplementoComercioExteriorDestinatario = New Global.System.Data.DataColumn("idComplementoComercioExteriorDestinatario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidComplementoComercioExteriorDestinatario)
            Me.columnidComplementoComercioExterior = New Global.System.Data.DataColumn("idComplementoComercioExterior", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidComplementoComercioExterior)
            Me.columnNumRegIdTribDestinatario = New Global.System.Data.DataColumn("NumRegIdTribDestinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumRegIdTribDestinatario)
            Me.columnNombreDestintario = New Global.System.Data.DataColumn("NombreDestintario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreDestintario)
            Me.columnCalleDestinatario = New Global.System.Data.DataColumn("CalleDestinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalleDestinatario)
            Me.columnEstadoDestinatario = New Global.System.Data.DataColumn("EstadoDestinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstadoDestinatario)
            Me.columnPaisDestinatario = New Global.System.Data.DataColumn("PaisDestinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaisDestinatario)
            Me.columnCodigoPostalDestinatario = New Global.System.Data.DataColumn("CodigoPostalDestinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPostalDestinatario)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidComplementoComercioExteriorDestinatario}, true))
            Me.columnidComplementoComercioExteriorDestinatario.AutoIncrement = true
            Me.columnidComplementoComercioExteriorDestinatario.AllowDBNull = false
            Me.columnidComplementoComercioExteriorDestinatario.ReadOnly = true
            Me.columnidComplementoComercioExteriorDestinatario.Unique = true
            Me.columnidComplementoComercioExterior.AllowDBNull = false
            Me.columnNumRegIdTribDestinatario.MaxLength = 40
            Me.columnNombreDestintario.MaxLength = 300
            Me.columnCalleDestinatario.MaxLength = 100
            Me.columnEstadoDestinatario.MaxLength = 30
            Me.columnPaisDestinatario.MaxLength = 3
            Me.columnCodigoPostalDestinatario.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPFacturaComplementoComercioExteriorDestinatarioRow() As SPFacturaComplementoComercioExteriorDestinatarioRow
            Return CType(Me.NewRow,SPFacturaComplementoComercioExteriorDestinatarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPFacturaComplementoComercioExteriorDestinatarioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPFacturaComplementoComercioExteriorDestinatarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPFacturaComplementoComercioExteriorDestinatarioRowChangedEvent) Is Nothing) Then
                RaiseEvent SPFacturaComplementoComercioExteriorDestinatarioRowChanged(Me, New SPFacturaComplementoComercioExteriorDestinatarioRowChangeEvent(CType(e.Row,SPFacturaComplementoComercioExteriorDestinatarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPFacturaComplementoComercioExteriorDestinatarioRowChangingEvent) Is Nothing) Then
                RaiseEvent SPFacturaComplementoComercioExteriorDestinatarioRowChanging(Me, New SPFacturaComplementoComercioExteriorDestinatarioRowChangeEvent(CType(e.Row,SPFacturaComplementoComercioExteriorDestinatarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPFacturaComplementoComercioExteriorDestinatarioRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPFacturaComplementoComercioExteriorDestinatarioRowDeleted(Me, New SPFacturaComplementoComercioExteriorDestinatarioRowChangeEvent(CType(e.Row,SPFacturaComplementoComercioExteriorDestinatarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPFacturaComplementoComercioExteriorDestinatarioRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPFacturaComplementoComercioExteriorDestinatarioRowDeleting(Me, New SPFacturaComplementoComercioExteriorDestinatarioRowChangeEvent(CType(e.Row,SPFacturaComplementoComercioExteriorDestinatarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPFacturaComplementoComercioExteriorDestinatarioRow(ByVal row As SPFacturaComplementoComercioExteriorDestinatarioRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsComercioExteriorDataTables = New dsComercioExteriorDataTables()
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
            attribute2.FixedValue = "SPFacturaComplementoComercioExteriorDestinatarioDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPFacturaComplementoComercioExteriorMercanciasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidComplementoComercioExteriorMercancias As Global.System.Data.DataColumn
        
        Private columnidComplementoComercioExterior As Global.System.Data.DataColumn
        
        Private columnNoIdentificacion As Global.System.Data.DataColumn
        
        Private columnFraccionArancelaria As Global.System.Data.DataColumn
        
        Private columnCantidadAduana As Global.System.Data.DataColumn
        
        Private columnUnidadAduana As Global.System.Data.DataColumn
        
        Private columnValorUnitarioAduana As Global.System.Data.DataColumn
        
        Private columnValorDolares As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPFacturaComplementoComercioExteriorMercancias"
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
        Public ReadOnly Property idComplementoComercioExteriorMercanciasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComplementoComercioExteriorMercancias
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idComplementoComercioExteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComplementoComercioExterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoIdentificacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoIdentificacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FraccionArancelariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFraccionArancelaria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantidadAduanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadAduana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnidadAduanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidadAduana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValorUnitarioAduanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorUnitarioAduana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValorDolaresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorDolares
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPFacturaComplementoComercioExteriorMercanciasRow
            Get
                Return CType(Me.Rows(index),SPFacturaComplementoComercioExteriorMercanciasRow)
            End Get
        End Property
        
        Public Event SPFacturaComplementoComercioExteriorMercanciasRowChanging As SPFacturaComplementoComercioExteriorMercanciasRowChangeEventHandler
        
        Public Event SPFacturaComplementoComercioExteriorMercanciasRowChanged As SPFacturaComplementoComercioExteriorMercanciasRowChangeEventHandler
        
        Public Event SPFacturaComplementoComercioExteriorMercanciasRowDeleting As SPFacturaComplementoComercioExteriorMercanciasRowChangeEventHandler
        
        Public Event SPFacturaComplementoComercioExteriorMercanciasRowDeleted As SPFacturaComplementoComercioExteriorMercanciasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPFacturaComplementoComercioExteriorMercanciasRow(ByVal row As SPFacturaComplementoComercioExteriorMercanciasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPFacturaComplementoComercioExteriorMercanciasRow(ByVal idComplementoComercioExterior As Integer, ByVal NoIdentificacion As String, ByVal FraccionArancelaria As String, ByVal CantidadAduana As Decimal, ByVal UnidadAduana As String, ByVal ValorUnitarioAduana As Decimal, ByVal ValorDolares As Decimal) As SPFacturaComplementoComercioExteriorMercanciasRow
            Dim rowSPFacturaComplementoComercioExteriorMercanciasRow As SPFacturaComplementoComercioExteriorMercanciasRow = CType(Me.NewRow,SPFacturaComplementoComercioExteriorMercanciasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idComplementoComercioExterior, NoIdentificacion, FraccionArancelaria, CantidadAduana, UnidadAduana, ValorUnitarioAduana, ValorDolares}
            rowSPFacturaComplementoComercioExteriorMercanciasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPFacturaComplementoComercioExteriorMercanciasRow)
            Return rowSPFacturaComplementoComercioExteriorMercanciasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidComplementoComercioExteriorMercancias(ByVal idComplementoComercioExteriorMercancias As Integer) As SPFacturaComplementoComercioExteriorMercanciasRow
            Return CType(Me.Rows.Find(New Object() {idComplementoComercioExteriorMercancias}),SPFacturaComplementoComercioExteriorMercanciasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPFacturaComplementoComercioExteriorMercanciasDataTable = CType(MyBase.Clone,SPFacturaComplementoComercioExteriorMercanciasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPFacturaComplementoComercioExteriorMercanciasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidComplementoComercioExteriorMercancias = MyBase.Columns("idComplementoComercioExteriorMercancias")
            Me.columnidComplementoComercioExterior = MyBase.Columns("idComplementoComercioExterior")
            Me.columnNoIdentificacion = MyBase.Columns("NoIdentificacion")
            Me.columnFraccionArancelaria = MyBase.Columns("FraccionArancelaria")
            Me.columnCantidadAduana = MyBase.Columns("CantidadAduana")
            Me.columnUnidadAduana = MyBase.Columns("UnidadAduana")
            Me.columnValorUnitarioAduana = MyBase.Columns("ValorUnitarioAduana")
            Me.columnValorDolares = MyBase.Columns("ValorDolares")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidComplementoComercioExteriorMercancias = New Global.System.Data.DataColumn("idComplementoComercioExteriorMercancias", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidComplementoComercioExteriorMercancias)
            Me.columnidComplementoComercioExterior = New Global.System.Data.DataColumn("idComplementoComercioExterior", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidComplementoComercioExterior)
            Me.columnNoIdentificacion = New Global.System.Data.DataColumn("NoIdentificacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoIdentificacion)
            Me.columnFraccionArancelaria = New Global.System.Data.DataColumn("FraccionArancelaria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFraccionArancelaria)
            Me.columnCantidadAduana = New Global.System.Data.DataColumn("CantidadAduana", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadAduana)
            Me.columnUnidadAduana = New Global.System.Data.DataColumn("UnidadAduana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidadAduana)
            Me.columnValorUnitarioAduana = New Global.System.Data.DataColumn("ValorUnitarioAduana", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorUnitarioAduana)
            Me.columnValorDolares = New Global.System.Data.DataColumn("ValorDolares", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorDolares)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidComplementoComercioExteriorMercancias}, true))
            Me.columnidComplementoComercioExteriorMercancias.AutoIncrement = true
            Me.columnidComplementoComercioExteriorMercancias.AllowDBNull = false
            Me.columnidComplementoComercioExteriorMercancias.ReadOnly = true
            Me.columnidComplementoComercioExteriorMercancias.Unique = true
            Me.columnidComplementoComercioExterior.AllowDBNull = false
            Me.columnNoIdentificacion.AllowDBNull = false
            Me.columnNoIdentificacion.MaxLength = 100
            Me.columnFraccionArancelaria.MaxLength = 50
            Me.columnUnidadAduana.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPFacturaComplementoComercioExteriorMercanciasRow() As SPFacturaComplementoComercioExteriorMercanciasRow
            Return CType(Me.NewRow,SPFacturaComplementoComercioExteriorMercanciasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPFacturaComplementoComercioExteriorMercanciasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPFacturaComplementoComercioExteriorMercanciasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPFacturaComplementoComercioExteriorMercanciasRowChangedEvent) Is Nothing) Then
                RaiseEvent SPFacturaComplementoComercioExteriorMercanciasRowChanged(Me, New SPFacturaComplementoComercioExteriorMercanciasRowChangeEvent(CType(e.Row,SPFacturaComplementoComercioExteriorMercanciasRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
