Option Strict Off
Option Explicit On

Partial Public Class dsNomina
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPNominaRecibosCanceladosxFechaPagoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNumeroEmpleado As Global.System.Data.DataColumn
        
        Private columnNombreEmpleado As Global.System.Data.DataColumn
        
        Private columnRFC As Global.System.Data.DataColumn
        
        Private columnCURP As Global.System.Data.DataColumn
        
        Private columnFechaPagar As Global.System.Data.DataColumn
        
        Private columnFechaIniPago As Global.System.Data.DataColumn
        
        Private columnFechaFinPago As Global.System.Data.DataColumn
        
        Private columnNumDiasPagados As Global.System.Data.DataColumn
        
        Private columnNeto As Global.System.Data.DataColumn
        
        Private columnTotalPercepciones As Global.System.Data.DataColumn
        
        Private columnTotalDeducciones As Global.System.Data.DataColumn
        
        Private columnISR As Global.System.Data.DataColumn
        
        Private columnTotalIncapacidad As Global.System.Data.DataColumn
        
        Private columnTotalHorasExtra As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnEstatus As Global.System.Data.DataColumn
        
        Private columnUUID As Global.System.Data.DataColumn
        
        Private columnFechaTimbrado As Global.System.Data.DataColumn
        
        Private columnRutaXML As Global.System.Data.DataColumn
        
        Private columnEmisorNombre As Global.System.Data.DataColumn
        
        Private columnRutaCertificado As Global.System.Data.DataColumn
        
        Public Event SPNominaRecibosCanceladosxFechaPagoRowChanging As SPNominaRecibosCanceladosxFechaPagoRowChangeEventHandler
        
        Public Event SPNominaRecibosCanceladosxFechaPagoRowChanged As SPNominaRecibosCanceladosxFechaPagoRowChangeEventHandler
        
        Public Event SPNominaRecibosCanceladosxFechaPagoRowDeleting As SPNominaRecibosCanceladosxFechaPagoRowChangeEventHandler
        
        Public Event SPNominaRecibosCanceladosxFechaPagoRowDeleted As SPNominaRecibosCanceladosxFechaPagoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPNominaRecibosCanceladosxFechaPagoRow(ByVal row As SPNominaRecibosCanceladosxFechaPagoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPNominaRecibosCanceladosxFechaPagoRow( _
                    ByVal NumeroEmpleado As String,  _
                    ByVal NombreEmpleado As String,  _
                    ByVal RFC As String,  _
                    ByVal CURP As String,  _
                    ByVal FechaPagar As Date,  _
                    ByVal FechaIniPago As Date,  _
                    ByVal FechaFinPago As Date,  _
                    ByVal NumDiasPagados As Decimal,  _
                    ByVal Neto As Decimal,  _
                    ByVal TotalPercepciones As Decimal,  _
                    ByVal TotalDeducciones As Decimal,  _
                    ByVal ISR As Decimal,  _
                    ByVal TotalIncapacidad As Decimal,  _
                    ByVal TotalHorasExtra As Decimal,  _
                    ByVal Serie As String,  _
                    ByVal Folio As String,  _
                    ByVal Estatus As String,  _
                    ByVal UUID As String,  _
                    ByVal FechaTimbrado As String,  _
                    ByVal RutaXML As String,  _
                    ByVal EmisorNombre As String,  _
                    ByVal RutaCertificado As String) As SPNominaRecibosCanceladosxFechaPagoRow
            Dim rowSPNominaRecibosCanceladosxFechaPagoRow As SPNominaRecibosCanceladosxFechaPagoRow = CType(Me.NewRow,SPNominaRecibosCanceladosxFechaPagoRow)
            Dim columnValuesArray() As Object = New Object() {NumeroEmpleado, NombreEmpleado, RFC, CURP, FechaPagar, FechaIniPago, FechaFinPago, NumDiasPagados, Neto, TotalPercepciones, TotalDeducciones, ISR, TotalIncapacidad, TotalHorasExtra, Serie, Folio, Estatus, UUID, FechaTimbrado, RutaXML, EmisorNombre, RutaCertificado}
            rowSPNominaRecibosCanceladosxFechaPagoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPNominaRecibosCanceladosxFechaPagoRow)
            Return rowSPNominaRecibosCanceladosxFechaPagoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPNominaRecibosCanceladosxFechaPagoDataTable = CType(MyBase.Clone,SPNominaRecibosCanceladosxFechaPagoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPNominaRecibosCanceladosxFechaPagoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNumeroEmpleado = MyBase.Columns("NumeroEmpleado")
            Me.columnNombreEmpleado = MyBase.Columns("NombreEmpleado")
            Me.columnRFC = MyBase.Columns("RFC")
            Me.columnCURP = MyBase.Columns("CURP")
            Me.columnFechaPagar = MyBase.Columns("FechaPagar")
            Me.columnFechaIniPago = MyBase.Columns("FechaIniPago")
            Me.columnFechaFinPago = MyBase.Columns("FechaFinPago")
            Me.columnNumDiasPagados = MyBase.Columns("NumDiasPagados")
            Me.columnNeto = MyBase.Columns("Neto")
            Me.columnTotalPercepciones = MyBase.Columns("TotalPercepciones")
            Me.columnTotalDeducciones = MyBase.Columns("TotalDeducciones")
            Me.columnISR = MyBase.Columns("ISR")
            Me.columnTotalIncapacidad = MyBase.Columns("TotalIncapacidad")
            Me.columnTotalHorasExtra = MyBase.Columns("TotalHorasExtra")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnEstatus = MyBase.Columns("Estatus")
            Me.columnUUID = MyBase.Columns("UUID")
            Me.columnFechaTimbrado = MyBase.Columns("FechaTimbrado")
            Me.columnRutaXML = MyBase.Columns("RutaXML")
            Me.columnEmisorNombre = MyBase.Columns("EmisorNombre")
            Me.columnRutaCertificado = MyBase.Columns("RutaCertificado")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNumeroEmpleado = New Global.System.Data.DataColumn("NumeroEmpleado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroEmpleado)
            Me.columnNombreEmpleado = New Global.System.Data.DataColumn("NombreEmpleado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreEmpleado)
            Me.columnRFC = New Global.System.Data.DataColumn("RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC)
            Me.columnCURP = New Global.System.Data.DataColumn("CURP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURP)
            Me.columnFechaPagar = New Global.System.Data.DataColumn("FechaPagar", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaPagar)
            Me.columnFechaIniPago = New Global.System.Data.DataColumn("FechaIniPago", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaIniPago)
            Me.columnFechaFinPago = New Global.System.Data.DataColumn("FechaFinPago", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaFinPago)
            Me.columnNumDiasPagados = New Global.System.Data.DataColumn("NumDiasPagados", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumDiasPagados)
            Me.columnNeto = New Global.System.Data.DataColumn("Neto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeto)
            Me.columnTotalPercepciones = New Global.System.Data.DataColumn("TotalPercepciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPercepciones)
            Me.columnTotalDeducciones = New Global.System.Data.DataColumn("TotalDeducciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDeducciones)
            Me.columnISR = New Global.System.Data.DataColumn("ISR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISR)
            Me.columnTotalIncapacidad = New Global.System.Data.DataColumn("TotalIncapacidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalIncapacidad)
            Me.columnTotalHorasExtra = New Global.System.Data.DataColumn("TotalHorasExtra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalHorasExtra)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnEstatus = New Global.System.Data.DataColumn("Estatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstatus)
            Me.columnUUID = New Global.System.Data.DataColumn("UUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUUID)
            Me.columnFechaTimbrado = New Global.System.Data.DataColumn("FechaTimbrado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaTimbrado)
            Me.columnRutaXML = New Global.System.Data.DataColumn("RutaXML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaXML)
            Me.columnEmisorNombre = New Global.System.Data.DataColumn("EmisorNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisorNombre)
            Me.columnRutaCertificado = New Global.System.Data.DataColumn("RutaCertificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaCertificado)
            Me.columnNumeroEmpleado.ReadOnly = true
            Me.columnNumeroEmpleado.MaxLength = 15
            Me.columnNombreEmpleado.ReadOnly = true
            Me.columnNombreEmpleado.MaxLength = 100
            Me.columnRFC.ReadOnly = true
            Me.columnRFC.MaxLength = 13
            Me.columnCURP.ReadOnly = true
            Me.columnCURP.MaxLength = 18
            Me.columnNeto.ReadOnly = true
            Me.columnTotalPercepciones.ReadOnly = true
            Me.columnTotalDeducciones.ReadOnly = true
            Me.columnISR.ReadOnly = true
            Me.columnTotalIncapacidad.ReadOnly = true
            Me.columnTotalHorasExtra.ReadOnly = true
            Me.columnSerie.ReadOnly = true
            Me.columnSerie.MaxLength = 20
            Me.columnFolio.ReadOnly = true
            Me.columnFolio.MaxLength = 20
            Me.columnEstatus.ReadOnly = true
            Me.columnEstatus.MaxLength = 1
            Me.columnUUID.ReadOnly = true
            Me.columnUUID.MaxLength = 40
            Me.columnFechaTimbrado.ReadOnly = true
            Me.columnFechaTimbrado.MaxLength = 30
            Me.columnRutaXML.MaxLength = 1500
            Me.columnEmisorNombre.AllowDBNull = false
            Me.columnEmisorNombre.MaxLength = 300
            Me.columnRutaCertificado.ReadOnly = true
            Me.columnRutaCertificado.MaxLength = 1500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPNominaRecibosCanceladosxFechaPagoRow() As SPNominaRecibosCanceladosxFechaPagoRow
            Return CType(Me.NewRow,SPNominaRecibosCanceladosxFechaPagoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPNominaRecibosCanceladosxFechaPagoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPNominaRecibosCanceladosxFechaPagoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SPNominaRecibosCanceladosxFechaPagoRowChanged(Me, New SPNominaRecibosCanceladosxFechaPagoRowChangeEvent(CType(e.Row,SPNominaRecibosCanceladosxFechaPagoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SPNominaRecibosCanceladosxFechaPagoRowChanging(Me, New SPNominaRecibosCanceladosxFechaPagoRowChangeEvent(CType(e.Row,SPNominaRecibosCanceladosxFechaPagoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SPNominaRecibosCanceladosxFechaPagoRowDeleted(Me, New SPNominaRecibosCanceladosxFechaPagoRowChangeEvent(CType(e.Row,SPNominaRecibosCanceladosxFechaPagoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SPNominaRecibosCanceladosxFechaPagoRowDeleting(Me, New SPNominaRecibosCanceladosxFechaPagoRowChangeEvent(CType(e.Row,SPNominaRecibosCanceladosxFechaPagoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPNominaRecibosCanceladosxFechaPagoRow(ByVal row As SPNominaRecibosCanceladosxFechaPagoRow)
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
            attribute2.FixedValue = "SPNominaRecibosCanceladosxFechaPagoDataTable"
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
    Partial Public Class SPNominaMovimientoPercepcionesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidNominaPercepcion As Global.System.Data.DataColumn
        
        Private columnidNominaMovimiento As Global.System.Data.DataColumn
        
        Private columnTipoPercepcion As Global.System.Data.DataColumn
        
        Private columnClavePercepcion As Global.System.Data.DataColumn
        
        Private columnConceptoPercepcion As Global.System.Data.DataColumn
        
        Private columnImporteGravadoPercepcion As Global.System.Data.DataColumn
        
        Private columnImporteExentoPercepcion As Global.System.Data.DataColumn
        
        Private columnObservacionesPercepcion As Global.System.Data.DataColumn
        
        Private columnValorMercado As Global.System.Data.DataColumn
        
        Private columnPrecioAlOtorgarse As Global.System.Data.DataColumn
        
        Private columnTotalPagado As Global.System.Data.DataColumn
        
        Private columnNumAnosServicio As Global.System.Data.DataColumn
        
        Private columnUltimoSueldoMensOrd As Global.System.Data.DataColumn
        
        Private columnIngresoAcumulable As Global.System.Data.DataColumn
        
        Private columnIngresoNoAcumulable As Global.System.Data.DataColumn
        
        Private columnMontoDiario As Global.System.Data.DataColumn
        
        Private columnTotalUnaExhibicion As Global.System.Data.DataColumn
        
        Private columnTotalParcialidad As Global.System.Data.DataColumn
        
        Private columnIngresoAcumulablePension As Global.System.Data.DataColumn
        
        Private columnIngresoNoAcumulablePension As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPNominaMovimientoPercepciones"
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
        Public ReadOnly Property idNominaPercepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNominaPercepcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idNominaMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNominaMovimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoPercepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPercepcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClavePercepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClavePercepcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConceptoPercepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConceptoPercepcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteGravadoPercepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteGravadoPercepcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteExentoPercepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteExentoPercepcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesPercepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservacionesPercepcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValorMercadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorMercado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioAlOtorgarseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioAlOtorgarse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalPagadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalPagado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumAnosServicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumAnosServicio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UltimoSueldoMensOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUltimoSueldoMensOrd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IngresoAcumulableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngresoAcumulable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IngresoNoAcumulableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngresoNoAcumulable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontoDiarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoDiario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalUnaExhibicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalUnaExhibicion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalParcialidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalParcialidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IngresoAcumulablePensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngresoAcumulablePension
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IngresoNoAcumulablePensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngresoNoAcumulablePension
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPNominaMovimientoPercepcionesRow
            Get
                Return CType(Me.Rows(index),SPNominaMovimientoPercepcionesRow)
            End Get
        End Property
        
        Public Event SPNominaMovimientoPercepcionesRowChanging As SPNominaMovimientoPercepcionesRowChangeEventHandler
        
        Public Event SPNominaMovimientoPercepcionesRowChanged As SPNominaMovimientoPercepcionesRowChangeEventHandler
        
        Public Event SPNominaMovimientoPercepcionesRowDeleting As SPNominaMovimientoPercepcionesRowChangeEventHandler
        
    End Class
    
End Class
