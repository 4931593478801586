Option Strict Off
Option Explicit On

Partial Public Class dsComercioExteriorDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtCFDiRelacionadosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaRelacionadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFacturaRelacionada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FolioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUUID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtCFDiRelacionadosRow
            Get
                Return CType(Me.Rows(index),dtCFDiRelacionadosRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtCFDiRelacionadosRow(ByVal row As dtCFDiRelacionadosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtCFDiRelacionadosRow(ByVal idFactura As Integer, ByVal idFacturaRelacionada As Integer, ByVal Folio As String, ByVal UUID As String) As dtCFDiRelacionadosRow
            Dim rowdtCFDiRelacionadosRow As dtCFDiRelacionadosRow = CType(Me.NewRow,dtCFDiRelacionadosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idFactura, idFacturaRelacionada, Folio, UUID}
            rowdtCFDiRelacionadosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtCFDiRelacionadosRow)
            Return rowdtCFDiRelacionadosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidCFDiRelacionado(ByVal idCFDiRelacionado As Integer) As dtCFDiRelacionadosRow
            Return CType(Me.Rows.Find(New Object() {idCFDiRelacionado}),dtCFDiRelacionadosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtCFDiRelacionadosDataTable = CType(MyBase.Clone,dtCFDiRelacionadosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtCFDiRelacionadosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidCFDiRelacionado = Me.Columns("idCFDiRelacionado")
            Me.columnidFactura = Me.Columns("idFactura")
            Me.columnidFacturaRelacionada = Me.Columns("idFacturaRelacionada")
            Me.columnFolio = Me.Columns("Folio")
            Me.columnUUID = Me.Columns("UUID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidCFDiRelacionado = New Global.System.Data.DataColumn("idCFDiRelacionado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnidCFDiRelacionado)
            Me.columnidFactura = New Global.System.Data.DataColumn("idFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnidFactura)
            Me.columnidFacturaRelacionada = New Global.System.Data.DataColumn("idFacturaRelacionada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnidFacturaRelacionada)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFolio)
            Me.columnUUID = New Global.System.Data.DataColumn("UUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUUID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidCFDiRelacionado}, true))
            Me.columnidCFDiRelacionado.AutoIncrement = true
            Me.columnidCFDiRelacionado.AutoIncrementSeed = -1
            Me.columnidCFDiRelacionado.AutoIncrementStep = -1
            Me.columnidCFDiRelacionado.AllowDBNull = false
            Me.columnidCFDiRelacionado.ReadOnly = true
            Me.columnidCFDiRelacionado.Unique = true
            Me.columnidFactura.AllowDBNull = false
            Me.columnidFacturaRelacionada.AllowDBNull = false
            Me.columnFolio.AllowDBNull = false
            Me.columnFolio.MaxLength = 50
            Me.columnUUID.AllowDBNull = false
            Me.columnUUID.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtCFDiRelacionadosRow() As dtCFDiRelacionadosRow
            Return CType(Me.NewRow,dtCFDiRelacionadosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtCFDiRelacionadosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtCFDiRelacionadosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtCFDiRelacionadosRowChanged(Me, New dtCFDiRelacionadosRowChangeEvent(CType(e.Row,dtCFDiRelacionadosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtCFDiRelacionadosRowChanging(Me, New dtCFDiRelacionadosRowChangeEvent(CType(e.Row,dtCFDiRelacionadosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtCFDiRelacionadosRowDeleted(Me, New dtCFDiRelacionadosRowChangeEvent(CType(e.Row,dtCFDiRelacionadosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtCFDiRelacionadosRowDeleting(Me, New dtCFDiRelacionadosRowChangeEvent(CType(e.Row,dtCFDiRelacionadosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtCFDiRelacionadosRow(ByVal row As dtCFDiRelacionadosRow)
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
            attribute2.FixedValue = "dtCFDiRelacionadosDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtComercioExteriorRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtComercioExterior As dtComercioExteriorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtComercioExterior = CType(Me.Table,dtComercioExteriorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoComercioExterior() As Integer
            Get
                Return CType(Me(Me.tabledtComercioExterior.idComplementoComercioExteriorColumn),Integer)
            End Get
            Set
                Me(Me.tabledtComercioExterior.idComplementoComercioExteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFactura() As Integer
            Get
                Return CType(Me(Me.tabledtComercioExterior.idFacturaColumn),Integer)
            End Get
            Set
                Me(Me.tabledtComercioExterior.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MotivoTraslado() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExterior.MotivoTrasladoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MotivoTraslado' de la tabla 'dtComercioExterior' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExterior.MotivoTrasladoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveDePedimento() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExterior.ClaveDePedimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveDePedimento' de la tabla 'dtComercioExterior' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExterior.ClaveDePedimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CertificadoOrigen() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExterior.CertificadoOrigenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CertificadoOrigen' de la tabla 'dtComercioExterior' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExterior.CertificadoOrigenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumCertificadoOrigen() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExterior.NumCertificadoOrigenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumCertificadoOrigen' de la tabla 'dtComercioExterior' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExterior.NumCertificadoOrigenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroExportadorConfiable() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExterior.NumeroExportadorConfiableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroExportadorConfiable' de la tabla 'dtComercioExteri"& _ 
                            "or' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExterior.NumeroExportadorConfiableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Incoterm() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExterior.IncotermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Incoterm' de la tabla 'dtComercioExterior' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExterior.IncotermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subdivision() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExterior.SubdivisionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Subdivision' de la tabla 'dtComercioExterior' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExterior.SubdivisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExterior.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'dtComercioExterior' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExterior.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoCambioUSD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExterior.TipoCambioUSDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoCambioUSD' de la tabla 'dtComercioExterior' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExterior.TipoCambioUSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalUSD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExterior.TotalUSDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalUSD' de la tabla 'dtComercioExterior' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExterior.TotalUSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumRegIdTribReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExterior.NumRegIdTribReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumRegIdTribReceptor' de la tabla 'dtComercioExterior' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExterior.NumRegIdTribReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CalleReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExterior.CalleReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CalleReceptor' de la tabla 'dtComercioExterior' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExterior.CalleReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstadoReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExterior.EstadoReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EstadoReceptor' de la tabla 'dtComercioExterior' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExterior.EstadoReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaisReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExterior.PaisReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PaisReceptor' de la tabla 'dtComercioExterior' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExterior.PaisReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoPostalReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExterior.CodigoPostalReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoPostalReceptor' de la tabla 'dtComercioExterior' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExterior.CodigoPostalReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMotivoTrasladoNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExterior.MotivoTrasladoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMotivoTrasladoNull()
            Me(Me.tabledtComercioExterior.MotivoTrasladoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClaveDePedimentoNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExterior.ClaveDePedimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClaveDePedimentoNull()
            Me(Me.tabledtComercioExterior.ClaveDePedimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCertificadoOrigenNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExterior.CertificadoOrigenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCertificadoOrigenNull()
            Me(Me.tabledtComercioExterior.CertificadoOrigenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumCertificadoOrigenNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExterior.NumCertificadoOrigenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumCertificadoOrigenNull()
            Me(Me.tabledtComercioExterior.NumCertificadoOrigenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroExportadorConfiableNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExterior.NumeroExportadorConfiableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroExportadorConfiableNull()
            Me(Me.tabledtComercioExterior.NumeroExportadorConfiableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncotermNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExterior.IncotermColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncotermNull()
            Me(Me.tabledtComercioExterior.IncotermColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubdivisionNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExterior.SubdivisionColumn)
        End Function
        
    End Class
    
End Class
