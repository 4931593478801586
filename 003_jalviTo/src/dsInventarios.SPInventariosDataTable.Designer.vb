Option Strict Off
Option Explicit On

Partial Public Class dsInventarios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPInventariosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FechaUltimaCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaUltimaCompra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FechaUltimaVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaUltimaVenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EmisorNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisorNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamilia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As SPInventariosRow
            Get
                Return CType(Me.Rows(index),SPInventariosRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddSPInventariosRow(ByVal row As SPInventariosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddSPInventariosRow( _
                    ByVal Identificador As String,  _
                    ByVal Modelo As String,  _
                    ByVal CodigoDeBarras As String,  _
                    ByVal idEmpresa As Integer,  _
                    ByVal Producto As String,  _
                    ByVal PrecioCosto As Decimal,  _
                    ByVal Costo As Decimal,  _
                    ByVal PrecioSinIVA As Decimal,  _
                    ByVal PrecioConIVA As Decimal,  _
                    ByVal UnidadMedida As String,  _
                    ByVal Almacen As String,  _
                    ByVal Existencia As Decimal,  _
                    ByVal Importe As Decimal,  _
                    ByVal FechaUltimaCompra As Date,  _
                    ByVal FechaUltimaVenta As Date,  _
                    ByVal EmisorNombre As String,  _
                    ByVal Familia As String) As SPInventariosRow
            Dim rowSPInventariosRow As SPInventariosRow = CType(Me.NewRow, SPInventariosRow)
            Dim columnValuesArray() As Object = New Object() {Identificador, Modelo, Nothing, CodigoDeBarras, idEmpresa, Producto, PrecioCosto, Costo, PrecioSinIVA, PrecioConIVA, UnidadMedida, Almacen, Existencia, Importe, FechaUltimaCompra, FechaUltimaVenta, EmisorNombre, Familia}
            rowSPInventariosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPInventariosRow)
            Return rowSPInventariosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByidProducto(ByVal idProducto As Integer) As SPInventariosRow
            Return CType(Me.Rows.Find(New Object() {idProducto}),SPInventariosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPInventariosDataTable = CType(MyBase.Clone,SPInventariosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPInventariosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnIdentificador = Me.Columns("Identificador")
            Me.columnModelo = Me.Columns("Modelo")
            Me.columnidProducto = Me.Columns("idProducto")
            Me.columnCodigoDeBarras = Me.Columns("CodigoDeBarras")
            Me.columnidEmpresa = Me.Columns("idEmpresa")
            Me.columnProducto = Me.Columns("Producto")
            Me.columnPrecioCosto = Me.Columns("PrecioCosto")
            Me.columnCosto = Me.Columns("Costo")
            Me.columnPrecioSinIVA = Me.Columns("PrecioSinIVA")
            Me.columnPrecioConIVA = Me.Columns("PrecioConIVA")
            Me.columnUnidadMedida = Me.Columns("UnidadMedida")
            Me.columnAlmacen = Me.Columns("Almacen")
            Me.columnExistencia = Me.Columns("Existencia")
            Me.columnImporte = Me.Columns("Importe")
            Me.columnFechaUltimaCompra = Me.Columns("FechaUltimaCompra")
            Me.columnFechaUltimaVenta = Me.Columns("FechaUltimaVenta")
            Me.columnEmisorNombre = Me.Columns("EmisorNombre")
            Me.columnFamilia = Me.Columns("Familia")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIdentificador = New Global.System.Data.DataColumn("Identificador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentificador)
            Me.columnModelo = New Global.System.Data.DataColumn("Modelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelo)
            Me.columnidProducto = New Global.System.Data.DataColumn("idProducto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidProducto)
            Me.columnCodigoDeBarras = New Global.System.Data.DataColumn("CodigoDeBarras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoDeBarras)
            Me.columnidEmpresa = New Global.System.Data.DataColumn("idEmpresa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidEmpresa)
            Me.columnProducto = New Global.System.Data.DataColumn("Producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto)
            Me.columnPrecioCosto = New Global.System.Data.DataColumn("PrecioCosto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCosto)
            Me.columnCosto = New Global.System.Data.DataColumn("Costo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosto)
            Me.columnPrecioSinIVA = New Global.System.Data.DataColumn("PrecioSinIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioSinIVA)
            Me.columnPrecioConIVA = New Global.System.Data.DataColumn("PrecioConIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConIVA)
            Me.columnUnidadMedida = New Global.System.Data.DataColumn("UnidadMedida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidadMedida)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnExistencia = New Global.System.Data.DataColumn("Existencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExistencia)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnFechaUltimaCompra = New Global.System.Data.DataColumn("FechaUltimaCompra", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaUltimaCompra)
            Me.columnFechaUltimaVenta = New Global.System.Data.DataColumn("FechaUltimaVenta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaUltimaVenta)
            Me.columnEmisorNombre = New Global.System.Data.DataColumn("EmisorNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisorNombre)
            Me.columnFamilia = New Global.System.Data.DataColumn("Familia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamilia)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidProducto}, true))
            Me.columnIdentificador.MaxLength = 50
            Me.columnModelo.ReadOnly = true
            Me.columnModelo.MaxLength = 50
            Me.columnidProducto.AutoIncrement = true
            Me.columnidProducto.AllowDBNull = false
            Me.columnidProducto.ReadOnly = true
            Me.columnidProducto.Unique = true
            Me.columnCodigoDeBarras.ReadOnly = true
            Me.columnCodigoDeBarras.MaxLength = 50
            Me.columnidEmpresa.AllowDBNull = false
            Me.columnProducto.AllowDBNull = false
            Me.columnProducto.MaxLength = 1000
            Me.columnCosto.ReadOnly = true
            Me.columnPrecioSinIVA.AllowDBNull = false
            Me.columnPrecioConIVA.ReadOnly = true
            Me.columnUnidadMedida.AllowDBNull = false
            Me.columnUnidadMedida.MaxLength = 200
            Me.columnAlmacen.MaxLength = 50
            Me.columnExistencia.AllowDBNull = false
            Me.columnImporte.ReadOnly = true
            Me.columnFechaUltimaCompra.ReadOnly = true
            Me.columnFechaUltimaVenta.ReadOnly = true
            Me.columnEmisorNombre.MaxLength = 300
            Me.columnFamilia.AllowDBNull = false
            Me.columnFamilia.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewSPInventariosRow() As SPInventariosRow
            Return CType(Me.NewRow,SPInventariosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPInventariosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPInventariosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPInventariosRowChangedEvent) Is Nothing) Then
                RaiseEvent SPInventariosRowChanged(Me, New SPInventariosRowChangeEvent(CType(e.Row,SPInventariosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPInventariosRowChangingEvent) Is Nothing) Then
                RaiseEvent SPInventariosRowChanging(Me, New SPInventariosRowChangeEvent(CType(e.Row,SPInventariosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPInventariosRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPInventariosRowDeleted(Me, New SPInventariosRowChangeEvent(CType(e.Row,SPInventariosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPInventariosRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPInventariosRowDeleting(Me, New SPInventariosRowChangeEvent(CType(e.Row,SPInventariosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveSPInventariosRow(ByVal row As SPInventariosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsInventarios = New dsInventarios()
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
            attribute2.FixedValue = "SPInventariosDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class SPKardexRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPKardex As SPKardexDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPKardex = CType(Me.Table,SPKardexDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idFacturaDetalle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPKardex.idFacturaDetalleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idFacturaDetalle' de la tabla 'SPKardex' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPKardex.idFacturaDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idFactura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPKardex.idFacturaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idFactura' de la tabla 'SPKardex' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPKardex.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idProducto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPKardex.idProductoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idProducto' de la tabla 'SPKardex' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPKardex.idProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property identificador() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPKardex.identificadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'identificador' de la tabla 'SPKardex' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPKardex.identificadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Producto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPKardex.ProductoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Producto' de la tabla 'SPKardex' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPKardex.ProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPKardex.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Precio' de la tabla 'SPKardex' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPKardex.PrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UnidadMedida() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPKardex.UnidadMedidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UnidadMedida' de la tabla 'SPKardex' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPKardex.UnidadMedidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPKardex.idClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idCliente' de la tabla 'SPKardex' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPKardex.idClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idTipoDocumento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPKardex.idTipoDocumentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idTipoDocumento' de la tabla 'SPKardex' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPKardex.idTipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TipoDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPKardex.TipoDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoDocumento' de la tabla 'SPKardex' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPKardex.TipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPKardex.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre' de la tabla 'SPKardex' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPKardex.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPKardex.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Serie' de la tabla 'SPKardex' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPKardex.SerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Folio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPKardex.FolioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'SPKardex' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPKardex.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPKardex.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha' de la tabla 'SPKardex' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPKardex.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Entrada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPKardex.EntradaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Entrada' de la tabla 'SPKardex' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPKardex.EntradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Salida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPKardex.SalidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Salida' de la tabla 'SPKardex' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPKardex.SalidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PrecioFinal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPKardex.PrecioFinalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioFinal' de la tabla 'SPKardex' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPKardex.PrecioFinalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
