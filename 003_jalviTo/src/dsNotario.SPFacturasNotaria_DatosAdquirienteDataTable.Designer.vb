Option Strict Off
Option Explicit On

Partial Public Class dsNotario
    Inherits Global.System.Data.DataSet

    Partial Public Class SPFacturasNotaria_DatosAdquirienteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPFacturasNotaria_DatosAdquirienteDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnidDatosAdquiriente = MyBase.Columns("idDatosAdquiriente")
            Me.columnidFactura = MyBase.Columns("idFactura")
            Me.columnNombreAdquiriente = MyBase.Columns("NombreAdquiriente")
            Me.columnApellidoPaternoAdquiriente = MyBase.Columns("ApellidoPaternoAdquiriente")
            Me.columnApellidoMaternoAdquiriente = MyBase.Columns("ApellidoMaternoAdquiriente")
            Me.columnRFCAdquiriente = MyBase.Columns("RFCAdquiriente")
            Me.columnCURPAdquiriente = MyBase.Columns("CURPAdquiriente")
            Me.columnPorcentajeAdquiriente = MyBase.Columns("PorcentajeAdquiriente")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnidDatosAdquiriente = New Global.System.Data.DataColumn("idDatosAdquiriente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidDatosAdquiriente)
            Me.columnidFactura = New Global.System.Data.DataColumn("idFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFactura)
            Me.columnNombreAdquiriente = New Global.System.Data.DataColumn("NombreAdquiriente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreAdquiriente)
            Me.columnApellidoPaternoAdquiriente = New Global.System.Data.DataColumn("ApellidoPaternoAdquiriente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellidoPaternoAdquiriente)
            Me.columnApellidoMaternoAdquiriente = New Global.System.Data.DataColumn("ApellidoMaternoAdquiriente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellidoMaternoAdquiriente)
            Me.columnRFCAdquiriente = New Global.System.Data.DataColumn("RFCAdquiriente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFCAdquiriente)
            Me.columnCURPAdquiriente = New Global.System.Data.DataColumn("CURPAdquiriente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURPAdquiriente)
            Me.columnPorcentajeAdquiriente = New Global.System.Data.DataColumn("PorcentajeAdquiriente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcentajeAdquiriente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidDatosAdquiriente}, True))
            Me.columnidDatosAdquiriente.AutoIncrement = True
            Me.columnidDatosAdquiriente.AllowDBNull = False
            Me.columnidDatosAdquiriente.ReadOnly = True
            Me.columnidDatosAdquiriente.Unique = True
            Me.columnidFactura.AllowDBNull = False
            Me.columnNombreAdquiriente.ReadOnly = True
            Me.columnNombreAdquiriente.MaxLength = 200
            Me.columnApellidoPaternoAdquiriente.ReadOnly = True
            Me.columnApellidoPaternoAdquiriente.MaxLength = 200
            Me.columnApellidoMaternoAdquiriente.ReadOnly = True
            Me.columnApellidoMaternoAdquiriente.MaxLength = 200
            Me.columnRFCAdquiriente.AllowDBNull = False
            Me.columnRFCAdquiriente.MaxLength = 13
            Me.columnCURPAdquiriente.ReadOnly = True
            Me.columnCURPAdquiriente.MaxLength = 18
            Me.columnPorcentajeAdquiriente.ReadOnly = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewSPFacturasNotaria_DatosAdquirienteRow() As SPFacturasNotaria_DatosAdquirienteRow
            Return CType(Me.NewRow, SPFacturasNotaria_DatosAdquirienteRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPFacturasNotaria_DatosAdquirienteRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPFacturasNotaria_DatosAdquirienteRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPFacturasNotaria_DatosAdquirienteRowChangedEvent) Is Nothing) Then
                RaiseEvent SPFacturasNotaria_DatosAdquirienteRowChanged(Me, New SPFacturasNotaria_DatosAdquirienteRowChangeEvent(CType(e.Row, SPFacturasNotaria_DatosAdquirienteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPFacturasNotaria_DatosAdquirienteRowChangingEvent) Is Nothing) Then
                RaiseEvent SPFacturasNotaria_DatosAdquirienteRowChanging(Me, New SPFacturasNotaria_DatosAdquirienteRowChangeEvent(CType(e.Row, SPFacturasNotaria_DatosAdquirienteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPFacturasNotaria_DatosAdquirienteRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPFacturasNotaria_DatosAdquirienteRowDeleted(Me, New SPFacturasNotaria_DatosAdquirienteRowChangeEvent(CType(e.Row, SPFacturasNotaria_DatosAdquirienteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPFacturasNotaria_DatosAdquirienteRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPFacturasNotaria_DatosAdquirienteRowDeleting(Me, New SPFacturasNotaria_DatosAdquirienteRowChangeEvent(CType(e.Row, SPFacturasNotaria_DatosAdquirienteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveSPFacturasNotaria_DatosAdquirienteRow(ByVal row As SPFacturasNotaria_DatosAdquirienteRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsNotario = New dsNotario()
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
            attribute2.FixedValue = "SPFacturasNotaria_DatosAdquirienteDataTable"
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
    Partial Public Class SPFacturasNotaria_DatosEnajenanteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnidDatosEnajenante As Global.System.Data.DataColumn

        Private columnidFactura As Global.System.Data.DataColumn

        Private columnNombreEnajenante As Global.System.Data.DataColumn

        Private columnApellidoPaternoEnajenante As Global.System.Data.DataColumn

        Private columnApellidoMaternoEnajenante As Global.System.Data.DataColumn

        Private columnRFCEnajenante As Global.System.Data.DataColumn

        Private columnCURPEnajenante As Global.System.Data.DataColumn

        Private columnPorcentajeEnajenante As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "SPFacturasNotaria_DatosEnajenante"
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
        Public ReadOnly Property idDatosEnajenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidDatosEnajenante
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFactura
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NombreEnajenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreEnajenante
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ApellidoPaternoEnajenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellidoPaternoEnajenante
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ApellidoMaternoEnajenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellidoMaternoEnajenante
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RFCEnajenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFCEnajenante
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CURPEnajenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURPEnajenante
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PorcentajeEnajenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcentajeEnajenante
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPFacturasNotaria_DatosEnajenanteRow
            Get
                Return CType(Me.Rows(index), SPFacturasNotaria_DatosEnajenanteRow)
            End Get
        End Property

        Public Event SPFacturasNotaria_DatosEnajenanteRowChanging As SPFacturasNotaria_DatosEnajenanteRowChangeEventHandler

        Public Event SPFacturasNotaria_DatosEnajenanteRowChanged As SPFacturasNotaria_DatosEnajenanteRowChangeEventHandler

        Public Event SPFacturasNotaria_DatosEnajenanteRowDeleting As SPFacturasNotaria_DatosEnajenanteRowChangeEventHandler

        Public Event SPFacturasNotaria_DatosEnajenanteRowDeleted As SPFacturasNotaria_DatosEnajenanteRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddSPFacturasNotaria_DatosEnajenanteRow(ByVal row As SPFacturasNotaria_DatosEnajenanteRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddSPFacturasNotaria_DatosEnajenanteRow(ByVal idFactura As Integer, ByVal NombreEnajenante As String, ByVal ApellidoPaternoEnajenante As String, ByVal ApellidoMaternoEnajenante As String, ByVal RFCEnajenante As String, ByVal CURPEnajenante As String, ByVal PorcentajeEnajenante As Decimal) As SPFacturasNotaria_DatosEnajenanteRow
            Dim rowSPFacturasNotaria_DatosEnajenanteRow As SPFacturasNotaria_DatosEnajenanteRow = CType(Me.NewRow, SPFacturasNotaria_DatosEnajenanteRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idFactura, NombreEnajenante, ApellidoPaternoEnajenante, ApellidoMaternoEnajenante, RFCEnajenante, CURPEnajenante, PorcentajeEnajenante}
            rowSPFacturasNotaria_DatosEnajenanteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPFacturasNotaria_DatosEnajenanteRow)
            Return rowSPFacturasNotaria_DatosEnajenanteRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByidDatosEnajenante(ByVal idDatosEnajenante As Integer) As SPFacturasNotaria_DatosEnajenanteRow
            Return CType(Me.Rows.Find(New Object() {idDatosEnajenante}), SPFacturasNotaria_DatosEnajenanteRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPFacturasNotaria_DatosEnajenanteDataTable = CType(MyBase.Clone, SPFacturasNotaria_DatosEnajenanteDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPFacturasNotaria_DatosEnajenanteDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnidDatosEnajenante = MyBase.Columns("idDatosEnajenante")
            Me.columnidFactura = MyBase.Columns("idFactura")
            Me.columnNombreEnajenante = MyBase.Columns("NombreEnajenante")
            Me.columnApellidoPaternoEnajenante = MyBase.Columns("ApellidoPaternoEnajenante")
            Me.columnApellidoMaternoEnajenante = MyBase.Columns("ApellidoMaternoEnajenante")
            Me.columnRFCEnajenante = MyBase.Columns("RFCEnajenante")
            Me.columnCURPEnajenante = MyBase.Columns("CURPEnajenante")
            Me.columnPorcentajeEnajenante = MyBase.Columns("PorcentajeEnajenante")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnidDatosEnajenante = New Global.System.Data.DataColumn("idDatosEnajenante", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidDatosEnajenante)
            Me.columnidFactura = New Global.System.Data.DataColumn("idFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFactura)
            Me.columnNombreEnajenante = New Global.System.Data.DataColumn("NombreEnajenante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreEnajenante)
            Me.columnApellidoPaternoEnajenante = New Global.System.Data.DataColumn("ApellidoPaternoEnajenante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellidoPaternoEnajenante)
            Me.columnApellidoMaternoEnajenante = New Global.System.Data.DataColumn("ApellidoMaternoEnajenante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellidoMaternoEnajenante)
            Me.columnRFCEnajenante = New Global.System.Data.DataColumn("RFCEnajenante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFCEnajenante)
            Me.columnCURPEnajenante = New Global.System.Data.DataColumn("CURPEnajenante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURPEnajenante)
            Me.columnPorcentajeEnajenante = New Global.System.Data.DataColumn("PorcentajeEnajenante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcentajeEnajenante)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidDatosEnajenante}, True))
            Me.columnidDatosEnajenante.AutoIncrement = True
            Me.columnidDatosEnajenante.AllowDBNull = False
            Me.columnidDatosEnajenante.ReadOnly = True
            Me.columnidDatosEnajenante.Unique = True
            Me.columnidFactura.AllowDBNull = False
            Me.columnNombreEnajenante.ReadOnly = True
            Me.columnNombreEnajenante.MaxLength = 200
            Me.columnApellidoPaternoEnajenante.ReadOnly = True
            Me.columnApellidoPaternoEnajenante.MaxLength = 200
            Me.columnApellidoMaternoEnajenante.ReadOnly = True
            Me.columnApellidoMaternoEnajenante.MaxLength = 200
            Me.columnRFCEnajenante.AllowDBNull = False
            Me.columnRFCEnajenante.MaxLength = 13
            Me.columnCURPEnajenante.ReadOnly = True
            Me.columnCURPEnajenante.MaxLength = 18
            Me.columnPorcentajeEnajenante.ReadOnly = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewSPFacturasNotaria_DatosEnajenanteRow() As SPFacturasNotaria_DatosEnajenanteRow
            Return CType(Me.NewRow, SPFacturasNotaria_DatosEnajenanteRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPFacturasNotaria_DatosEnajenanteRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPFacturasNotaria_DatosEnajenanteRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPFacturasNotaria_DatosEnajenanteRowChangedEvent) Is Nothing) Then
                RaiseEvent SPFacturasNotaria_DatosEnajenanteRowChanged(Me, New SPFacturasNotaria_DatosEnajenanteRowChangeEvent(CType(e.Row, SPFacturasNotaria_DatosEnajenanteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPFacturasNotaria_DatosEnajenanteRowChangingEvent) Is Nothing) Then
                RaiseEvent SPFacturasNotaria_DatosEnajenanteRowChanging(Me, New SPFacturasNotaria_DatosEnajenanteRowChangeEvent(CType(e.Row, SPFacturasNotaria_DatosEnajenanteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPFacturasNotaria_DatosEnajenanteRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPFacturasNotaria_DatosEnajenanteRowDeleted(Me, New SPFacturasNotaria_DatosEnajenanteRowChangeEvent(CType(e.Row, SPFacturasNotaria_DatosEnajenanteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPFacturasNotaria_DatosEnajenanteRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPFacturasNotaria_DatosEnajenanteRowDeleting(Me, New SPFacturasNotaria_DatosEnajenanteRowChangeEvent(CType(e.Row, SPFacturasNotaria_DatosEnajenanteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveSPFacturasNotaria_DatosEnajenanteRow(ByVal row As SPFacturasNotaria_DatosEnajenanteRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class
