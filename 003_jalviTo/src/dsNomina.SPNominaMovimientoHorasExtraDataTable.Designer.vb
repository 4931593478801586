Option Strict Off
Option Explicit On

Partial Public Class dsNomina
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPNominaMovimientoHorasExtraDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event SPNominaMovimientoHorasExtraRowDeleted As SPNominaMovimientoHorasExtraRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPNominaMovimientoHorasExtraRow(ByVal row As SPNominaMovimientoHorasExtraRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPNominaMovimientoHorasExtraRow(ByVal idNominaMovimiento As Integer, ByVal Dias As Integer, ByVal TipoHoras As String, ByVal HorasExtra As Integer, ByVal ImportePagadoHorasExtra As Decimal) As SPNominaMovimientoHorasExtraRow
            Dim rowSPNominaMovimientoHorasExtraRow As SPNominaMovimientoHorasExtraRow = CType(Me.NewRow,SPNominaMovimientoHorasExtraRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idNominaMovimiento, Dias, TipoHoras, HorasExtra, ImportePagadoHorasExtra}
            rowSPNominaMovimientoHorasExtraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPNominaMovimientoHorasExtraRow)
            Return rowSPNominaMovimientoHorasExtraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidNominaHoraExtra(ByVal idNominaHoraExtra As Integer) As SPNominaMovimientoHorasExtraRow
            Return CType(Me.Rows.Find(New Object() {idNominaHoraExtra}),SPNominaMovimientoHorasExtraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPNominaMovimientoHorasExtraDataTable = CType(MyBase.Clone,SPNominaMovimientoHorasExtraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPNominaMovimientoHorasExtraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidNominaHoraExtra = MyBase.Columns("idNominaHoraExtra")
            Me.columnidNominaMovimiento = MyBase.Columns("idNominaMovimiento")
            Me.columnDias = MyBase.Columns("Dias")
            Me.columnTipoHoras = MyBase.Columns("TipoHoras")
            Me.columnHorasExtra = MyBase.Columns("HorasExtra")
            Me.columnImportePagadoHorasExtra = MyBase.Columns("ImportePagadoHorasExtra")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidNominaHoraExtra = New Global.System.Data.DataColumn("idNominaHoraExtra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNominaHoraExtra)
            Me.columnidNominaMovimiento = New Global.System.Data.DataColumn("idNominaMovimiento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNominaMovimiento)
            Me.columnDias = New Global.System.Data.DataColumn("Dias", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDias)
            Me.columnTipoHoras = New Global.System.Data.DataColumn("TipoHoras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoHoras)
            Me.columnHorasExtra = New Global.System.Data.DataColumn("HorasExtra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorasExtra)
            Me.columnImportePagadoHorasExtra = New Global.System.Data.DataColumn("ImportePagadoHorasExtra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportePagadoHorasExtra)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidNominaHoraExtra}, true))
            Me.columnidNominaHoraExtra.AutoIncrement = true
            Me.columnidNominaHoraExtra.AllowDBNull = false
            Me.columnidNominaHoraExtra.ReadOnly = true
            Me.columnidNominaHoraExtra.Unique = true
            Me.columnidNominaMovimiento.AllowDBNull = false
            Me.columnDias.AllowDBNull = false
            Me.columnTipoHoras.AllowDBNull = false
            Me.columnTipoHoras.MaxLength = 20
            Me.columnHorasExtra.AllowDBNull = false
            Me.columnImportePagadoHorasExtra.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPNominaMovimientoHorasExtraRow() As SPNominaMovimientoHorasExtraRow
            Return CType(Me.NewRow,SPNominaMovimientoHorasExtraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPNominaMovimientoHorasExtraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPNominaMovimientoHorasExtraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPNominaMovimientoHorasExtraRowChangedEvent) Is Nothing) Then
                RaiseEvent SPNominaMovimientoHorasExtraRowChanged(Me, New SPNominaMovimientoHorasExtraRowChangeEvent(CType(e.Row,SPNominaMovimientoHorasExtraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPNominaMovimientoHorasExtraRowChangingEvent) Is Nothing) Then
                RaiseEvent SPNominaMovimientoHorasExtraRowChanging(Me, New SPNominaMovimientoHorasExtraRowChangeEvent(CType(e.Row,SPNominaMovimientoHorasExtraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPNominaMovimientoHorasExtraRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPNominaMovimientoHorasExtraRowDeleted(Me, New SPNominaMovimientoHorasExtraRowChangeEvent(CType(e.Row,SPNominaMovimientoHorasExtraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPNominaMovimientoHorasExtraRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPNominaMovimientoHorasExtraRowDeleting(Me, New SPNominaMovimientoHorasExtraRowChangeEvent(CType(e.Row,SPNominaMovimientoHorasExtraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPNominaMovimientoHorasExtraRow(ByVal row As SPNominaMovimientoHorasExtraRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsNomina = New dsNomina()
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
            attribute2.FixedValue = "SPNominaMovimientoHorasExtraDataTable"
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
    Partial Public Class SPNominaMovimientoIncapacidadDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidNominaIncapacidad As Global.System.Data.DataColumn
        
        Private columnidNominaMovimiento As Global.System.Data.DataColumn
        
        Private columnDiasIncapacidad As Global.System.Data.DataColumn
        
        Private columnTipoIncapacidad As Global.System.Data.DataColumn
        
        Private columnConceptoIncapacidad As Global.System.Data.DataColumn
        
        Private columnDescuentoIncapacidad As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPNominaMovimientoIncapacidad"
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
        Public ReadOnly Property idNominaIncapacidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNominaIncapacidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idNominaMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNominaMovimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiasIncapacidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasIncapacidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoIncapacidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoIncapacidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConceptoIncapacidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConceptoIncapacidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescuentoIncapacidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuentoIncapacidad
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPNominaMovimientoIncapacidadRow
            Get
                Return CType(Me.Rows(index),SPNominaMovimientoIncapacidadRow)
            End Get
        End Property
        
        Public Event SPNominaMovimientoIncapacidadRowChanging As SPNominaMovimientoIncapacidadRowChangeEventHandler
        
        Public Event SPNominaMovimientoIncapacidadRowChanged As SPNominaMovimientoIncapacidadRowChangeEventHandler
        
        Public Event SPNominaMovimientoIncapacidadRowDeleting As SPNominaMovimientoIncapacidadRowChangeEventHandler
        
        Public Event SPNominaMovimientoIncapacidadRowDeleted As SPNominaMovimientoIncapacidadRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPNominaMovimientoIncapacidadRow(ByVal row As SPNominaMovimientoIncapacidadRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPNominaMovimientoIncapacidadRow(ByVal idNominaMovimiento As Integer, ByVal DiasIncapacidad As Decimal, ByVal TipoIncapacidad As String, ByVal ConceptoIncapacidad As String, ByVal DescuentoIncapacidad As Decimal) As SPNominaMovimientoIncapacidadRow
            Dim rowSPNominaMovimientoIncapacidadRow As SPNominaMovimientoIncapacidadRow = CType(Me.NewRow,SPNominaMovimientoIncapacidadRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idNominaMovimiento, DiasIncapacidad, TipoIncapacidad, ConceptoIncapacidad, DescuentoIncapacidad}
            rowSPNominaMovimientoIncapacidadRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPNominaMovimientoIncapacidadRow)
            Return rowSPNominaMovimientoIncapacidadRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidNominaIncapacidad(ByVal idNominaIncapacidad As Integer) As SPNominaMovimientoIncapacidadRow
            Return CType(Me.Rows.Find(New Object() {idNominaIncapacidad}),SPNominaMovimientoIncapacidadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPNominaMovimientoIncapacidadDataTable = CType(MyBase.Clone,SPNominaMovimientoIncapacidadDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPNominaMovimientoIncapacidadDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidNominaIncapacidad = MyBase.Columns("idNominaIncapacidad")
            Me.columnidNominaMovimiento = MyBase.Columns("idNominaMovimiento")
            Me.columnDiasIncapacidad = MyBase.Columns("DiasIncapacidad")
            Me.columnTipoIncapacidad = MyBase.Columns("TipoIncapacidad")
            Me.columnConceptoIncapacidad = MyBase.Columns("ConceptoIncapacidad")
            Me.columnDescuentoIncapacidad = MyBase.Columns("DescuentoIncapacidad")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidNominaIncapacidad = New Global.System.Data.DataColumn("idNominaIncapacidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNominaIncapacidad)
            Me.columnidNominaMovimiento = New Global.System.Data.DataColumn("idNominaMovimiento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNominaMovimiento)
            Me.columnDiasIncapacidad = New Global.System.Data.DataColumn("DiasIncapacidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasIncapacidad)
            Me.columnTipoIncapacidad = New Global.System.Data.DataColumn("TipoIncapacidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoIncapacidad)
            Me.columnConceptoIncapacidad = New Global.System.Data.DataColumn("ConceptoIncapacidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConceptoIncapacidad)
            Me.columnDescuentoIncapacidad = New Global.System.Data.DataColumn("DescuentoIncapacidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuentoIncapacidad)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidNominaIncapacidad}, true))
            Me.columnidNominaIncapacidad.AutoIncrement = true
            Me.columnidNominaIncapacidad.AllowDBNull = false
            Me.columnidNominaIncapacidad.ReadOnly = true
            Me.columnidNominaIncapacidad.Unique = true
            Me.columnidNominaMovimiento.AllowDBNull = false
            Me.columnDiasIncapacidad.AllowDBNull = false
            Me.columnTipoIncapacidad.AllowDBNull = false
            Me.columnTipoIncapacidad.MaxLength = 3
            Me.columnConceptoIncapacidad.AllowDBNull = false
            Me.columnConceptoIncapacidad.MaxLength = 50
            Me.columnDescuentoIncapacidad.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPNominaMovimientoIncapacidadRow() As SPNominaMovimientoIncapacidadRow
            Return CType(Me.NewRow,SPNominaMovimientoIncapacidadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPNominaMovimientoIncapacidadRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPNominaMovimientoIncapacidadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPNominaMovimientoIncapacidadRowChangedEvent) Is Nothing) Then
                RaiseEvent SPNominaMovimientoIncapacidadRowChanged(Me, New SPNominaMovimientoIncapacidadRowChangeEvent(CType(e.Row,SPNominaMovimientoIncapacidadRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPNominaMovimientoIncapacidadRowChangingEvent) Is Nothing) Then
                RaiseEvent SPNominaMovimientoIncapacidadRowChanging(Me, New SPNominaMovimientoIncapacidadRowChangeEvent(CType(e.Row,SPNominaMovimientoIncapacidadRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPNominaMovimientoIncapacidadRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPNominaMovimientoIncapacidadRowDeleted(Me, New SPNominaMovimientoIncapacidadRowChangeEvent(CType(e.Row,SPNominaMovimientoIncapacidadRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPNominaMovimientoIncapacidadRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPNominaMovimientoIncapacidadRowDeleting(Me, New SPNominaMovimientoIncapacidadRowChangeEvent(CType(e.Row,SPNominaMovimientoIncapacidadRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPNominaMovimientoIncapacidadRow(ByVal row As SPNominaMovimientoIncapacidadRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
