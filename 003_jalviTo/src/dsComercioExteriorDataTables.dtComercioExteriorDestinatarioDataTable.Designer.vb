Option Strict Off
Option Explicit On

Partial Public Class dsComercioExteriorDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtComercioExteriorDestinatarioDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtComercioExteriorDestinatarioRow(ByVal idComplementoComercioExterior As Integer, ByVal NumRegIdTribDestinatario As String, ByVal NombreDestintario As String, ByVal CalleDestinatario As String, ByVal EstadoDestinatario As String, ByVal PaisDestinatario As String, ByVal CodigoPostalDestinatario As String) As dtComercioExteriorDestinatarioRow
            Dim rowdtComercioExteriorDestinatarioRow As dtComercioExteriorDestinatarioRow = CType(Me.NewRow,dtComercioExteriorDestinatarioRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idComplementoComercioExterior, NumRegIdTribDestinatario, NombreDestintario, CalleDestinatario, EstadoDestinatario, PaisDestinatario, CodigoPostalDestinatario}
            rowdtComercioExteriorDestinatarioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtComercioExteriorDestinatarioRow)
            Return rowdtComercioExteriorDestinatarioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidComplementoComercioExteriorDestinatario(ByVal idComplementoComercioExteriorDestinatario As Integer) As dtComercioExteriorDestinatarioRow
            Return CType(Me.Rows.Find(New Object() {idComplementoComercioExteriorDestinatario}),dtComercioExteriorDestinatarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtComercioExteriorDestinatarioDataTable = CType(MyBase.Clone,dtComercioExteriorDestinatarioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtComercioExteriorDestinatarioDataTable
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
            Me.columnidComplementoComercioExteriorDestinatario.AutoIncrementSeed = -1
            Me.columnidComplementoComercioExteriorDestinatario.AutoIncrementStep = -1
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
        Public Function NewdtComercioExteriorDestinatarioRow() As dtComercioExteriorDestinatarioRow
            Return CType(Me.NewRow,dtComercioExteriorDestinatarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtComercioExteriorDestinatarioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtComercioExteriorDestinatarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtComercioExteriorDestinatarioRowChanged(Me, New dtComercioExteriorDestinatarioRowChangeEvent(CType(e.Row,dtComercioExteriorDestinatarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtComercioExteriorDestinatarioRowChanging(Me, New dtComercioExteriorDestinatarioRowChangeEvent(CType(e.Row,dtComercioExteriorDestinatarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtComercioExteriorDestinatarioRowDeleted(Me, New dtComercioExteriorDestinatarioRowChangeEvent(CType(e.Row,dtComercioExteriorDestinatarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtComercioExteriorDestinatarioRowDeleting(Me, New dtComercioExteriorDestinatarioRowChangeEvent(CType(e.Row,dtComercioExteriorDestinatarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtComercioExteriorDestinatarioRow(ByVal row As dtComercioExteriorDestinatarioRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsComercioExteriorDataTables = New dsComercioExteriorDataTables
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dtComercioExteriorDestinatarioDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtComercioExteriorMercanciasDataTable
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
            Me.TableName = "dtComercioExteriorMercancias"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtComercioExteriorMercanciasRow
            Get
                Return CType(Me.Rows(index),dtComercioExteriorMercanciasRow)
            End Get
        End Property
        
        Public Event dtComercioExteriorMercanciasRowChanging As dtComercioExteriorMercanciasRowChangeEventHandler
        
        Public Event dtComercioExteriorMercanciasRowChanged As dtComercioExteriorMercanciasRowChangeEventHandler
        
        Public Event dtComercioExteriorMercanciasRowDeleting As dtComercioExteriorMercanciasRowChangeEventHandler
        
        Public Event dtComercioExteriorMercanciasRowDeleted As dtComercioExteriorMercanciasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtComercioExteriorMercanciasRow(ByVal row As dtComercioExteriorMercanciasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtComercioExteriorMercanciasRow(ByVal idComplementoComercioExterior As Integer, ByVal NoIdentificacion As String, ByVal FraccionArancelaria As String, ByVal CantidadAduana As Decimal, ByVal UnidadAduana As String, ByVal ValorUnitarioAduana As Decimal, ByVal ValorDolares As Decimal) As dtComercioExteriorMercanciasRow
            Dim rowdtComercioExteriorMercanciasRow As dtComercioExteriorMercanciasRow = CType(Me.NewRow,dtComercioExteriorMercanciasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idComplementoComercioExterior, NoIdentificacion, FraccionArancelaria, CantidadAduana, UnidadAduana, ValorUnitarioAduana, ValorDolares}
            rowdtComercioExteriorMercanciasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtComercioExteriorMercanciasRow)
            Return rowdtComercioExteriorMercanciasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidComplementoComercioExteriorMercancias(ByVal idComplementoComercioExteriorMercancias As Integer) As dtComercioExteriorMercanciasRow
            Return CType(Me.Rows.Find(New Object() {idComplementoComercioExteriorMercancias}),dtComercioExteriorMercanciasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtComercioExteriorMercanciasDataTable = CType(MyBase.Clone,dtComercioExteriorMercanciasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtComercioExteriorMercanciasDataTable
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
            Me.columnidComplementoComercioExteriorMercancias.AutoIncrementSeed = -1
            Me.columnidComplementoComercioExteriorMercancias.AutoIncrementStep = -1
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
        Public Function NewdtComercioExteriorMercanciasRow() As dtComercioExteriorMercanciasRow
            Return CType(Me.NewRow,dtComercioExteriorMercanciasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtComercioExteriorMercanciasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtComercioExteriorMercanciasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtComercioExteriorMercanciasRowChanged(Me, New dtComercioExteriorMercanciasRowChangeEvent(CType(e.Row,dtComercioExteriorMercanciasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtComercioExteriorMercanciasRowChanging(Me, New dtComercioExteriorMercanciasRowChangeEvent(CType(e.Row,dtComercioExteriorMercanciasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtComercioExteriorMercanciasRowDeleted(Me, New dtComercioExteriorMercanciasRowChangeEvent(CType(e.Row,dtComercioExteriorMercanciasRow), e.Action))
        End Sub
        
    End Class
    
End Class
