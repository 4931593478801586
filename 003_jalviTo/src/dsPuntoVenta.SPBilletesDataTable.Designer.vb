Option Strict Off
Option Explicit On

Partial Public Class dsPuntoVenta
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPBilletesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPBilletesRow( _
                    ByVal MilCantidad As Integer,  _
                    ByVal MilTotal As Decimal,  _
                    ByVal QuinientosCantidad As Integer,  _
                    ByVal QuinientosTotal As Decimal,  _
                    ByVal DoscientosCantidad As Integer,  _
                    ByVal DoscientosTotal As Decimal,  _
                    ByVal CienCantidad As Integer,  _
                    ByVal CienTotal As Decimal,  _
                    ByVal CincuentaCantidad As Integer,  _
                    ByVal CincuentaTotal As Decimal,  _
                    ByVal VeinteCantidad As Integer,  _
                    ByVal VeinteTotal As Decimal,  _
                    ByVal DiezCantidad As Integer,  _
                    ByVal DiezTotal As Decimal,  _
                    ByVal CincoCantidad As Integer,  _
                    ByVal CincoTotal As Decimal,  _
                    ByVal DosCantidad As Integer,  _
                    ByVal DosTotal As Decimal,  _
                    ByVal UnoCantidad As Integer,  _
                    ByVal UnoTotal As Decimal,  _
                    ByVal _50CtvCantidad As Integer,  _
                    ByVal _50CtvTotal As Decimal,  _
                    ByVal _20CtvCantidad As Integer,  _
                    ByVal _20CtvTotal As Decimal) As SPBilletesRow
            Dim rowSPBilletesRow As SPBilletesRow = CType(Me.NewRow,SPBilletesRow)
            Dim columnValuesArray() As Object = New Object() {MilCantidad, MilTotal, QuinientosCantidad, QuinientosTotal, DoscientosCantidad, DoscientosTotal, CienCantidad, CienTotal, CincuentaCantidad, CincuentaTotal, VeinteCantidad, VeinteTotal, DiezCantidad, DiezTotal, CincoCantidad, CincoTotal, DosCantidad, DosTotal, UnoCantidad, UnoTotal, _50CtvCantidad, _50CtvTotal, _20CtvCantidad, _20CtvTotal}
            rowSPBilletesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPBilletesRow)
            Return rowSPBilletesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPBilletesDataTable = CType(MyBase.Clone,SPBilletesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPBilletesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMilCantidad = MyBase.Columns("MilCantidad")
            Me.columnMilTotal = MyBase.Columns("MilTotal")
            Me.columnQuinientosCantidad = MyBase.Columns("QuinientosCantidad")
            Me.columnQuinientosTotal = MyBase.Columns("QuinientosTotal")
            Me.columnDoscientosCantidad = MyBase.Columns("DoscientosCantidad")
            Me.columnDoscientosTotal = MyBase.Columns("DoscientosTotal")
            Me.columnCienCantidad = MyBase.Columns("CienCantidad")
            Me.columnCienTotal = MyBase.Columns("CienTotal")
            Me.columnCincuentaCantidad = MyBase.Columns("CincuentaCantidad")
            Me.columnCincuentaTotal = MyBase.Columns("CincuentaTotal")
            Me.columnVeinteCantidad = MyBase.Columns("VeinteCantidad")
            Me.columnVeinteTotal = MyBase.Columns("VeinteTotal")
            Me.columnDiezCantidad = MyBase.Columns("DiezCantidad")
            Me.columnDiezTotal = MyBase.Columns("DiezTotal")
            Me.columnCincoCantidad = MyBase.Columns("CincoCantidad")
            Me.columnCincoTotal = MyBase.Columns("CincoTotal")
            Me.columnDosCantidad = MyBase.Columns("DosCantidad")
            Me.columnDosTotal = MyBase.Columns("DosTotal")
            Me.columnUnoCantidad = MyBase.Columns("UnoCantidad")
            Me.columnUnoTotal = MyBase.Columns("UnoTotal")
            Me.column50CtvCantidad = MyBase.Columns("50CtvCantidad")
            Me.column50CtvTotal = MyBase.Columns("50CtvTotal")
            Me.column20CtvCantidad = MyBase.Columns("20CtvCantidad")
            Me.column20CtvTotal = MyBase.Columns("20CtvTotal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMilCantidad = New Global.System.Data.DataColumn("MilCantidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMilCantidad)
            Me.columnMilTotal = New Global.System.Data.DataColumn("MilTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMilTotal)
            Me.columnQuinientosCantidad = New Global.System.Data.DataColumn("QuinientosCantidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuinientosCantidad)
            Me.columnQuinientosTotal = New Global.System.Data.DataColumn("QuinientosTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuinientosTotal)
            Me.columnDoscientosCantidad = New Global.System.Data.DataColumn("DoscientosCantidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoscientosCantidad)
            Me.columnDoscientosTotal = New Global.System.Data.DataColumn("DoscientosTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoscientosTotal)
            Me.columnCienCantidad = New Global.System.Data.DataColumn("CienCantidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCienCantidad)
            Me.columnCienTotal = New Global.System.Data.DataColumn("CienTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCienTotal)
            Me.columnCincuentaCantidad = New Global.System.Data.DataColumn("CincuentaCantidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCincuentaCantidad)
            Me.columnCincuentaTotal = New Global.System.Data.DataColumn("CincuentaTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCincuentaTotal)
            Me.columnVeinteCantidad = New Global.System.Data.DataColumn("VeinteCantidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeinteCantidad)
            Me.columnVeinteTotal = New Global.System.Data.DataColumn("VeinteTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeinteTotal)
            Me.columnDiezCantidad = New Global.System.Data.DataColumn("DiezCantidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiezCantidad)
            Me.columnDiezTotal = New Global.System.Data.DataColumn("DiezTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiezTotal)
            Me.columnCincoCantidad = New Global.System.Data.DataColumn("CincoCantidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCincoCantidad)
            Me.columnCincoTotal = New Global.System.Data.DataColumn("CincoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCincoTotal)
            Me.columnDosCantidad = New Global.System.Data.DataColumn("DosCantidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDosCantidad)
            Me.columnDosTotal = New Global.System.Data.DataColumn("DosTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDosTotal)
            Me.columnUnoCantidad = New Global.System.Data.DataColumn("UnoCantidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnoCantidad)
            Me.columnUnoTotal = New Global.System.Data.DataColumn("UnoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnoTotal)
            Me.column50CtvCantidad = New Global.System.Data.DataColumn("50CtvCantidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.column50CtvCantidad.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column50CtvCantidad")
            Me.column50CtvCantidad.ExtendedProperties.Add("Generator_UserColumnName", "50CtvCantidad")
            MyBase.Columns.Add(Me.column50CtvCantidad)
            Me.column50CtvTotal = New Global.System.Data.DataColumn("50CtvTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column50CtvTotal.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column50CtvTotal")
            Me.column50CtvTotal.ExtendedProperties.Add("Generator_UserColumnName", "50CtvTotal")
            MyBase.Columns.Add(Me.column50CtvTotal)
            Me.column20CtvCantidad = New Global.System.Data.DataColumn("20CtvCantidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.column20CtvCantidad.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column20CtvCantidad")
            Me.column20CtvCantidad.ExtendedProperties.Add("Generator_UserColumnName", "20CtvCantidad")
            MyBase.Columns.Add(Me.column20CtvCantidad)
            Me.column20CtvTotal = New Global.System.Data.DataColumn("20CtvTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column20CtvTotal.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column20CtvTotal")
            Me.column20CtvTotal.ExtendedProperties.Add("Generator_UserColumnName", "20CtvTotal")
            MyBase.Columns.Add(Me.column20CtvTotal)
            Me.columnMilCantidad.ReadOnly = true
            Me.columnMilTotal.ReadOnly = true
            Me.columnQuinientosCantidad.ReadOnly = true
            Me.columnQuinientosTotal.ReadOnly = true
            Me.columnDoscientosCantidad.ReadOnly = true
            Me.columnDoscientosTotal.ReadOnly = true
            Me.columnCienCantidad.ReadOnly = true
            Me.columnCienTotal.ReadOnly = true
            Me.columnCincuentaCantidad.ReadOnly = true
            Me.columnCincuentaTotal.ReadOnly = true
            Me.columnVeinteCantidad.ReadOnly = true
            Me.columnVeinteTotal.ReadOnly = true
            Me.columnDiezCantidad.ReadOnly = true
            Me.columnDiezTotal.ReadOnly = true
            Me.columnCincoCantidad.ReadOnly = true
            Me.columnCincoTotal.ReadOnly = true
            Me.columnDosCantidad.ReadOnly = true
            Me.columnDosTotal.ReadOnly = true
            Me.columnUnoCantidad.ReadOnly = true
            Me.columnUnoTotal.ReadOnly = true
            Me.column50CtvCantidad.ReadOnly = true
            Me.column50CtvTotal.ReadOnly = true
            Me.column20CtvCantidad.ReadOnly = true
            Me.column20CtvTotal.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPBilletesRow() As SPBilletesRow
            Return CType(Me.NewRow,SPBilletesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPBilletesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPBilletesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPBilletesRowChangedEvent) Is Nothing) Then
                RaiseEvent SPBilletesRowChanged(Me, New SPBilletesRowChangeEvent(CType(e.Row,SPBilletesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPBilletesRowChangingEvent) Is Nothing) Then
                RaiseEvent SPBilletesRowChanging(Me, New SPBilletesRowChangeEvent(CType(e.Row,SPBilletesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPBilletesRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPBilletesRowDeleted(Me, New SPBilletesRowChangeEvent(CType(e.Row,SPBilletesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPBilletesRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPBilletesRowDeleting(Me, New SPBilletesRowChangeEvent(CType(e.Row,SPBilletesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPBilletesRow(ByVal row As SPBilletesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            attribute2.FixedValue = "SPBilletesDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SPMedicamentosRecetaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnOperacion As Global.System.Data.DataColumn
        
        Private columnfecha As Global.System.Data.DataColumn
        
        Private columnDenominacion As Global.System.Data.DataColumn
        
        Private columnPresentacion As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnUnidadMedida As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnDireccion As Global.System.Data.DataColumn
        
        Private columnCedula As Global.System.Data.DataColumn
        
        Private columnNumeroReceta As Global.System.Data.DataColumn
        
        Private columnFechaInicial As Global.System.Data.DataColumn
        
        Private columnFechaFinal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPMedicamentosReceta"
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
        Public ReadOnly Property OperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DenominacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenominacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PresentacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresentacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnidadMedidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidadMedida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CedulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCedula
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroRecetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroReceta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaInicial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaFinal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPMedicamentosRecetaRow
            Get
                Return CType(Me.Rows(index),SPMedicamentosRecetaRow)
            End Get
        End Property
        
        Public Event SPMedicamentosRecetaRowChanging As SPMedicamentosRecetaRowChangeEventHandler
        
        Public Event SPMedicamentosRecetaRowChanged As SPMedicamentosRecetaRowChangeEventHandler
        
        Public Event SPMedicamentosRecetaRowDeleting As SPMedicamentosRecetaRowChangeEventHandler
        
        Public Event SPMedicamentosRecetaRowDeleted As SPMedicamentosRecetaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPMedicamentosRecetaRow(ByVal row As SPMedicamentosRecetaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPMedicamentosRecetaRow(ByVal Operacion As String, ByVal fecha As Date, ByVal Denominacion As String, ByVal Presentacion As String, ByVal Cantidad As Decimal, ByVal UnidadMedida As String, ByVal Nombre As String, ByVal Direccion As String, ByVal Cedula As String, ByVal NumeroReceta As String, ByVal FechaInicial As Date, ByVal FechaFinal As Date) As SPMedicamentosRecetaRow
            Dim rowSPMedicamentosRecetaRow As SPMedicamentosRecetaRow = CType(Me.NewRow,SPMedicamentosRecetaRow)
            Dim columnValuesArray() As Object = New Object() {Operacion, fecha, Denominacion, Presentacion, Cantidad, UnidadMedida, Nombre, Direccion, Cedula, NumeroReceta, FechaInicial, FechaFinal}
            rowSPMedicamentosRecetaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPMedicamentosRecetaRow)
            Return rowSPMedicamentosRecetaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPMedicamentosRecetaDataTable = CType(MyBase.Clone,SPMedicamentosRecetaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPMedicamentosRecetaDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnOperacion = MyBase.Columns("Operacion")
            Me.columnfecha = MyBase.Columns("fecha")
            Me.columnDenominacion = MyBase.Columns("Denominacion")
            Me.columnPresentacion = MyBase.Columns("Presentacion")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnUnidadMedida = MyBase.Columns("UnidadMedida")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCedula = MyBase.Columns("Cedula")
            Me.columnNumeroReceta = MyBase.Columns("NumeroReceta")
            Me.columnFechaInicial = MyBase.Columns("FechaInicial")
            Me.columnFechaFinal = MyBase.Columns("FechaFinal")
        End Sub
        
    End Class
    
End Class
