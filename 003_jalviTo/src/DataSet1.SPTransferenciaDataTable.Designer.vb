Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPTransferenciaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidTransferencia As Global.System.Data.DataColumn
        
        Private columnidEmpresa As Global.System.Data.DataColumn
        
        Private columnidAlmacenOrigen As Global.System.Data.DataColumn
        
        Private columnidAlmacenDestino As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnNumeroTransferencia As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnEstatus As Global.System.Data.DataColumn
        
        Private columnidUsuario As Global.System.Data.DataColumn
        
        Private columnNombreCompleto As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnIdentificador As Global.System.Data.DataColumn
        
        Private columnProducto As Global.System.Data.DataColumn
        
        Private columnModelo As Global.System.Data.DataColumn
        
        Private columnPrecioConIva As Global.System.Data.DataColumn
        
        Private columnPrecioCompra As Global.System.Data.DataColumn
        
        Private columnOrigen As Global.System.Data.DataColumn
        
        Private columnDestino As Global.System.Data.DataColumn
        
        Private columnEmisorNombre As Global.System.Data.DataColumn
        
        Private columnDireccionEmisor As Global.System.Data.DataColumn
        
        Private columnLogotipo As Global.System.Data.DataColumn
        
        Private columnNoSeries As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPTransferencia"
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
        Public ReadOnly Property idTransferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidTransferencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidEmpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idAlmacenOrigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidAlmacenOrigen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idAlmacenDestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidAlmacenDestino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroTransferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroTransferencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreCompletoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreCompleto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdentificadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentificador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioConIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioCompra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisorNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisorNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DireccionEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccionEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogotipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogotipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoSeriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoSeries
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPTransferenciaRow
            Get
                Return CType(Me.Rows(index),SPTransferenciaRow)
            End Get
        End Property
        
        Public Event SPTransferenciaRowChanging As SPTransferenciaRowChangeEventHandler
        
        Public Event SPTransferenciaRowChanged As SPTransferenciaRowChangeEventHandler
        
        Public Event SPTransferenciaRowDeleting As SPTransferenciaRowChangeEventHandler
        
        Public Event SPTransferenciaRowDeleted As SPTransferenciaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPTransferenciaRow(ByVal row As SPTransferenciaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPTransferenciaRow( _
                    ByVal idTransferencia As Integer,  _
                    ByVal idEmpresa As Integer,  _
                    ByVal idAlmacenOrigen As Integer,  _
                    ByVal idAlmacenDestino As Integer,  _
                    ByVal Fecha As Global.System.DateTime,  _
                    ByVal NumeroTransferencia As Integer,  _
                    ByVal Observaciones As String,  _
                    ByVal Estatus As String,  _
                    ByVal idUsuario As Integer,  _
                    ByVal NombreCompleto As String,  _
                    ByVal Cantidad As Decimal,  _
                    ByVal Identificador As String,  _
                    ByVal Producto As String,  _
                    ByVal Modelo As String,  _
                    ByVal PrecioConIva As Decimal,  _
                    ByVal PrecioCompra As Decimal,  _
                    ByVal Origen As String,  _
                    ByVal Destino As String,  _
                    ByVal EmisorNombre As String,  _
                    ByVal DireccionEmisor As String,  _
                    ByVal Logotipo As Byte(),  _
                    ByVal NoSeries As String) As SPTransferenciaRow
            Dim rowSPTransferenciaRow As SPTransferenciaRow = CType(Me.NewRow,SPTransferenciaRow)
            Dim columnValuesArray() As Object = New Object() {idTransferencia, idEmpresa, idAlmacenOrigen, idAlmacenDestino, Fecha, NumeroTransferencia, Observaciones, Estatus, idUsuario, NombreCompleto, Cantidad, Identificador, Producto, Modelo, PrecioConIva, PrecioCompra, Origen, Destino, EmisorNombre, DireccionEmisor, Logotipo, NoSeries}
            rowSPTransferenciaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPTransferenciaRow)
            Return rowSPTransferenciaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPTransferenciaDataTable = CType(MyBase.Clone,SPTransferenciaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPTransferenciaDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidTransferencia = MyBase.Columns("idTransferencia")
            Me.columnidEmpresa = MyBase.Columns("idEmpresa")
            Me.columnidAlmacenOrigen = MyBase.Columns("idAlmacenOrigen")
            Me.columnidAlmacenDestino = MyBase.Columns("idAlmacenDestino")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnNumeroTransferencia = MyBase.Columns("NumeroTransferencia")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnEstatus = MyBase.Columns("Estatus")
            Me.columnidUsuario = MyBase.Columns("idUsuario")
            Me.columnNombreCompleto = MyBase.Columns("NombreCompleto")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnIdentificador = MyBase.Columns("Identificador")
            Me.columnProducto = MyBase.Columns("Producto")
            Me.columnModelo = MyBase.Columns("Modelo")
            Me.columnPrecioConIva = MyBase.Columns("PrecioConIva")
            Me.columnPrecioCompra = MyBase.Columns("PrecioCompra")
            Me.columnOrigen = MyBase.Columns("Origen")
            Me.columnDestino = MyBase.Columns("Destino")
            Me.columnEmisorNombre = MyBase.Columns("EmisorNombre")
            Me.columnDireccionEmisor = MyBase.Columns("DireccionEmisor")
            Me.columnLogotipo = MyBase.Columns("Logotipo")
            Me.columnNoSeries = MyBase.Columns("NoSeries")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidTransferencia = New Global.System.Data.DataColumn("idTransferencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidTransferencia)
            Me.columnidEmpresa = New Global.System.Data.DataColumn("idEmpresa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidEmpresa)
            Me.columnidAlmacenOrigen = New Global.System.Data.DataColumn("idAlmacenOrigen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAlmacenOrigen)
            Me.columnidAlmacenDestino = New Global.System.Data.DataColumn("idAlmacenDestino", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAlmacenDestino)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnNumeroTransferencia = New Global.System.Data.DataColumn("NumeroTransferencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroTransferencia)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnEstatus = New Global.System.Data.DataColumn("Estatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstatus)
            Me.columnidUsuario = New Global.System.Data.DataColumn("idUsuario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidUsuario)
            Me.columnNombreCompleto = New Global.System.Data.DataColumn("NombreCompleto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCompleto)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnIdentificador = New Global.System.Data.DataColumn("Identificador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentificador)
            Me.columnProducto = New Global.System.Data.DataColumn("Producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto)
            Me.columnModelo = New Global.System.Data.DataColumn("Modelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelo)
            Me.columnPrecioConIva = New Global.System.Data.DataColumn("PrecioConIva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConIva)
            Me.columnPrecioCompra = New Global.System.Data.DataColumn("PrecioCompra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCompra)
            Me.columnOrigen = New Global.System.Data.DataColumn("Origen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigen)
            Me.columnDestino = New Global.System.Data.DataColumn("Destino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestino)
            Me.columnEmisorNombre = New Global.System.Data.DataColumn("EmisorNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisorNombre)
            Me.columnDireccionEmisor = New Global.System.Data.DataColumn("DireccionEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccionEmisor)
            Me.columnLogotipo = New Global.System.Data.DataColumn("Logotipo", GetType(Global.System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogotipo)
            Me.columnNoSeries = New Global.System.Data.DataColumn("NoSeries", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoSeries)
            Me.columnidTransferencia.AllowDBNull = false
            Me.columnidEmpresa.AllowDBNull = false
            Me.columnidAlmacenOrigen.AllowDBNull = false
            Me.columnidAlmacenDestino.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnEstatus.AllowDBNull = false
            Me.columnidUsuario.AllowDBNull = false
            Me.columnCantidad.AllowDBNull = false
            Me.columnProducto.AllowDBNull = false
            Me.columnOrigen.AllowDBNull = false
            Me.columnDestino.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPTransferenciaRow() As SPTransferenciaRow
            Return CType(Me.NewRow,SPTransferenciaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPTransferenciaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPTransferenciaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPTransferenciaRowChangedEvent) Is Nothing) Then
                RaiseEvent SPTransferenciaRowChanged(Me, New SPTransferenciaRowChangeEvent(CType(e.Row,SPTransferenciaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPTransferenciaRowChangingEvent) Is Nothing) Then
                RaiseEvent SPTransferenciaRowChanging(Me, New SPTransferenciaRowChangeEvent(CType(e.Row,SPTransferenciaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPTransferenciaRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPTransferenciaRowDeleted(Me, New SPTransferenciaRowChangeEvent(CType(e.Row,SPTransferenciaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPTransferenciaRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPTransferenciaRowDeleting(Me, New SPTransferenciaRowChangeEvent(CType(e.Row,SPTransferenciaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPTransferenciaRow(ByVal row As SPTransferenciaRow)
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
            attribute2.FixedValue = "SPTransferenciaDataTable"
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SPPruebaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidProducto As Global.System.Data.DataColumn
        
        Private columnFila1 As Global.System.Data.DataColumn
        
        Private columnFila2 As Global.System.Data.DataColumn
        
        Private columnIdentificador As Global.System.Data.DataColumn
        
        Private columnProducto As Global.System.Data.DataColumn
        
        Private columnProducto2 As Global.System.Data.DataColumn
        
        Private columnModelo As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnPrecioMayorista As Global.System.Data.DataColumn
        
        Private columnTipoProducto As Global.System.Data.DataColumn
        
        Private columnTipoProductoDetalle As Global.System.Data.DataColumn
        
        Private columnCodigoBarras As Global.System.Data.DataColumn
        
        Private columnLogotipo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPPrueba"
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
        Public ReadOnly Property idProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fila1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFila1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fila2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFila2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdentificadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentificador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Producto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducto2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioMayoristaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioMayorista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoProductoDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProductoDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoBarrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoBarras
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPPruebaRow
            Get
                Return CType(Me.Rows(index),SPPruebaRow)
            End Get
        End Property
        
        Public Event SPPruebaRowChanging As SPPruebaRowChangeEventHandler
        
        Public Event SPPruebaRowChanged As SPPruebaRowChangeEventHandler
        
        Public Event SPPruebaRowDeleting As SPPruebaRowChangeEventHandler
        
        Public Event SPPruebaRowDeleted As SPPruebaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPPruebaRow(ByVal row As SPPruebaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPPruebaRow(ByVal Fila1 As String, ByVal Fila2 As String, ByVal Identificador As String, ByVal Producto As String, ByVal Producto2 As String, ByVal Modelo As String, ByVal Precio As Decimal, ByVal PrecioMayorista As Decimal, ByVal TipoProducto As String, ByVal TipoProductoDetalle As String, ByVal CodigoBarras() As Byte, ByVal Logotipo() As Byte) As SPPruebaRow
            Dim rowSPPruebaRow As SPPruebaRow = CType(Me.NewRow,SPPruebaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Fila1, Fila2, Identificador, Producto, Producto2, Modelo, Precio, PrecioMayorista, TipoProducto, TipoProductoDetalle, CodigoBarras, Logotipo}
            rowSPPruebaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPPruebaRow)
            Return rowSPPruebaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidProducto(ByVal idProducto As Integer) As SPPruebaRow
            Return CType(Me.Rows.Find(New Object() {idProducto}),SPPruebaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPPruebaDataTable = CType(MyBase.Clone,SPPruebaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPPruebaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidProducto = MyBase.Columns("idProducto")
            Me.columnFila1 = MyBase.Columns("Fila1")
            Me.columnFila2 = MyBase.Columns("Fila2")
            Me.columnIdentificador = MyBase.Columns("Identificador")
            Me.columnProducto = MyBase.Columns("Producto")
            Me.columnProducto2 = MyBase.Columns("Producto2")
            Me.columnModelo = MyBase.Columns("Modelo")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnPrecioMayorista = MyBase.Columns("PrecioMayorista")
            Me.columnTipoProducto = MyBase.Columns("TipoProducto")
            Me.columnTipoProductoDetalle = MyBase.Columns("TipoProductoDetalle")
            Me.columnCodigoBarras = MyBase.Columns("CodigoBarras")
            Me.columnLogotipo = MyBase.Columns("Logotipo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidProducto = New Global.System.Data.DataColumn("idProducto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidProducto)
            Me.columnFila1 = New Global.System.Data.DataColumn("Fila1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFila1)
            Me.columnFila2 = New Global.System.Data.DataColumn("Fila2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFila2)
            Me.columnIdentificador = New Global.System.Data.DataColumn("Identificador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentificador)
            Me.columnProducto = New Global.System.Data.DataColumn("Producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto)
            Me.columnProducto2 = New Global.System.Data.DataColumn("Producto2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto2)
            Me.columnModelo = New Global.System.Data.DataColumn("Modelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelo)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnPrecioMayorista = New Global.System.Data.DataColumn("PrecioMayorista", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioMayorista)
            Me.columnTipoProducto = New Global.System.Data.DataColumn("TipoProducto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProducto)
            Me.columnTipoProductoDetalle = New Global.System.Data.DataColumn("TipoProductoDetalle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoProductoDetalle)
            Me.columnCodigoBarras = New Global.System.Data.DataColumn("CodigoBarras", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoBarras)
            Me.columnLogotipo = New Global.System.Data.DataColumn("Logotipo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogotipo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidProducto}, true))
            Me.columnidProducto.AutoIncrement = true
            Me.columnidProducto.AllowDBNull = false
            Me.columnidProducto.ReadOnly = true
            Me.columnidProducto.Unique = true
            Me.columnFila1.ReadOnly = true
            Me.columnFila1.MaxLength = 1552
            Me.columnFila2.ReadOnly = true
            Me.columnFila2.MaxLength = 101
            Me.columnIdentificador.MaxLength = 50
            Me.columnProducto.AllowDBNull = false
            Me.columnProducto.MaxLength = 1000
            Me.columnProducto2.ReadOnly = true
            Me.columnProducto2.MaxLength = 500
            Me.columnModelo.ReadOnly = true
            Me.columnModelo.MaxLength = 50
            Me.columnPrecioMayorista.ReadOnly = true
            Me.columnTipoProducto.AllowDBNull = false
            Me.columnTipoProducto.MaxLength = 50
            Me.columnTipoProductoDetalle.ReadOnly = true
            Me.columnTipoProductoDetalle.MaxLength = 50
            Me.columnCodigoBarras.ReadOnly = true
            Me.columnLogotipo.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPPruebaRow() As SPPruebaRow
            Return CType(Me.NewRow,SPPruebaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPPruebaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPPruebaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPPruebaRowChangedEvent) Is Nothing) Then
                RaiseEvent SPPruebaRowChanged(Me, New SPPruebaRowChangeEvent(CType(e.Row,SPPruebaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPPruebaRowChangingEvent) Is Nothing) Then
                RaiseEvent SPPruebaRowChanging(Me, New SPPruebaRowChangeEvent(CType(e.Row,SPPruebaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPPruebaRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPPruebaRowDeleted(Me, New SPPruebaRowChangeEvent(CType(e.Row,SPPruebaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPPruebaRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPPruebaRowDeleting(Me, New SPPruebaRowChangeEvent(CType(e.Row,SPPruebaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPPruebaRow(ByVal row As SPPruebaRow)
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
            attribute2.FixedValue = "SPPruebaDataTable"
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
        
        Private Sub SPPruebaDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.idProductoColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SPFacturaAduanaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidFactura As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnSerieCertificado As Global.System.Data.DataColumn
        
        Private columnCadenaOriginal As Global.System.Data.DataColumn
        
        Private columnCadenaOriginalTFD As Global.System.Data.DataColumn
        
        Private columnSelloDigital As Global.System.Data.DataColumn
        
        Private columnPorcentajeDescuento As Global.System.Data.DataColumn
        
        Private columnSubTotalAntesDescuento As Global.System.Data.DataColumn
        
        Private columnImporteDescuento As Global.System.Data.DataColumn
        
        Private columnSubTotalConDescuento As Global.System.Data.DataColumn
        
        Private columnImporteIVA As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnDatosEnvio As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnPrecioFinal As Global.System.Data.DataColumn
        
        Private columnPrecioInicial As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        Private columnDetallePorcentajeDescuento As Global.System.Data.DataColumn
        
        Private columnDetalleImporteIVA As Global.System.Data.DataColumn
        
        Private columnIEPSDetalle As Global.System.Data.DataColumn
        
        Private columnTara As Global.System.Data.DataColumn
        
        Private columnSubTotalSinDescuentoDetalle As Global.System.Data.DataColumn
        
        Private columnSubTotalConDescuentoDetalle As Global.System.Data.DataColumn
        
        Private columnTotalDetalle As Global.System.Data.DataColumn
        
        Private columnClienteNombre As Global.System.Data.DataColumn
        
        Private columnDireccionCliente As Global.System.Data.DataColumn
        
        Private columnEmisorNombre As Global.System.Data.DataColumn
        
        Private columnDireccionEmisor As Global.System.Data.DataColumn
        
        Private columnEmisorTelefonos As Global.System.Data.DataColumn
        
        Private columnEmisoremail As Global.System.Data.DataColumn
        
        Private columnEmisorPaginaWeb As Global.System.Data.DataColumn
        
        Private columnProducto As Global.System.Data.DataColumn
        
        Private columnObservacionesProducto As Global.System.Data.DataColumn
        
        Private columnUnidadMedida As Global.System.Data.DataColumn
        
        Private columnLogotipo As Global.System.Data.DataColumn
        
        Private columnidTipoDocumento As Global.System.Data.DataColumn
        
        Private columnTipoDocumento As Global.System.Data.DataColumn
        
        Private columnTotalLetras As Global.System.Data.DataColumn
        
        Private columnExpedicionDireccion As Global.System.Data.DataColumn
        
        Private columnLeyenda As Global.System.Data.DataColumn
        
        Private columnRetencionIVA As Global.System.Data.DataColumn
        
        Private columnRetencionISR As Global.System.Data.DataColumn
        
        Private columnImporteIEPS As Global.System.Data.DataColumn
        
        Private columnImporteIMCD As Global.System.Data.DataColumn
        
        Private columnImporteISSH As Global.System.Data.DataColumn
        
        Private columnIdentificador As Global.System.Data.DataColumn
        
        Private columnModelo As Global.System.Data.DataColumn
        
        Private columnMunicipio As Global.System.Data.DataColumn
        
        Private columnLocalidad As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnFormaPago As Global.System.Data.DataColumn
        
        Private columnMetodoPago As Global.System.Data.DataColumn
        
        Private columnFechaSAT As Global.System.Data.DataColumn
        
        Private columnUUID As Global.System.Data.DataColumn
        
        Private columnSelloSAT As Global.System.Data.DataColumn
        
        Private columnnoCertificadoSAT As Global.System.Data.DataColumn
        
        Private columnFechaTimbrado As Global.System.Data.DataColumn
        
        Private columnCodigoBarras As Global.System.Data.DataColumn
        
        Private columnIvaVigente As Global.System.Data.DataColumn
        
        Private columnRetencionIvaVigente As Global.System.Data.DataColumn
        
        Private columnRetencionISRVigente As Global.System.Data.DataColumn
        
        Private columnCedula As Global.System.Data.DataColumn
        
        Private columnTipoCambio As Global.System.Data.DataColumn
        
        Private columnNumCtaPago As Global.System.Data.DataColumn
        
        Private columnRegimenFiscal As Global.System.Data.DataColumn
        
        Private columnnombreAlumno As Global.System.Data.DataColumn
        
        Private columnCURP As Global.System.Data.DataColumn
        
        Private columnautRVOE As Global.System.Data.DataColumn
        
        Private columnnivelEducativo As Global.System.Data.DataColumn
        
        Private columnComplementoAduana As Global.System.Data.DataColumn
        
        Private columnComplementoFechaPedimento As Global.System.Data.DataColumn
        
        Private columnComplementoPedimento As Global.System.Data.DataColumn
        
        Private columnLugarExpedicion33 As Global.System.Data.DataColumn
        
        Private columnLugarExpedicion As Global.System.Data.DataColumn
        
        Private columnEstatus As Global.System.Data.DataColumn
        
        Private columnIva As Global.System.Data.DataColumn
        
        Private columnPropina As Global.System.Data.DataColumn
        
        Private columnCondicionesPago As Global.System.Data.DataColumn
        
        Private columnIEPSProducto As Global.System.Data.DataColumn
        
        Private columnAlias As Global.System.Data.DataColumn
        
        Private columnPorcientoRetIva As Global.System.Data.DataColumn
        
        Private columnPorcientoRetISR As Global.System.Data.DataColumn
        
        Private columnPorcientoRetIvaDetalle As Global.System.Data.DataColumn
        
        Private columnPorcientoRetISRDetalle As Global.System.Data.DataColumn
        
        Private columnPorcientoIVADetalle As Global.System.Data.DataColumn
        
        Private columnPorcientoIEPSDetalle As Global.System.Data.DataColumn
        
        Private columnNombreUsuario As Global.System.Data.DataColumn
        
        Private columnMensajeFactura As Global.System.Data.DataColumn
        
        Private columnCuentaPredial As Global.System.Data.DataColumn
        
        Private columnPrecioConIVA As Global.System.Data.DataColumn
        
        Private columnNumeroCliente As Global.System.Data.DataColumn
        
        Private columnCodigoComisionista As Global.System.Data.DataColumn
        
        Private columnNombreVendedor As Global.System.Data.DataColumn
        
        Private columnBanco As Global.System.Data.DataColumn
        
        Private columnCuentaBanco As Global.System.Data.DataColumn
        
        Private columnCLABEBanco As Global.System.Data.DataColumn
        
        Private columnRetIvaDetalle As Global.System.Data.DataColumn
        
        Private columnISRDetalle As Global.System.Data.DataColumn
        
        Private columnSaldo As Global.System.Data.DataColumn
        
        Private columnUltimoCobroCliente As Global.System.Data.DataColumn
        
        Private columnDecimalesCantidad As Global.System.Data.DataColumn
        
        Private columnDecimalesPrecio As Global.System.Data.DataColumn
        
        Private columnImprimeDetallePaquete As Global.System.Data.DataColumn
        
        Private columnPorcientoIEPSDetalle1 As Global.System.Data.DataColumn
        
        Private columnRFCEmisor As Global.System.Data.DataColumn
        
        Private columnUsoCFDi As Global.System.Data.DataColumn
        
        Private columnMoneda As Global.System.Data.DataColumn
        
        Private columnClaveProdServ As Global.System.Data.DataColumn
        
        Private columnTipoComprobante As Global.System.Data.DataColumn
        
        Private columnRFC_PAC As Global.System.Data.DataColumn
        
        Private columnTrafico As Global.System.Data.DataColumn
        
        Private columnPedimento As Global.System.Data.DataColumn
        
        Private columnFechaPedimento As Global.System.Data.DataColumn
        
        Private columnEmbarcadoPor As Global.System.Data.DataColumn
        
        Private columnBultos As Global.System.Data.DataColumn
        
        Private columnPeso As Global.System.Data.DataColumn
        
        Private columnMercancia As Global.System.Data.DataColumn
        
        Private columnProveedor As Global.System.Data.DataColumn
        
        Private columnFactura As Global.System.Data.DataColumn
        
        Private columnTipoOperacion As Global.System.Data.DataColumn
        
        Private columnImporteTotal As Global.System.Data.DataColumn
        
        Private columnTipoCambioPed As Global.System.Data.DataColumn
        
        Private columnConceptoUno As Global.System.Data.DataColumn
        
        Private columnConceptoDos As Global.System.Data.DataColumn
        
        Private columnConceptoTres As Global.System.Data.DataColumn
        
        Private columnConceptoCuatro As Global.System.Data.DataColumn
        
        Private columnImporteUno As Global.System.Data.DataColumn
        
        Private columnImporteDos As Global.System.Data.DataColumn
        
        Private columnImporteTres As Global.System.Data.DataColumn
        
        Private columnImporteCuatro As Global.System.Data.DataColumn
        
        Private columnRemesa As Global.System.Data.DataColumn
        
        Private columnGMasterGHouse As Global.System.Data.DataColumn
        
        Private columnClienteImporteUno As Global.System.Data.DataColumn
        
        Private columnClienteImporteDos As Global.System.Data.DataColumn
        
        Private columnClienteImporteTres As Global.System.Data.DataColumn
        
        Private columnClienteImporteCuatro As Global.System.Data.DataColumn
        
        Private columnFacturaUno As Global.System.Data.DataColumn
        
        Private columnFacturaDos As Global.System.Data.DataColumn
        
        Private columnFacturaTres As Global.System.Data.DataColumn
        
        Private columnFacturaCuatro As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPFacturaAduana"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event SPFacturaAduanaRowChanging As SPFacturaAduanaRowChangeEventHandler
        
        Public Event SPFacturaAduanaRowChanged As SPFacturaAduanaRowChangeEventHandler
        
        Public Event SPFacturaAduanaRowDeleting As SPFacturaAduanaRowChangeEventHandler
        
        Public Event SPFacturaAduanaRowDeleted As SPFacturaAduanaRowChangeEventHandler
        
    End Class
    
End Class
