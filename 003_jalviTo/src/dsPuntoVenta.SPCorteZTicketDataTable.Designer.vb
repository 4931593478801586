Partial Public Class dsPuntoVenta
    Inherits Global.System.Data.DataSet

    Partial Public Class SPCorteZTicketDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As SPCorteZTicketRow
            Get
                Return CType(Me.Rows(index), SPCorteZTicketRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddSPCorteZTicketRow(ByVal row As SPCorteZTicketRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddSPCorteZTicketRow( _
                    ByVal Fecha As Date, _
                    ByVal Nombre As String, _
                    ByVal RFC As String, _
                    ByVal TipoDocumento As String, _
                    ByVal Serie As String, _
                    ByVal Folio As String, _
                    ByVal Cobrado As Decimal, _
                    ByVal Saldo As Decimal, _
                    ByVal Total As Decimal, _
                    ByVal MetodoPago As String, _
                    ByVal FormaPago As String, _
                    ByVal CondicionesPago As String, _
                    ByVal EmisorNombre As String, _
                    ByVal Logotipo() As Byte, _
                    ByVal Facturado As Boolean, _
                    ByVal FechaInicial As Date, _
                    ByVal FechaFinal As Date, _
                    ByVal idUsuario As Integer, _
                    ByVal Usuario As String) As SPCorteZTicketRow
            Dim rowSPCorteZTicketRow As SPCorteZTicketRow = CType(Me.NewRow, SPCorteZTicketRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Fecha, Nombre, RFC, TipoDocumento, Serie, Folio, Cobrado, Saldo, Total, MetodoPago, FormaPago, CondicionesPago, EmisorNombre, Logotipo, Facturado, FechaInicial, FechaFinal, idUsuario, Usuario}
            rowSPCorteZTicketRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPCorteZTicketRow)
            Return rowSPCorteZTicketRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByidFactura(ByVal idFactura As Integer) As SPCorteZTicketRow
            Return CType(Me.Rows.Find(New Object() {idFactura}), SPCorteZTicketRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPCorteZTicketDataTable = CType(MyBase.Clone, SPCorteZTicketDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPCorteZTicketDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnidFactura = Me.Columns("idFactura")
            Me.columnFecha = Me.Columns("Fecha")
            Me.columnNombre = Me.Columns("Nombre")
            Me.columnRFC = Me.Columns("RFC")
            Me.columnTipoDocumento = Me.Columns("TipoDocumento")
            Me.columnSerie = Me.Columns("Serie")
            Me.columnFolio = Me.Columns("Folio")
            Me.columnCobrado = Me.Columns("Cobrado")
            Me.columnSaldo = Me.Columns("Saldo")
            Me.columnTotal = Me.Columns("Total")
            Me.columnMetodoPago = Me.Columns("MetodoPago")
            Me.columnFormaPago = Me.Columns("FormaPago")
            Me.columnCondicionesPago = Me.Columns("CondicionesPago")
            Me.columnEmisorNombre = Me.Columns("EmisorNombre")
            Me.columnLogotipo = Me.Columns("Logotipo")
            Me.columnFacturado = Me.Columns("Facturado")
            Me.columnFechaInicial = Me.Columns("FechaInicial")
            Me.columnFechaFinal = Me.Columns("FechaFinal")
            Me.columnidUsuario = Me.Columns("idUsuario")
            Me.columnUsuario = Me.Columns("Usuario")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnidFactura = New Global.System.Data.DataColumn("idFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnidFactura)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFecha)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNombre)
            Me.columnRFC = New Global.System.Data.DataColumn("RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRFC)
            Me.columnTipoDocumento = New Global.System.Data.DataColumn("TipoDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTipoDocumento)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSerie)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFolio)
            Me.columnCobrado = New Global.System.Data.DataColumn("Cobrado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCobrado)
            Me.columnSaldo = New Global.System.Data.DataColumn("Saldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSaldo)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTotal)
            Me.columnMetodoPago = New Global.System.Data.DataColumn("MetodoPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMetodoPago)
            Me.columnFormaPago = New Global.System.Data.DataColumn("FormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFormaPago)
            Me.columnCondicionesPago = New Global.System.Data.DataColumn("CondicionesPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCondicionesPago)
            Me.columnEmisorNombre = New Global.System.Data.DataColumn("EmisorNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEmisorNombre)
            Me.columnLogotipo = New Global.System.Data.DataColumn("Logotipo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLogotipo)
            Me.columnFacturado = New Global.System.Data.DataColumn("Facturado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFacturado)
            Me.columnFechaInicial = New Global.System.Data.DataColumn("FechaInicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFechaInicial)
            Me.columnFechaFinal = New Global.System.Data.DataColumn("FechaFinal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFechaFinal)
            Me.columnidUsuario = New Global.System.Data.DataColumn("idUsuario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnidUsuario)
            Me.columnUsuario = New Global.System.Data.DataColumn("Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUsuario)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidFactura}, True))
            Me.columnidFactura.AutoIncrement = True
            Me.columnidFactura.AllowDBNull = False
            Me.columnidFactura.ReadOnly = True
            Me.columnidFactura.Unique = True
            Me.columnFecha.AllowDBNull = False
            Me.columnNombre.ReadOnly = True
            Me.columnNombre.MaxLength = 401
            Me.columnRFC.AllowDBNull = False
            Me.columnRFC.MaxLength = 13
            Me.columnTipoDocumento.AllowDBNull = False
            Me.columnTipoDocumento.MaxLength = 50
            Me.columnSerie.MaxLength = 20
            Me.columnFolio.MaxLength = 20
            Me.columnCobrado.ReadOnly = True
            Me.columnSaldo.ReadOnly = True
            Me.columnTotal.ReadOnly = True
            Me.columnMetodoPago.AllowDBNull = False
            Me.columnMetodoPago.MaxLength = 100
            Me.columnFormaPago.AllowDBNull = False
            Me.columnFormaPago.MaxLength = 100
            Me.columnCondicionesPago.MaxLength = 100
            Me.columnEmisorNombre.AllowDBNull = False
            Me.columnEmisorNombre.MaxLength = 300
            Me.columnFacturado.AllowDBNull = False
            Me.columnFechaInicial.ReadOnly = True
            Me.columnFechaFinal.ReadOnly = True
            Me.columnidUsuario.ReadOnly = True
            Me.columnUsuario.ReadOnly = True
            Me.columnUsuario.MaxLength = 65
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewSPCorteZTicketRow() As SPCorteZTicketRow
            Return CType(Me.NewRow, SPCorteZTicketRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPCorteZTicketRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPCorteZTicketRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SPCorteZTicketRowChanged(Me, New SPCorteZTicketRowChangeEvent(CType(e.Row, SPCorteZTicketRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SPCorteZTicketRowChanging(Me, New SPCorteZTicketRowChangeEvent(CType(e.Row, SPCorteZTicketRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SPCorteZTicketRowDeleted(Me, New SPCorteZTicketRowChangeEvent(CType(e.Row, SPCorteZTicketRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SPCorteZTicketRowDeleting(Me, New SPCorteZTicketRowChangeEvent(CType(e.Row, SPCorteZTicketRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveSPCorteZTicketRow(ByVal row As SPCorteZTicketRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsPuntoVenta = New dsPuntoVenta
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
            attribute2.FixedValue = "SPCorteZTicketDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class SPCuentaTicketDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnAlias As Global.System.Data.DataColumn

        Private columnLogotipo As Global.System.Data.DataColumn

        Private columnEmisorNombre As Global.System.Data.DataColumn

        Private columnDireccionEmisor As Global.System.Data.DataColumn

        Private columnNombreVendedor As Global.System.Data.DataColumn

        Private columnNombreTicket As Global.System.Data.DataColumn

        Private columnFechaSAT As Global.System.Data.DataColumn

        Private columnCantidadLetras As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnProducto As Global.System.Data.DataColumn

        Private columnCantidad As Global.System.Data.DataColumn

        Private columnPrecioFinal As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "SPCuentaTicket"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlias
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LogotipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogotipo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EmisorNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisorNombre
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DireccionEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccionEmisor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NombreVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreVendedor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NombreTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreTicket
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FechaSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaSAT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CantidadLetrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadLetras
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PrecioFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioFinal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPCuentaTicketRow
            Get
                Return CType(Me.Rows(index), SPCuentaTicketRow)
            End Get
        End Property

        Public Event SPCuentaTicketRowChanging As SPCuentaTicketRowChangeEventHandler

        Public Event SPCuentaTicketRowChanged As SPCuentaTicketRowChangeEventHandler

        Public Event SPCuentaTicketRowDeleting As SPCuentaTicketRowChangeEventHandler

        Public Event SPCuentaTicketRowDeleted As SPCuentaTicketRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddSPCuentaTicketRow(ByVal row As SPCuentaTicketRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddSPCuentaTicketRow(ByVal _Alias As String, ByVal Logotipo() As Byte, ByVal EmisorNombre As String, ByVal DireccionEmisor As String, ByVal NombreVendedor As String, ByVal NombreTicket As String, ByVal FechaSAT As String, ByVal CantidadLetras As String, ByVal Fecha As String, ByVal Producto As String, ByVal Cantidad As String, ByVal PrecioFinal As String) As SPCuentaTicketRow
            Dim rowSPCuentaTicketRow As SPCuentaTicketRow = CType(Me.NewRow, SPCuentaTicketRow)
            Dim columnValuesArray() As Object = New Object() {_Alias, Logotipo, EmisorNombre, DireccionEmisor, NombreVendedor, NombreTicket, FechaSAT, CantidadLetras, Fecha, Producto, Cantidad, PrecioFinal}
            rowSPCuentaTicketRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPCuentaTicketRow)
            Return rowSPCuentaTicketRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPCuentaTicketDataTable = CType(MyBase.Clone, SPCuentaTicketDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPCuentaTicketDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnAlias = Me.Columns("Alias")
            Me.columnLogotipo = Me.Columns("Logotipo")
            Me.columnEmisorNombre = Me.Columns("EmisorNombre")
            Me.columnDireccionEmisor = Me.Columns("DireccionEmisor")
            Me.columnNombreVendedor = Me.Columns("NombreVendedor")
            Me.columnNombreTicket = Me.Columns("NombreTicket")
            Me.columnFechaSAT = Me.Columns("FechaSAT")
            Me.columnCantidadLetras = Me.Columns("CantidadLetras")
            Me.columnFecha = Me.Columns("Fecha")
            Me.columnProducto = Me.Columns("Producto")
            Me.columnCantidad = Me.Columns("Cantidad")
            Me.columnPrecioFinal = Me.Columns("PrecioFinal")
        End Sub

    End Class

End Class
