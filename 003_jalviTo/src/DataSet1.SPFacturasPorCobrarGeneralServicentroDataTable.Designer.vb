Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturasPorCobrarGeneralServicentroDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event SPFacturasPorCobrarGeneralServicentroRowDeleted As SPFacturasPorCobrarGeneralServicentroRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPFacturasPorCobrarGeneralServicentroRow(ByVal row As SPFacturasPorCobrarGeneralServicentroRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPFacturasPorCobrarGeneralServicentroRow( _
                    ByVal Fecha As Date,  _
                    ByVal Nombre As String,  _
                    ByVal RFC As String,  _
                    ByVal TipoDocumento As String,  _
                    ByVal Serie As String,  _
                    ByVal Folio As Integer,  _
                    ByVal Cobrado As Decimal,  _
                    ByVal Saldo As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal MetodoPago As String,  _
                    ByVal FormaPago As String,  _
                    ByVal CondicionesPago As String,  _
                    ByVal EmisorNombre As String,  _
                    ByVal Logotipo As String,  _
                    ByVal Dias As Integer,  _
                    ByVal Vencimiento As Date,  _
                    ByVal FechaInicial As Date,  _
                    ByVal FechaFinal As Date,  _
                    ByVal RutaXML As String,  _
                    ByVal idUsuario As Integer,  _
                    ByVal Usuario As String,  _
                    ByVal Vendedor As String,  _
                    ByVal UUID As String,  _
                    ByVal eMail As String,  _
                    ByVal RFCEmisor As String,  _
                    ByVal Abreviatura As String,  _
                    ByVal Producto As String,  _
                    ByVal TotalDetalle As Decimal) As SPFacturasPorCobrarGeneralServicentroRow
            Dim rowSPFacturasPorCobrarGeneralServicentroRow As SPFacturasPorCobrarGeneralServicentroRow = CType(Me.NewRow,SPFacturasPorCobrarGeneralServicentroRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Fecha, Nombre, RFC, TipoDocumento, Serie, Folio, Cobrado, Saldo, Total, MetodoPago, FormaPago, CondicionesPago, EmisorNombre, Logotipo, Dias, Vencimiento, FechaInicial, FechaFinal, RutaXML, idUsuario, Usuario, Vendedor, UUID, eMail, Nothing, RFCEmisor, Abreviatura, Producto, TotalDetalle}
            rowSPFacturasPorCobrarGeneralServicentroRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPFacturasPorCobrarGeneralServicentroRow)
            Return rowSPFacturasPorCobrarGeneralServicentroRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPFacturasPorCobrarGeneralServicentroDataTable = CType(MyBase.Clone,SPFacturasPorCobrarGeneralServicentroDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPFacturasPorCobrarGeneralServicentroDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidFactura = MyBase.Columns("idFactura")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnRFC = MyBase.Columns("RFC")
            Me.columnTipoDocumento = MyBase.Columns("TipoDocumento")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnCobrado = MyBase.Columns("Cobrado")
            Me.columnSaldo = MyBase.Columns("Saldo")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnMetodoPago = MyBase.Columns("MetodoPago")
            Me.columnFormaPago = MyBase.Columns("FormaPago")
            Me.columnCondicionesPago = MyBase.Columns("CondicionesPago")
            Me.columnEmisorNombre = MyBase.Columns("EmisorNombre")
            Me.columnLogotipo = MyBase.Columns("Logotipo")
            Me.columnDias = MyBase.Columns("Dias")
            Me.columnVencimiento = MyBase.Columns("Vencimiento")
            Me.columnFechaInicial = MyBase.Columns("FechaInicial")
            Me.columnFechaFinal = MyBase.Columns("FechaFinal")
            Me.columnRutaXML = MyBase.Columns("RutaXML")
            Me.columnidUsuario = MyBase.Columns("idUsuario")
            Me.columnUsuario = MyBase.Columns("Usuario")
            Me.columnVendedor = MyBase.Columns("Vendedor")
            Me.columnUUID = MyBase.Columns("UUID")
            Me.columneMail = MyBase.Columns("eMail")
            Me.columnidCliente = MyBase.Columns("idCliente")
            Me.columnRFCEmisor = MyBase.Columns("RFCEmisor")
            Me.columnAbreviatura = MyBase.Columns("Abreviatura")
            Me.columnProducto = MyBase.Columns("Producto")
            Me.columnTotalDetalle = MyBase.Columns("TotalDetalle")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidFactura = New Global.System.Data.DataColumn("idFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFactura)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnRFC = New Global.System.Data.DataColumn("RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC)
            Me.columnTipoDocumento = New Global.System.Data.DataColumn("TipoDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnCobrado = New Global.System.Data.DataColumn("Cobrado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCobrado)
            Me.columnSaldo = New Global.System.Data.DataColumn("Saldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnMetodoPago = New Global.System.Data.DataColumn("MetodoPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetodoPago)
            Me.columnFormaPago = New Global.System.Data.DataColumn("FormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago)
            Me.columnCondicionesPago = New Global.System.Data.DataColumn("CondicionesPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCondicionesPago)
            Me.columnEmisorNombre = New Global.System.Data.DataColumn("EmisorNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisorNombre)
            Me.columnLogotipo = New Global.System.Data.DataColumn("Logotipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogotipo)
            Me.columnDias = New Global.System.Data.DataColumn("Dias", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDias)
            Me.columnVencimiento = New Global.System.Data.DataColumn("Vencimiento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVencimiento)
            Me.columnFechaInicial = New Global.System.Data.DataColumn("FechaInicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaInicial)
            Me.columnFechaFinal = New Global.System.Data.DataColumn("FechaFinal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaFinal)
            Me.columnRutaXML = New Global.System.Data.DataColumn("RutaXML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaXML)
            Me.columnidUsuario = New Global.System.Data.DataColumn("idUsuario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidUsuario)
            Me.columnUsuario = New Global.System.Data.DataColumn("Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuario)
            Me.columnVendedor = New Global.System.Data.DataColumn("Vendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendedor)
            Me.columnUUID = New Global.System.Data.DataColumn("UUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUUID)
            Me.columneMail = New Global.System.Data.DataColumn("eMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMail)
            Me.columnidCliente = New Global.System.Data.DataColumn("idCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidCliente)
            Me.columnRFCEmisor = New Global.System.Data.DataColumn("RFCEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFCEmisor)
            Me.columnAbreviatura = New Global.System.Data.DataColumn("Abreviatura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbreviatura)
            Me.columnProducto = New Global.System.Data.DataColumn("Producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto)
            Me.columnTotalDetalle = New Global.System.Data.DataColumn("TotalDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDetalle)
            Me.columnidFactura.AutoIncrement = true
            Me.columnidFactura.AllowDBNull = false
            Me.columnidFactura.ReadOnly = true
            Me.columnFecha.AllowDBNull = false
            Me.columnNombre.ReadOnly = true
            Me.columnNombre.MaxLength = 422
            Me.columnRFC.AllowDBNull = false
            Me.columnRFC.MaxLength = 13
            Me.columnTipoDocumento.AllowDBNull = false
            Me.columnTipoDocumento.MaxLength = 50
            Me.columnSerie.MaxLength = 20
            Me.columnCobrado.ReadOnly = true
            Me.columnSaldo.ReadOnly = true
            Me.columnTotal.ReadOnly = true
            Me.columnMetodoPago.ReadOnly = true
            Me.columnMetodoPago.MaxLength = 104
            Me.columnFormaPago.ReadOnly = true
            Me.columnFormaPago.MaxLength = 103
            Me.columnCondicionesPago.MaxLength = 100
            Me.columnEmisorNombre.MaxLength = 300
            Me.columnLogotipo.ReadOnly = true
            Me.columnLogotipo.MaxLength = 1
            Me.columnDias.ReadOnly = true
            Me.columnFechaInicial.ReadOnly = true
            Me.columnFechaFinal.ReadOnly = true
            Me.columnRutaXML.MaxLength = 500
            Me.columnidUsuario.ReadOnly = true
            Me.columnUsuario.ReadOnly = true
            Me.columnUsuario.MaxLength = 65
            Me.columnVendedor.ReadOnly = true
            Me.columnVendedor.MaxLength = 300
            Me.columnUUID.ReadOnly = true
            Me.columnUUID.MaxLength = 50
            Me.columneMail.ReadOnly = true
            Me.columneMail.MaxLength = 1000
            Me.columnidCliente.AutoIncrement = true
            Me.columnidCliente.AllowDBNull = false
            Me.columnidCliente.ReadOnly = true
            Me.columnRFCEmisor.AllowDBNull = false
            Me.columnRFCEmisor.MaxLength = 13
            Me.columnAbreviatura.AllowDBNull = false
            Me.columnAbreviatura.MaxLength = 10
            Me.columnProducto.AllowDBNull = false
            Me.columnProducto.MaxLength = 1000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPFacturasPorCobrarGeneralServicentroRow() As SPFacturasPorCobrarGeneralServicentroRow
            Return CType(Me.NewRow,SPFacturasPorCobrarGeneralServicentroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPFacturasPorCobrarGeneralServicentroRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPFacturasPorCobrarGeneralServicentroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SPFacturasPorCobrarGeneralServicentroRowChanged(Me, New SPFacturasPorCobrarGeneralServicentroRowChangeEvent(CType(e.Row,SPFacturasPorCobrarGeneralServicentroRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SPFacturasPorCobrarGeneralServicentroRowChanging(Me, New SPFacturasPorCobrarGeneralServicentroRowChangeEvent(CType(e.Row,SPFacturasPorCobrarGeneralServicentroRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SPFacturasPorCobrarGeneralServicentroRowDeleted(Me, New SPFacturasPorCobrarGeneralServicentroRowChangeEvent(CType(e.Row,SPFacturasPorCobrarGeneralServicentroRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SPFacturasPorCobrarGeneralServicentroRowDeleting(Me, New SPFacturasPorCobrarGeneralServicentroRowChangeEvent(CType(e.Row,SPFacturasPorCobrarGeneralServicentroRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPFacturasPorCobrarGeneralServicentroRow(ByVal row As SPFacturasPorCobrarGeneralServicentroRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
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
            attribute2.FixedValue = "SPFacturasPorCobrarGeneralServicentroDataTable"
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
    Partial Public Class SPImprimeCobroDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidCobro As Global.System.Data.DataColumn
        
        Private columnidFactura As Global.System.Data.DataColumn
        
        Private columnidTipoOperacion As Global.System.Data.DataColumn
        
        Private columnEmisorNombre As Global.System.Data.DataColumn
        
        Private columnCliente As Global.System.Data.DataColumn
        
        Private columnTipoOperacion As Global.System.Data.DataColumn
        
        Private columnidBanco As Global.System.Data.DataColumn
        
        Private columnTipoDocumento As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnNumeroDocumento As Global.System.Data.DataColumn
        
        Private columnidUsuario As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnidBancoOrigen As Global.System.Data.DataColumn
        
        Private columnFechaCaptura As Global.System.Data.DataColumn
        
        Private columnidCuentaBanco As Global.System.Data.DataColumn
        
        Private columnidNotaVenta As Global.System.Data.DataColumn
        
        Private columnFoliosFacturas As Global.System.Data.DataColumn
        
        Private columnRutaComprobante As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPImprimeCobro"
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
        Public ReadOnly Property idCobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidCobro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idTipoOperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidTipoOperacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisorNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisorNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoOperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoOperacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idBancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidBanco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idBancoOrigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidBancoOrigen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaCapturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaCaptura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idCuentaBancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidCuentaBanco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idNotaVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNotaVenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FoliosFacturasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoliosFacturas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RutaComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaComprobante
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPImprimeCobroRow
            Get
                Return CType(Me.Rows(index),SPImprimeCobroRow)
            End Get
        End Property
        
        Public Event SPImprimeCobroRowChanging As SPImprimeCobroRowChangeEventHandler
        
        Public Event SPImprimeCobroRowChanged As SPImprimeCobroRowChangeEventHandler
        
        Public Event SPImprimeCobroRowDeleting As SPImprimeCobroRowChangeEventHandler
        
        Public Event SPImprimeCobroRowDeleted As SPImprimeCobroRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPImprimeCobroRow(ByVal row As SPImprimeCobroRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
