Option Strict Off
Option Explicit On

Partial Public Class dsNotario
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturasNotaria_DescInmuebleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPFacturasNotaria_DescInmuebleRow(ByVal row As SPFacturasNotaria_DescInmuebleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPFacturasNotaria_DescInmuebleRow(ByVal idFactura As Integer, ByVal ClaveInmueble As String, ByVal Calle As String, ByVal NoExterior As String, ByVal NoInterior As String, ByVal Colonia As String, ByVal Localidad As String, ByVal Referencia As String, ByVal Municipio As String, ByVal Estado As String, ByVal Pais As String, ByVal CodigoPostal As String, ByVal TipoInmueble As String) As SPFacturasNotaria_DescInmuebleRow
            Dim rowSPFacturasNotaria_DescInmuebleRow As SPFacturasNotaria_DescInmuebleRow = CType(Me.NewRow,SPFacturasNotaria_DescInmuebleRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idFactura, ClaveInmueble, Calle, NoExterior, NoInterior, Colonia, Localidad, Referencia, Municipio, Estado, Pais, CodigoPostal, TipoInmueble}
            rowSPFacturasNotaria_DescInmuebleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPFacturasNotaria_DescInmuebleRow)
            Return rowSPFacturasNotaria_DescInmuebleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidDescripcionInmueble(ByVal idDescripcionInmueble As Integer) As SPFacturasNotaria_DescInmuebleRow
            Return CType(Me.Rows.Find(New Object() {idDescripcionInmueble}),SPFacturasNotaria_DescInmuebleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPFacturasNotaria_DescInmuebleDataTable = CType(MyBase.Clone,SPFacturasNotaria_DescInmuebleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPFacturasNotaria_DescInmuebleDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidDescripcionInmueble = MyBase.Columns("idDescripcionInmueble")
            Me.columnidFactura = MyBase.Columns("idFactura")
            Me.columnClaveInmueble = MyBase.Columns("ClaveInmueble")
            Me.columnCalle = MyBase.Columns("Calle")
            Me.columnNoExterior = MyBase.Columns("NoExterior")
            Me.columnNoInterior = MyBase.Columns("NoInterior")
            Me.columnColonia = MyBase.Columns("Colonia")
            Me.columnLocalidad = MyBase.Columns("Localidad")
            Me.columnReferencia = MyBase.Columns("Referencia")
            Me.columnMunicipio = MyBase.Columns("Municipio")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnPais = MyBase.Columns("Pais")
            Me.columnCodigoPostal = MyBase.Columns("CodigoPostal")
            Me.columnTipoInmueble = MyBase.Columns("TipoInmueble")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidDescripcionInmueble = New Global.System.Data.DataColumn("idDescripcionInmueble", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidDescripcionInmueble)
            Me.columnidFactura = New Global.System.Data.DataColumn("idFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFactura)
            Me.columnClaveInmueble = New Global.System.Data.DataColumn("ClaveInmueble", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveInmueble)
            Me.columnCalle = New Global.System.Data.DataColumn("Calle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalle)
            Me.columnNoExterior = New Global.System.Data.DataColumn("NoExterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoExterior)
            Me.columnNoInterior = New Global.System.Data.DataColumn("NoInterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoInterior)
            Me.columnColonia = New Global.System.Data.DataColumn("Colonia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColonia)
            Me.columnLocalidad = New Global.System.Data.DataColumn("Localidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalidad)
            Me.columnReferencia = New Global.System.Data.DataColumn("Referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia)
            Me.columnMunicipio = New Global.System.Data.DataColumn("Municipio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipio)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnPais = New Global.System.Data.DataColumn("Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPais)
            Me.columnCodigoPostal = New Global.System.Data.DataColumn("CodigoPostal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPostal)
            Me.columnTipoInmueble = New Global.System.Data.DataColumn("TipoInmueble", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoInmueble)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidDescripcionInmueble}, true))
            Me.columnidDescripcionInmueble.AutoIncrement = true
            Me.columnidDescripcionInmueble.AllowDBNull = false
            Me.columnidDescripcionInmueble.ReadOnly = true
            Me.columnidDescripcionInmueble.Unique = true
            Me.columnidFactura.AllowDBNull = false
            Me.columnClaveInmueble.AllowDBNull = false
            Me.columnClaveInmueble.MaxLength = 2
            Me.columnCalle.AllowDBNull = false
            Me.columnCalle.MaxLength = 150
            Me.columnNoExterior.ReadOnly = true
            Me.columnNoExterior.MaxLength = 55
            Me.columnNoInterior.ReadOnly = true
            Me.columnNoInterior.MaxLength = 30
            Me.columnColonia.ReadOnly = true
            Me.columnColonia.MaxLength = 100
            Me.columnLocalidad.ReadOnly = true
            Me.columnLocalidad.MaxLength = 100
            Me.columnReferencia.ReadOnly = true
            Me.columnReferencia.MaxLength = 100
            Me.columnMunicipio.AllowDBNull = false
            Me.columnMunicipio.MaxLength = 100
            Me.columnEstado.AllowDBNull = false
            Me.columnEstado.MaxLength = 2
            Me.columnPais.AllowDBNull = false
            Me.columnPais.MaxLength = 3
            Me.columnCodigoPostal.AllowDBNull = false
            Me.columnCodigoPostal.MaxLength = 5
            Me.columnTipoInmueble.AllowDBNull = false
            Me.columnTipoInmueble.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPFacturasNotaria_DescInmuebleRow() As SPFacturasNotaria_DescInmuebleRow
            Return CType(Me.NewRow,SPFacturasNotaria_DescInmuebleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPFacturasNotaria_DescInmuebleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPFacturasNotaria_DescInmuebleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SPFacturasNotaria_DescInmuebleRowChanged(Me, New SPFacturasNotaria_DescInmuebleRowChangeEvent(CType(e.Row,SPFacturasNotaria_DescInmuebleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SPFacturasNotaria_DescInmuebleRowChanging(Me, New SPFacturasNotaria_DescInmuebleRowChangeEvent(CType(e.Row,SPFacturasNotaria_DescInmuebleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SPFacturasNotaria_DescInmuebleRowDeleted(Me, New SPFacturasNotaria_DescInmuebleRowChangeEvent(CType(e.Row,SPFacturasNotaria_DescInmuebleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SPFacturasNotaria_DescInmuebleRowDeleting(Me, New SPFacturasNotaria_DescInmuebleRowChangeEvent(CType(e.Row,SPFacturasNotaria_DescInmuebleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPFacturasNotaria_DescInmuebleRow(ByVal row As SPFacturasNotaria_DescInmuebleRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            attribute2.FixedValue = "SPFacturasNotaria_DescInmuebleDataTable"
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
    Partial Public Class SPFacturasNotaria_DatosProvisionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidDatosProvision As Global.System.Data.DataColumn
        
        Private columnidFactura As Global.System.Data.DataColumn
        
        Private columnDerecho_Reg_Pub_Propiedad As Global.System.Data.DataColumn
        
        Private columnAvaluos_Gastos As Global.System.Data.DataColumn
        
        Private columnImpuesto_Traslado_Dominio As Global.System.Data.DataColumn
        
        Private columnISR As Global.System.Data.DataColumn
        
        Private columnIVA As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPFacturasNotaria_DatosProvision"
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
        Public ReadOnly Property idDatosProvisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidDatosProvision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Derecho_Reg_Pub_PropiedadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDerecho_Reg_Pub_Propiedad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Avaluos_GastosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvaluos_Gastos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Impuesto_Traslado_DominioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpuesto_Traslado_Dominio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ISRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPFacturasNotaria_DatosProvisionRow
            Get
                Return CType(Me.Rows(index),SPFacturasNotaria_DatosProvisionRow)
            End Get
        End Property
        
        Public Event SPFacturasNotaria_DatosProvisionRowChanging As SPFacturasNotaria_DatosProvisionRowChangeEventHandler
        
        Public Event SPFacturasNotaria_DatosProvisionRowChanged As SPFacturasNotaria_DatosProvisionRowChangeEventHandler
        
        Public Event SPFacturasNotaria_DatosProvisionRowDeleting As SPFacturasNotaria_DatosProvisionRowChangeEventHandler
        
        Public Event SPFacturasNotaria_DatosProvisionRowDeleted As SPFacturasNotaria_DatosProvisionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPFacturasNotaria_DatosProvisionRow(ByVal row As SPFacturasNotaria_DatosProvisionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPFacturasNotaria_DatosProvisionRow(ByVal idFactura As Integer, ByVal Derecho_Reg_Pub_Propiedad As Decimal, ByVal Avaluos_Gastos As Decimal, ByVal Impuesto_Traslado_Dominio As Decimal, ByVal ISR As Decimal, ByVal IVA As Decimal, ByVal Total As Decimal) As SPFacturasNotaria_DatosProvisionRow
            Dim rowSPFacturasNotaria_DatosProvisionRow As SPFacturasNotaria_DatosProvisionRow = CType(Me.NewRow,SPFacturasNotaria_DatosProvisionRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idFactura, Derecho_Reg_Pub_Propiedad, Avaluos_Gastos, Impuesto_Traslado_Dominio, ISR, IVA, Total}
            rowSPFacturasNotaria_DatosProvisionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPFacturasNotaria_DatosProvisionRow)
            Return rowSPFacturasNotaria_DatosProvisionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidDatosProvision(ByVal idDatosProvision As Integer) As SPFacturasNotaria_DatosProvisionRow
            Return CType(Me.Rows.Find(New Object() {idDatosProvision}),SPFacturasNotaria_DatosProvisionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPFacturasNotaria_DatosProvisionDataTable = CType(MyBase.Clone,SPFacturasNotaria_DatosProvisionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPFacturasNotaria_DatosProvisionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidDatosProvision = MyBase.Columns("idDatosProvision")
            Me.columnidFactura = MyBase.Columns("idFactura")
            Me.columnDerecho_Reg_Pub_Propiedad = MyBase.Columns("Derecho_Reg_Pub_Propiedad")
            Me.columnAvaluos_Gastos = MyBase.Columns("Avaluos_Gastos")
            Me.columnImpuesto_Traslado_Dominio = MyBase.Columns("Impuesto_Traslado_Dominio")
            Me.columnISR = MyBase.Columns("ISR")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnTotal = MyBase.Columns("Total")
        End Sub
        
    End Class
    
End Class
