Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPPagosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event SPPagosRowDeleted As SPPagosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPPagosRow(ByVal row As SPPagosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPPagosRow( _
                    ByVal FechaPago As Date,  _
                    ByVal Fecha As Date,  _
                    ByVal Nombre As String,  _
                    ByVal TipoDocumento As String,  _
                    ByVal Folio As String,  _
                    ByVal idCompra As Integer,  _
                    ByVal NumeroDocumento As String,  _
                    ByVal Operacion As String,  _
                    ByVal TipoGasto As String,  _
                    ByVal Banco As String,  _
                    ByVal Cantidad As Decimal,  _
                    ByVal RFC As String,  _
                    ByVal EmisorNombre As String,  _
                    ByVal FechaInicial As Date,  _
                    ByVal FechaFinal As Date) As SPPagosRow
            Dim rowSPPagosRow As SPPagosRow = CType(Me.NewRow,SPPagosRow)
            Dim columnValuesArray() As Object = New Object() {FechaPago, Fecha, Nombre, TipoDocumento, Folio, idCompra, NumeroDocumento, Operacion, TipoGasto, Banco, Cantidad, RFC, EmisorNombre, FechaInicial, FechaFinal}
            rowSPPagosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPPagosRow)
            Return rowSPPagosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPPagosDataTable = CType(MyBase.Clone,SPPagosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPPagosDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFechaPago = MyBase.Columns("FechaPago")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnTipoDocumento = MyBase.Columns("TipoDocumento")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnidCompra = MyBase.Columns("idCompra")
            Me.columnNumeroDocumento = MyBase.Columns("NumeroDocumento")
            Me.columnOperacion = MyBase.Columns("Operacion")
            Me.columnTipoGasto = MyBase.Columns("TipoGasto")
            Me.columnBanco = MyBase.Columns("Banco")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnRFC = MyBase.Columns("RFC")
            Me.columnEmisorNombre = MyBase.Columns("EmisorNombre")
            Me.columnFechaInicial = MyBase.Columns("FechaInicial")
            Me.columnFechaFinal = MyBase.Columns("FechaFinal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFechaPago = New Global.System.Data.DataColumn("FechaPago", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaPago)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnTipoDocumento = New Global.System.Data.DataColumn("TipoDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnidCompra = New Global.System.Data.DataColumn("idCompra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidCompra)
            Me.columnNumeroDocumento = New Global.System.Data.DataColumn("NumeroDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDocumento)
            Me.columnOperacion = New Global.System.Data.DataColumn("Operacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperacion)
            Me.columnTipoGasto = New Global.System.Data.DataColumn("TipoGasto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoGasto)
            Me.columnBanco = New Global.System.Data.DataColumn("Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanco)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnRFC = New Global.System.Data.DataColumn("RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC)
            Me.columnEmisorNombre = New Global.System.Data.DataColumn("EmisorNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisorNombre)
            Me.columnFechaInicial = New Global.System.Data.DataColumn("FechaInicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaInicial)
            Me.columnFechaFinal = New Global.System.Data.DataColumn("FechaFinal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaFinal)
            Me.columnFechaPago.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnNombre.AllowDBNull = false
            Me.columnNombre.MaxLength = 300
            Me.columnTipoDocumento.AllowDBNull = false
            Me.columnTipoDocumento.MaxLength = 50
            Me.columnFolio.MaxLength = 40
            Me.columnidCompra.AllowDBNull = false
            Me.columnNumeroDocumento.MaxLength = 50
            Me.columnOperacion.AllowDBNull = false
            Me.columnOperacion.MaxLength = 50
            Me.columnTipoGasto.ReadOnly = true
            Me.columnTipoGasto.MaxLength = 50
            Me.columnBanco.AllowDBNull = false
            Me.columnBanco.MaxLength = 50
            Me.columnCantidad.AllowDBNull = false
            Me.columnRFC.AllowDBNull = false
            Me.columnRFC.MaxLength = 13
            Me.columnEmisorNombre.AllowDBNull = false
            Me.columnEmisorNombre.MaxLength = 300
            Me.columnFechaInicial.ReadOnly = true
            Me.columnFechaFinal.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPPagosRow() As SPPagosRow
            Return CType(Me.NewRow,SPPagosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPPagosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPPagosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPPagosRowChangedEvent) Is Nothing) Then
                RaiseEvent SPPagosRowChanged(Me, New SPPagosRowChangeEvent(CType(e.Row,SPPagosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPPagosRowChangingEvent) Is Nothing) Then
                RaiseEvent SPPagosRowChanging(Me, New SPPagosRowChangeEvent(CType(e.Row,SPPagosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPPagosRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPPagosRowDeleted(Me, New SPPagosRowChangeEvent(CType(e.Row,SPPagosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPPagosRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPPagosRowDeleting(Me, New SPPagosRowChangeEvent(CType(e.Row,SPPagosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPPagosRow(ByVal row As SPPagosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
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
            attribute2.FixedValue = "SPPagosDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPImprimePolizaServicioDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNumero As Global.System.Data.DataColumn
        
        Private columnFechaInicio As Global.System.Data.DataColumn
        
        Private columnFechaFin As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnFechaSAT As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnSubTotalConDescuento As Global.System.Data.DataColumn
        
        Private columnImporteIVA As Global.System.Data.DataColumn
        
        Private columnTotalLetras As Global.System.Data.DataColumn
        
        Private columnUUID As Global.System.Data.DataColumn
        
        Private columnRFCCliente As Global.System.Data.DataColumn
        
        Private columnNombreCliente As Global.System.Data.DataColumn
        
        Private columnCalleCliente As Global.System.Data.DataColumn
        
        Private columnNumExtCliente As Global.System.Data.DataColumn
        
        Private columnNumIntCliente As Global.System.Data.DataColumn
        
        Private columnColoniaCliente As Global.System.Data.DataColumn
        
        Private columnLocalidadCliente As Global.System.Data.DataColumn
        
        Private columnMunicipioCliente As Global.System.Data.DataColumn
        
        Private columnEstadoCliente As Global.System.Data.DataColumn
        
        Private columnPaisCliente As Global.System.Data.DataColumn
        
        Private columnCPCliente As Global.System.Data.DataColumn
        
        Private columnNombreEmisor As Global.System.Data.DataColumn
        
        Private columnRFCEmisor As Global.System.Data.DataColumn
        
        Private columnCalleEmisor As Global.System.Data.DataColumn
        
        Private columnNumExtEmisor As Global.System.Data.DataColumn
        
        Private columnNumIntEmisor As Global.System.Data.DataColumn
        
        Private columnColoniaEmisor As Global.System.Data.DataColumn
        
        Private columnLocalidadEmisor As Global.System.Data.DataColumn
        
        Private columnMunicipioEmisor As Global.System.Data.DataColumn
        
        Private columnEstadoEmisor As Global.System.Data.DataColumn
        
        Private columnPaisEmisor As Global.System.Data.DataColumn
        
        Private columnCPEmisor As Global.System.Data.DataColumn
        
        Private columnLogotipo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPImprimePolizaServicio"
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
        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaInicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaInicio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaFin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaSAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubTotalConDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotalConDescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalLetrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalLetras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFCCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalleClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalleCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumExtClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumExtCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumIntClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumIntCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColoniaClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColoniaCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalidadClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalidadCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MunicipioClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunicipioCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstadoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaisClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaisCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFCEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalleEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalleEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumExtEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumExtEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumIntEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumIntEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColoniaEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColoniaEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalidadEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalidadEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MunicipioEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunicipioEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstadoEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaisEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaisEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogotipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogotipo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPImprimePolizaServicioRow
            Get
                Return CType(Me.Rows(index),SPImprimePolizaServicioRow)
            End Get
        End Property
        
        Public Event SPImprimePolizaServicioRowChanging As SPImprimePolizaServicioRowChangeEventHandler
        
        Public Event SPImprimePolizaServicioRowChanged As SPImprimePolizaServicioRowChangeEventHandler
        
        Public Event SPImprimePolizaServicioRowDeleting As SPImprimePolizaServicioRowChangeEventHandler
        
        Public Event SPImprimePolizaServicioRowDeleted As SPImprimePolizaServicioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPImprimePolizaServicioRow(ByVal row As SPImprimePolizaServicioRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPImprimePolizaServicioRow( _
                    ByVal Numero As Integer,  _
                    ByVal FechaInicio As Date,  _
                    ByVal FechaFin As Date,  _
                    ByVal Observaciones As String,  _
                    ByVal FechaSAT As String,  _
                    ByVal Total As Decimal,  _
                    ByVal SubTotalConDescuento As Decimal,  _
                    ByVal ImporteIVA As Decimal,  _
                    ByVal TotalLetras As String,  _
                    ByVal UUID As String,  _
                    ByVal RFCCliente As String,  _
                    ByVal NombreCliente As String,  _
                    ByVal CalleCliente As String,  _
                    ByVal NumExtCliente As String,  _
                    ByVal NumIntCliente As String,  _
                    ByVal ColoniaCliente As String,  _
                    ByVal LocalidadCliente As String,  _
                    ByVal MunicipioCliente As String,  _
                    ByVal EstadoCliente As String,  _
                    ByVal PaisCliente As String,  _
                    ByVal CPCliente As String,  _
                    ByVal NombreEmisor As String,  _
                    ByVal RFCEmisor As String,  _
                    ByVal CalleEmisor As String,  _
                    ByVal NumExtEmisor As String,  _
                    ByVal NumIntEmisor As String,  _
                    ByVal ColoniaEmisor As String,  _
                    ByVal LocalidadEmisor As String,  _
                    ByVal MunicipioEmisor As String,  _
                    ByVal EstadoEmisor As String,  _
                    ByVal PaisEmisor As String,  _
                    ByVal CPEmisor As String,  _
                    ByVal Logotipo() As Byte) As SPImprimePolizaServicioRow
            Dim rowSPImprimePolizaServicioRow As SPImprimePolizaServicioRow = CType(Me.NewRow,SPImprimePolizaServicioRow)
            Dim columnValuesArray() As Object = New Object() {Numero, FechaInicio, FechaFin, Observaciones, FechaSAT, Total, SubTotalConDescuento, ImporteIVA, TotalLetras, UUID, RFCCliente, NombreCliente, CalleCliente, NumExtCliente, NumIntCliente, ColoniaCliente, LocalidadCliente, MunicipioCliente, EstadoCliente, PaisCliente, CPCliente, NombreEmisor, RFCEmisor, CalleEmisor, NumExtEmisor, NumIntEmisor, ColoniaEmisor, LocalidadEmisor, MunicipioEmisor, EstadoEmisor, PaisEmisor, CPEmisor, Logotipo}
            rowSPImprimePolizaServicioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPImprimePolizaServicioRow)
            Return rowSPImprimePolizaServicioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPImprimePolizaServicioDataTable = CType(MyBase.Clone,SPImprimePolizaServicioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPImprimePolizaServicioDataTable
        End Function
        
    End Class
    
End Class
