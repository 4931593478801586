Option Strict Off
Option Explicit On

Partial Public Class dsNomina
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPNominaMovimientoPercepcionesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event SPNominaMovimientoPercepcionesRowDeleted As SPNominaMovimientoPercepcionesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPNominaMovimientoPercepcionesRow(ByVal row As SPNominaMovimientoPercepcionesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPNominaMovimientoPercepcionesRow(ByVal idNominaMovimiento As Integer, ByVal TipoPercepcion As String, ByVal ClavePercepcion As String, ByVal ConceptoPercepcion As String, ByVal ImporteGravadoPercepcion As Decimal, ByVal ImporteExentoPercepcion As Decimal, ByVal ObservacionesPercepcion As String, ByVal ValorMercado As Decimal, ByVal PrecioAlOtorgarse As Decimal, ByVal TotalPagado As Decimal, ByVal NumAnosServicio As Decimal, ByVal UltimoSueldoMensOrd As Decimal, ByVal IngresoAcumulable As Decimal, ByVal IngresoNoAcumulable As Decimal, ByVal MontoDiario As Decimal, ByVal TotalUnaExhibicion As Decimal, ByVal TotalParcialidad As Decimal, ByVal IngresoAcumulablePension As Decimal, ByVal IngresoNoAcumulablePension As Decimal) As SPNominaMovimientoPercepcionesRow
            Dim rowSPNominaMovimientoPercepcionesRow As SPNominaMovimientoPercepcionesRow = CType(Me.NewRow,SPNominaMovimientoPercepcionesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idNominaMovimiento, TipoPercepcion, ClavePercepcion, ConceptoPercepcion, ImporteGravadoPercepcion, ImporteExentoPercepcion, ObservacionesPercepcion, ValorMercado, PrecioAlOtorgarse, TotalPagado, NumAnosServicio, UltimoSueldoMensOrd, IngresoAcumulable, IngresoNoAcumulable, MontoDiario, TotalUnaExhibicion, TotalParcialidad, IngresoAcumulablePension, IngresoNoAcumulablePension}
            rowSPNominaMovimientoPercepcionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPNominaMovimientoPercepcionesRow)
            Return rowSPNominaMovimientoPercepcionesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidNominaPercepcion(ByVal idNominaPercepcion As Integer) As SPNominaMovimientoPercepcionesRow
            Return CType(Me.Rows.Find(New Object() {idNominaPercepcion}),SPNominaMovimientoPercepcionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPNominaMovimientoPercepcionesDataTable = CType(MyBase.Clone,SPNominaMovimientoPercepcionesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPNominaMovimientoPercepcionesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidNominaPercepcion = MyBase.Columns("idNominaPercepcion")
            Me.columnidNominaMovimiento = MyBase.Columns("idNominaMovimiento")
            Me.columnTipoPercepcion = MyBase.Columns("TipoPercepcion")
            Me.columnClavePercepcion = MyBase.Columns("ClavePercepcion")
            Me.columnConceptoPercepcion = MyBase.Columns("ConceptoPercepcion")
            Me.columnImporteGravadoPercepcion = MyBase.Columns("ImporteGravadoPercepcion")
            Me.columnImporteExentoPercepcion = MyBase.Columns("ImporteExentoPercepcion")
            Me.columnObservacionesPercepcion = MyBase.Columns("ObservacionesPercepcion")
            Me.columnValorMercado = MyBase.Columns("ValorMercado")
            Me.columnPrecioAlOtorgarse = MyBase.Columns("PrecioAlOtorgarse")
            Me.columnTotalPagado = MyBase.Columns("TotalPagado")
            Me.columnNumAnosServicio = MyBase.Columns("NumAnosServicio")
            Me.columnUltimoSueldoMensOrd = MyBase.Columns("UltimoSueldoMensOrd")
            Me.columnIngresoAcumulable = MyBase.Columns("IngresoAcumulable")
            Me.columnIngresoNoAcumulable = MyBase.Columns("IngresoNoAcumulable")
            Me.columnMontoDiario = MyBase.Columns("MontoDiario")
            Me.columnTotalUnaExhibicion = MyBase.Columns("TotalUnaExhibicion")
            Me.columnTotalParcialidad = MyBase.Columns("TotalParcialidad")
            Me.columnIngresoAcumulablePension = MyBase.Columns("IngresoAcumulablePension")
            Me.columnIngresoNoAcumulablePension = MyBase.Columns("IngresoNoAcumulablePension")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidNominaPercepcion = New Global.System.Data.DataColumn("idNominaPercepcion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNominaPercepcion)
            Me.columnidNominaMovimiento = New Global.System.Data.DataColumn("idNominaMovimiento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNominaMovimiento)
            Me.columnTipoPercepcion = New Global.System.Data.DataColumn("TipoPercepcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPercepcion)
            Me.columnClavePercepcion = New Global.System.Data.DataColumn("ClavePercepcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClavePercepcion)
            Me.columnConceptoPercepcion = New Global.System.Data.DataColumn("ConceptoPercepcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConceptoPercepcion)
            Me.columnImporteGravadoPercepcion = New Global.System.Data.DataColumn("ImporteGravadoPercepcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteGravadoPercepcion)
            Me.columnImporteExentoPercepcion = New Global.System.Data.DataColumn("ImporteExentoPercepcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteExentoPercepcion)
            Me.columnObservacionesPercepcion = New Global.System.Data.DataColumn("ObservacionesPercepcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservacionesPercepcion)
            Me.columnValorMercado = New Global.System.Data.DataColumn("ValorMercado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorMercado)
            Me.columnPrecioAlOtorgarse = New Global.System.Data.DataColumn("PrecioAlOtorgarse", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioAlOtorgarse)
            Me.columnTotalPagado = New Global.System.Data.DataColumn("TotalPagado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPagado)
            Me.columnNumAnosServicio = New Global.System.Data.DataColumn("NumAnosServicio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumAnosServicio)
            Me.columnUltimoSueldoMensOrd = New Global.System.Data.DataColumn("UltimoSueldoMensOrd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUltimoSueldoMensOrd)
            Me.columnIngresoAcumulable = New Global.System.Data.DataColumn("IngresoAcumulable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngresoAcumulable)
            Me.columnIngresoNoAcumulable = New Global.System.Data.DataColumn("IngresoNoAcumulable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngresoNoAcumulable)
            Me.columnMontoDiario = New Global.System.Data.DataColumn("MontoDiario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoDiario)
            Me.columnTotalUnaExhibicion = New Global.System.Data.DataColumn("TotalUnaExhibicion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUnaExhibicion)
            Me.columnTotalParcialidad = New Global.System.Data.DataColumn("TotalParcialidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalParcialidad)
            Me.columnIngresoAcumulablePension = New Global.System.Data.DataColumn("IngresoAcumulablePension", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngresoAcumulablePension)
            Me.columnIngresoNoAcumulablePension = New Global.System.Data.DataColumn("IngresoNoAcumulablePension", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngresoNoAcumulablePension)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidNominaPercepcion}, true))
            Me.columnidNominaPercepcion.AutoIncrement = true
            Me.columnidNominaPercepcion.AllowDBNull = false
            Me.columnidNominaPercepcion.ReadOnly = true
            Me.columnidNominaPercepcion.Unique = true
            Me.columnidNominaMovimiento.AllowDBNull = false
            Me.columnTipoPercepcion.AllowDBNull = false
            Me.columnTipoPercepcion.MaxLength = 3
            Me.columnClavePercepcion.AllowDBNull = false
            Me.columnClavePercepcion.MaxLength = 15
            Me.columnConceptoPercepcion.AllowDBNull = false
            Me.columnConceptoPercepcion.MaxLength = 500
            Me.columnImporteGravadoPercepcion.AllowDBNull = false
            Me.columnImporteExentoPercepcion.AllowDBNull = false
            Me.columnObservacionesPercepcion.ReadOnly = true
            Me.columnObservacionesPercepcion.MaxLength = 150
            Me.columnValorMercado.ReadOnly = true
            Me.columnPrecioAlOtorgarse.ReadOnly = true
            Me.columnTotalPagado.ReadOnly = true
            Me.columnNumAnosServicio.ReadOnly = true
            Me.columnUltimoSueldoMensOrd.ReadOnly = true
            Me.columnIngresoAcumulable.ReadOnly = true
            Me.columnIngresoNoAcumulable.ReadOnly = true
            Me.columnMontoDiario.ReadOnly = true
            Me.columnTotalUnaExhibicion.ReadOnly = true
            Me.columnTotalParcialidad.ReadOnly = true
            Me.columnIngresoAcumulablePension.ReadOnly = true
            Me.columnIngresoNoAcumulablePension.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPNominaMovimientoPercepcionesRow() As SPNominaMovimientoPercepcionesRow
            Return CType(Me.NewRow,SPNominaMovimientoPercepcionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPNominaMovimientoPercepcionesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPNominaMovimientoPercepcionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SPNominaMovimientoPercepcionesRowChanged(Me, New SPNominaMovimientoPercepcionesRowChangeEvent(CType(e.Row,SPNominaMovimientoPercepcionesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SPNominaMovimientoPercepcionesRowChanging(Me, New SPNominaMovimientoPercepcionesRowChangeEvent(CType(e.Row,SPNominaMovimientoPercepcionesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SPNominaMovimientoPercepcionesRowDeleted(Me, New SPNominaMovimientoPercepcionesRowChangeEvent(CType(e.Row,SPNominaMovimientoPercepcionesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SPNominaMovimientoPercepcionesRowDeleting(Me, New SPNominaMovimientoPercepcionesRowChangeEvent(CType(e.Row,SPNominaMovimientoPercepcionesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPNominaMovimientoPercepcionesRow(ByVal row As SPNominaMovimientoPercepcionesRow)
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
            attribute2.FixedValue = "SPNominaMovimientoPercepcionesDataTable"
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
    Partial Public Class SPNominaMovimientoOtrosPagosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidNominaOtroPago As Global.System.Data.DataColumn
        
        Private columnidNominaMovimiento As Global.System.Data.DataColumn
        
        Private columnTipoOtroPago As Global.System.Data.DataColumn
        
        Private columnClaveOtroPago As Global.System.Data.DataColumn
        
        Private columnConceptoOtroPago As Global.System.Data.DataColumn
        
        Private columnImporteOtroPago As Global.System.Data.DataColumn
        
        Private columnSubsidioCausado As Global.System.Data.DataColumn
        
        Private columnSaldoAFavor As Global.System.Data.DataColumn
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnRemanenteSalFav As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPNominaMovimientoOtrosPagos"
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
        Public ReadOnly Property idNominaOtroPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNominaOtroPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idNominaMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNominaMovimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoOtroPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoOtroPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaveOtroPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveOtroPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConceptoOtroPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConceptoOtroPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteOtroPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteOtroPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubsidioCausadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubsidioCausado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaldoAFavorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoAFavor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemanenteSalFavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemanenteSalFav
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPNominaMovimientoOtrosPagosRow
            Get
                Return CType(Me.Rows(index),SPNominaMovimientoOtrosPagosRow)
            End Get
        End Property
        
        Public Event SPNominaMovimientoOtrosPagosRowChanging As SPNominaMovimientoOtrosPagosRowChangeEventHandler
        
        Public Event SPNominaMovimientoOtrosPagosRowChanged As SPNominaMovimientoOtrosPagosRowChangeEventHandler
        
        Public Event SPNominaMovimientoOtrosPagosRowDeleting As SPNominaMovimientoOtrosPagosRowChangeEventHandler
        
        Public Event SPNominaMovimientoOtrosPagosRowDeleted As SPNominaMovimientoOtrosPagosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPNominaMovimientoOtrosPagosRow(ByVal row As SPNominaMovimientoOtrosPagosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPNominaMovimientoOtrosPagosRow(ByVal idNominaMovimiento As Integer, ByVal TipoOtroPago As String, ByVal ClaveOtroPago As String, ByVal ConceptoOtroPago As String, ByVal ImporteOtroPago As Decimal, ByVal SubsidioCausado As Decimal, ByVal SaldoAFavor As Decimal, ByVal Anno As Integer, ByVal RemanenteSalFav As Decimal) As SPNominaMovimientoOtrosPagosRow
            Dim rowSPNominaMovimientoOtrosPagosRow As SPNominaMovimientoOtrosPagosRow = CType(Me.NewRow,SPNominaMovimientoOtrosPagosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idNominaMovimiento, TipoOtroPago, ClaveOtroPago, ConceptoOtroPago, ImporteOtroPago, SubsidioCausado, SaldoAFavor, Anno, RemanenteSalFav}
            rowSPNominaMovimientoOtrosPagosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPNominaMovimientoOtrosPagosRow)
            Return rowSPNominaMovimientoOtrosPagosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidNominaOtroPago(ByVal idNominaOtroPago As Integer) As SPNominaMovimientoOtrosPagosRow
            Return CType(Me.Rows.Find(New Object() {idNominaOtroPago}),SPNominaMovimientoOtrosPagosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPNominaMovimientoOtrosPagosDataTable = CType(MyBase.Clone,SPNominaMovimientoOtrosPagosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPNominaMovimientoOtrosPagosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidNominaOtroPago = MyBase.Columns("idNominaOtroPago")
            Me.columnidNominaMovimiento = MyBase.Columns("idNominaMovimiento")
            Me.columnTipoOtroPago = MyBase.Columns("TipoOtroPago")
            Me.columnClaveOtroPago = MyBase.Columns("ClaveOtroPago")
            Me.columnConceptoOtroPago = MyBase.Columns("ConceptoOtroPago")
            Me.columnImporteOtroPago = MyBase.Columns("ImporteOtroPago")
            Me.columnSubsidioCausado = MyBase.Columns("SubsidioCausado")
            Me.columnSaldoAFavor = MyBase.Columns("SaldoAFavor")
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnRemanenteSalFav = MyBase.Columns("RemanenteSalFav")
        End Sub
        
    End Class
    
End Class
