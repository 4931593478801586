Option Strict Off
Option Explicit On

Partial Public Class dsPuntoVenta
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPImprimeOperacionCajaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property idOperacionCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidOperacionCaja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MultiplicadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMultiplicador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecibidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibido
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPImprimeOperacionCajaRow
            Get
                Return CType(Me.Rows(index),SPImprimeOperacionCajaRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPImprimeOperacionCajaRow(ByVal row As SPImprimeOperacionCajaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPImprimeOperacionCajaRow(ByVal Observaciones As String, ByVal Operacion As String, ByVal Fecha As Date, ByVal Importe As Decimal, ByVal Multiplicador As Integer, ByVal idUsuario As Integer, ByVal Usuario As String, ByVal Recibido As Decimal) As SPImprimeOperacionCajaRow
            Dim rowSPImprimeOperacionCajaRow As SPImprimeOperacionCajaRow = CType(Me.NewRow,SPImprimeOperacionCajaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Observaciones, Operacion, Fecha, Importe, Multiplicador, idUsuario, Usuario, Recibido}
            rowSPImprimeOperacionCajaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPImprimeOperacionCajaRow)
            Return rowSPImprimeOperacionCajaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidOperacionCaja(ByVal idOperacionCaja As Integer) As SPImprimeOperacionCajaRow
            Return CType(Me.Rows.Find(New Object() {idOperacionCaja}),SPImprimeOperacionCajaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPImprimeOperacionCajaDataTable = CType(MyBase.Clone,SPImprimeOperacionCajaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPImprimeOperacionCajaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidOperacionCaja = MyBase.Columns("idOperacionCaja")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnOperacion = MyBase.Columns("Operacion")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnMultiplicador = MyBase.Columns("Multiplicador")
            Me.columnidUsuario = MyBase.Columns("idUsuario")
            Me.columnUsuario = MyBase.Columns("Usuario")
            Me.columnRecibido = MyBase.Columns("Recibido")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidOperacionCaja = New Global.System.Data.DataColumn("idOperacionCaja", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidOperacionCaja)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnOperacion = New Global.System.Data.DataColumn("Operacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperacion)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnMultiplicador = New Global.System.Data.DataColumn("Multiplicador", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMultiplicador)
            Me.columnidUsuario = New Global.System.Data.DataColumn("idUsuario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidUsuario)
            Me.columnUsuario = New Global.System.Data.DataColumn("Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuario)
            Me.columnRecibido = New Global.System.Data.DataColumn("Recibido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibido)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidOperacionCaja}, true))
            Me.columnidOperacionCaja.AutoIncrement = true
            Me.columnidOperacionCaja.AllowDBNull = false
            Me.columnidOperacionCaja.ReadOnly = true
            Me.columnidOperacionCaja.Unique = true
            Me.columnObservaciones.MaxLength = 50
            Me.columnOperacion.AllowDBNull = false
            Me.columnOperacion.MaxLength = 50
            Me.columnFecha.AllowDBNull = false
            Me.columnImporte.AllowDBNull = false
            Me.columnMultiplicador.AllowDBNull = false
            Me.columnidUsuario.AllowDBNull = false
            Me.columnUsuario.ReadOnly = true
            Me.columnUsuario.MaxLength = 65
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPImprimeOperacionCajaRow() As SPImprimeOperacionCajaRow
            Return CType(Me.NewRow,SPImprimeOperacionCajaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPImprimeOperacionCajaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPImprimeOperacionCajaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPImprimeOperacionCajaRowChangedEvent) Is Nothing) Then
                RaiseEvent SPImprimeOperacionCajaRowChanged(Me, New SPImprimeOperacionCajaRowChangeEvent(CType(e.Row,SPImprimeOperacionCajaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPImprimeOperacionCajaRowChangingEvent) Is Nothing) Then
                RaiseEvent SPImprimeOperacionCajaRowChanging(Me, New SPImprimeOperacionCajaRowChangeEvent(CType(e.Row,SPImprimeOperacionCajaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPImprimeOperacionCajaRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPImprimeOperacionCajaRowDeleted(Me, New SPImprimeOperacionCajaRowChangeEvent(CType(e.Row,SPImprimeOperacionCajaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPImprimeOperacionCajaRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPImprimeOperacionCajaRowDeleting(Me, New SPImprimeOperacionCajaRowChangeEvent(CType(e.Row,SPImprimeOperacionCajaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPImprimeOperacionCajaRow(ByVal row As SPImprimeOperacionCajaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsPuntoVenta = New dsPuntoVenta()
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
            attribute2.FixedValue = "SPImprimeOperacionCajaDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SPBilletesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMilCantidad As Global.System.Data.DataColumn
        
        Private columnMilTotal As Global.System.Data.DataColumn
        
        Private columnQuinientosCantidad As Global.System.Data.DataColumn
        
        Private columnQuinientosTotal As Global.System.Data.DataColumn
        
        Private columnDoscientosCantidad As Global.System.Data.DataColumn
        
        Private columnDoscientosTotal As Global.System.Data.DataColumn
        
        Private columnCienCantidad As Global.System.Data.DataColumn
        
        Private columnCienTotal As Global.System.Data.DataColumn
        
        Private columnCincuentaCantidad As Global.System.Data.DataColumn
        
        Private columnCincuentaTotal As Global.System.Data.DataColumn
        
        Private columnVeinteCantidad As Global.System.Data.DataColumn
        
        Private columnVeinteTotal As Global.System.Data.DataColumn
        
        Private columnDiezCantidad As Global.System.Data.DataColumn
        
        Private columnDiezTotal As Global.System.Data.DataColumn
        
        Private columnCincoCantidad As Global.System.Data.DataColumn
        
        Private columnCincoTotal As Global.System.Data.DataColumn
        
        Private columnDosCantidad As Global.System.Data.DataColumn
        
        Private columnDosTotal As Global.System.Data.DataColumn
        
        Private columnUnoCantidad As Global.System.Data.DataColumn
        
        Private columnUnoTotal As Global.System.Data.DataColumn
        
        Private column50CtvCantidad As Global.System.Data.DataColumn
        
        Private column50CtvTotal As Global.System.Data.DataColumn
        
        Private column20CtvCantidad As Global.System.Data.DataColumn
        
        Private column20CtvTotal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPBilletes"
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
        Public ReadOnly Property MilCantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMilCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MilTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMilTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuinientosCantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuinientosCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuinientosTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuinientosTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DoscientosCantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoscientosCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DoscientosTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoscientosTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CienCantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCienCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CienTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCienTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CincuentaCantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCincuentaCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CincuentaTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCincuentaTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VeinteCantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVeinteCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VeinteTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVeinteTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiezCantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiezCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiezTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiezTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CincoCantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCincoCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CincoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCincoTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DosCantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDosCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DosTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDosTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnoCantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnoCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnoTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _50CtvCantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column50CtvCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _50CtvTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column50CtvTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _20CtvCantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column20CtvCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _20CtvTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column20CtvTotal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPBilletesRow
            Get
                Return CType(Me.Rows(index),SPBilletesRow)
            End Get
        End Property
        
        Public Event SPBilletesRowChanging As SPBilletesRowChangeEventHandler
        
        Public Event SPBilletesRowChanged As SPBilletesRowChangeEventHandler
        
        Public Event SPBilletesRowDeleting As SPBilletesRowChangeEventHandler
        
        Public Event SPBilletesRowDeleted As SPBilletesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPBilletesRow(ByVal row As SPBilletesRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
