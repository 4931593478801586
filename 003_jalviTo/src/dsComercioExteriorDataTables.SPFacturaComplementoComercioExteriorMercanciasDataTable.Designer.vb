Option Strict Off
Option Explicit On

Partial Public Class dsComercioExteriorDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaComplementoComercioExteriorMercanciasDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SPFacturaComplementoComercioExteriorMercanciasRowChanging(Me, New SPFacturaComplementoComercioExteriorMercanciasRowChangeEvent(CType(e.Row,SPFacturaComplementoComercioExteriorMercanciasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SPFacturaComplementoComercioExteriorMercanciasRowDeleted(Me, New SPFacturaComplementoComercioExteriorMercanciasRowChangeEvent(CType(e.Row,SPFacturaComplementoComercioExteriorMercanciasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SPFacturaComplementoComercioExteriorMercanciasRowDeleting(Me, New SPFacturaComplementoComercioExteriorMercanciasRowChangeEvent(CType(e.Row,SPFacturaComplementoComercioExteriorMercanciasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPFacturaComplementoComercioExteriorMercanciasRow(ByVal row As SPFacturaComplementoComercioExteriorMercanciasRow)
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
            attribute2.FixedValue = "SPFacturaComplementoComercioExteriorMercanciasDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SPFacturaComplementoComercioExteriorPropietarioDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidComplementoComercioExteriorPropietario As Global.System.Data.DataColumn
        
        Private columnidComplementoComercioExterior As Global.System.Data.DataColumn
        
        Private columnNumRegIdTribPropietario As Global.System.Data.DataColumn
        
        Private columnResidenciaFiscalPropietario As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPFacturaComplementoComercioExteriorPropietario"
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
        Public ReadOnly Property idComplementoComercioExteriorPropietarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComplementoComercioExteriorPropietario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idComplementoComercioExteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComplementoComercioExterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumRegIdTribPropietarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumRegIdTribPropietario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResidenciaFiscalPropietarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResidenciaFiscalPropietario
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPFacturaComplementoComercioExteriorPropietarioRow
            Get
                Return CType(Me.Rows(index),SPFacturaComplementoComercioExteriorPropietarioRow)
            End Get
        End Property
        
        Public Event SPFacturaComplementoComercioExteriorPropietarioRowChanging As SPFacturaComplementoComercioExteriorPropietarioRowChangeEventHandler
        
        Public Event SPFacturaComplementoComercioExteriorPropietarioRowChanged As SPFacturaComplementoComercioExteriorPropietarioRowChangeEventHandler
        
        Public Event SPFacturaComplementoComercioExteriorPropietarioRowDeleting As SPFacturaComplementoComercioExteriorPropietarioRowChangeEventHandler
        
        Public Event SPFacturaComplementoComercioExteriorPropietarioRowDeleted As SPFacturaComplementoComercioExteriorPropietarioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPFacturaComplementoComercioExteriorPropietarioRow(ByVal row As SPFacturaComplementoComercioExteriorPropietarioRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPFacturaComplementoComercioExteriorPropietarioRow(ByVal idComplementoComercioExterior As Integer, ByVal NumRegIdTribPropietario As String, ByVal ResidenciaFiscalPropietario As String) As SPFacturaComplementoComercioExteriorPropietarioRow
            Dim rowSPFacturaComplementoComercioExteriorPropietarioRow As SPFacturaComplementoComercioExteriorPropietarioRow = CType(Me.NewRow,SPFacturaComplementoComercioExteriorPropietarioRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idComplementoComercioExterior, NumRegIdTribPropietario, ResidenciaFiscalPropietario}
            rowSPFacturaComplementoComercioExteriorPropietarioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPFacturaComplementoComercioExteriorPropietarioRow)
            Return rowSPFacturaComplementoComercioExteriorPropietarioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidComplementoComercioExteriorPropietario(ByVal idComplementoComercioExteriorPropietario As Integer) As SPFacturaComplementoComercioExteriorPropietarioRow
            Return CType(Me.Rows.Find(New Object() {idComplementoComercioExteriorPropietario}),SPFacturaComplementoComercioExteriorPropietarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPFacturaComplementoComercioExteriorPropietarioDataTable = CType(MyBase.Clone,SPFacturaComplementoComercioExteriorPropietarioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPFacturaComplementoComercioExteriorPropietarioDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidComplementoComercioExteriorPropietario = MyBase.Columns("idComplementoComercioExteriorPropietario")
            Me.columnidComplementoComercioExterior = MyBase.Columns("idComplementoComercioExterior")
            Me.columnNumRegIdTribPropietario = MyBase.Columns("NumRegIdTribPropietario")
            Me.columnResidenciaFiscalPropietario = MyBase.Columns("ResidenciaFiscalPropietario")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidComplementoComercioExteriorPropietario = New Global.System.Data.DataColumn("idComplementoComercioExteriorPropietario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidComplementoComercioExteriorPropietario)
            Me.columnidComplementoComercioExterior = New Global.System.Data.DataColumn("idComplementoComercioExterior", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidComplementoComercioExterior)
            Me.columnNumRegIdTribPropietario = New Global.System.Data.DataColumn("NumRegIdTribPropietario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumRegIdTribPropietario)
            Me.columnResidenciaFiscalPropietario = New Global.System.Data.DataColumn("ResidenciaFiscalPropietario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidenciaFiscalPropietario)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidComplementoComercioExteriorPropietario}, true))
            Me.columnidComplementoComercioExteriorPropietario.AutoIncrement = true
            Me.columnidComplementoComercioExteriorPropietario.AllowDBNull = false
            Me.columnidComplementoComercioExteriorPropietario.ReadOnly = true
            Me.columnidComplementoComercioExteriorPropietario.Unique = true
            Me.columnidComplementoComercioExterior.AllowDBNull = false
            Me.columnNumRegIdTribPropietario.AllowDBNull = false
            Me.columnNumRegIdTribPropietario.MaxLength = 40
            Me.columnResidenciaFiscalPropietario.AllowDBNull = false
            Me.columnResidenciaFiscalPropietario.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPFacturaComplementoComercioExteriorPropietarioRow() As SPFacturaComplementoComercioExteriorPropietarioRow
            Return CType(Me.NewRow,SPFacturaComplementoComercioExteriorPropietarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPFacturaComplementoComercioExteriorPropietarioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPFacturaComplementoComercioExteriorPropietarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SPFacturaComplementoComercioExteriorPropietarioRowChanged(Me, New SPFacturaComplementoComercioExteriorPropietarioRowChangeEvent(CType(e.Row,SPFacturaComplementoComercioExteriorPropietarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SPFacturaComplementoComercioExteriorPropietarioRowChanging(Me, New SPFacturaComplementoComercioExteriorPropietarioRowChangeEvent(CType(e.Row,SPFacturaComplementoComercioExteriorPropietarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SPFacturaComplementoComercioExteriorPropietarioRowDeleted(Me, New SPFacturaComplementoComercioExteriorPropietarioRowChangeEvent(CType(e.Row,SPFacturaComplementoComercioExteriorPropietarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SPFacturaComplementoComercioExteriorPropietarioRowDeleting(Me, New SPFacturaComplementoComercioExteriorPropietarioRowChangeEvent(CType(e.Row,SPFacturaComplementoComercioExteriorPropietarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPFacturaComplementoComercioExteriorPropietarioRow(ByVal row As SPFacturaComplementoComercioExteriorPropietarioRow)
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
            attribute2.FixedValue = "SPFacturaComplementoComercioExteriorPropietarioDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtCFDiRelacionadosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidCFDiRelacionado As Global.System.Data.DataColumn
        
        Private columnidFactura As Global.System.Data.DataColumn
        
        Private columnidFacturaRelacionada As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnUUID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtCFDiRelacionados"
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
        Public ReadOnly Property idCFDiRelacionadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidCFDiRelacionado
            End Get
        End Property
        
        Public Event dtCFDiRelacionadosRowChanging As dtCFDiRelacionadosRowChangeEventHandler
        
        Public Event dtCFDiRelacionadosRowChanged As dtCFDiRelacionadosRowChangeEventHandler
        
        Public Event dtCFDiRelacionadosRowDeleting As dtCFDiRelacionadosRowChangeEventHandler
        
        Public Event dtCFDiRelacionadosRowDeleted As dtCFDiRelacionadosRowChangeEventHandler
        
    End Class
    
End Class
