Namespace DataSet1TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPPruebaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "SPPrueba"
            tableMapping.ColumnMappings.Add("idProducto", "idProducto")
            tableMapping.ColumnMappings.Add("Fila1", "Fila1")
            tableMapping.ColumnMappings.Add("Fila2", "Fila2")
            tableMapping.ColumnMappings.Add("Identificador", "Identificador")
            tableMapping.ColumnMappings.Add("Producto", "Producto")
            tableMapping.ColumnMappings.Add("Producto2", "Producto2")
            tableMapping.ColumnMappings.Add("Modelo", "Modelo")
            tableMapping.ColumnMappings.Add("Precio", "Precio")
            tableMapping.ColumnMappings.Add("PrecioMayorista", "PrecioMayorista")
            tableMapping.ColumnMappings.Add("TipoProducto", "TipoProducto")
            tableMapping.ColumnMappings.Add("TipoProductoDetalle", "TipoProductoDetalle")
            tableMapping.ColumnMappings.Add("CodigoBarras", "CodigoBarras")
            tableMapping.ColumnMappings.Add("Logotipo", "Logotipo")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.ixdaToRALNEZO_CFDiConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "dbo.SPPrueba"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet1.SPPruebaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSet1.SPPruebaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet1.SPPruebaDataTable = New DataSet1.SPPruebaDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPFacturaAduanaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "SPFacturaAduana"
            tableMapping.ColumnMappings.Add("idFactura", "idFactura")
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("Folio", "Folio")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("SerieCertificado", "SerieCertificado")
            tableMapping.ColumnMappings.Add("CadenaOriginal", "CadenaOriginal")
            tableMapping.ColumnMappings.Add("CadenaOriginalTFD", "CadenaOriginalTFD")
            tableMapping.ColumnMappings.Add("SelloDigital", "SelloDigital")
            tableMapping.ColumnMappings.Add("PorcentajeDescuento", "PorcentajeDescuento")
            tableMapping.ColumnMappings.Add("SubTotalAntesDescuento", "SubTotalAntesDescuento")
            tableMapping.ColumnMappings.Add("ImporteDescuento", "ImporteDescuento")
            tableMapping.ColumnMappings.Add("SubTotalConDescuento", "SubTotalConDescuento")
            tableMapping.ColumnMappings.Add("ImporteIVA", "ImporteIVA")
            tableMapping.ColumnMappings.Add("Total", "Total")
            tableMapping.ColumnMappings.Add("DatosEnvio", "DatosEnvio")
            tableMapping.ColumnMappings.Add("Cantidad", "Cantidad")
            tableMapping.ColumnMappings.Add("PrecioFinal", "PrecioFinal")
            tableMapping.ColumnMappings.Add("PrecioInicial", "PrecioInicial")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("DetallePorcentajeDescuento", "DetallePorcentajeDescuento")
            tableMapping.ColumnMappings.Add("DetalleImporteIVA", "DetalleImporteIVA")
            tableMapping.ColumnMappings.Add("IEPSDetalle", "IEPSDetalle")
            tableMapping.ColumnMappings.Add("Tara", "Tara")
            tableMapping.ColumnMappings.Add("SubTotalSinDescuentoDetalle", "SubTotalSinDescuentoDetalle")
            tableMapping.ColumnMappings.Add("SubTotalConDescuentoDetalle", "SubTotalConDescuentoDetalle")
            tableMapping.ColumnMappings.Add("TotalDetalle", "TotalDetalle")
            tableMapping.ColumnMappings.Add("ClienteNombre", "ClienteNombre")
            tableMapping.ColumnMappings.Add("DireccionCliente", "DireccionCliente")
            tableMapping.ColumnMappings.Add("EmisorNombre", "EmisorNombre")
            tableMapping.ColumnMappings.Add("DireccionEmisor", "DireccionEmisor")
            tableMapping.ColumnMappings.Add("EmisorTelefonos", "EmisorTelefonos")
            tableMapping.ColumnMappings.Add("Emisoremail", "Emisoremail")
            tableMapping.ColumnMappings.Add("EmisorPaginaWeb", "EmisorPaginaWeb")
            tableMapping.ColumnMappings.Add("Producto", "Producto")
            tableMapping.ColumnMappings.Add("ObservacionesProducto", "ObservacionesProducto")
            tableMapping.ColumnMappings.Add("UnidadMedida", "UnidadMedida")
            tableMapping.ColumnMappings.Add("Logotipo", "Logotipo")
            tableMapping.ColumnMappings.Add("idTipoDocumento", "idTipoDocumento")
            tableMapping.ColumnMappings.Add("TipoDocumento", "TipoDocumento")
            tableMapping.ColumnMappings.Add("TotalLetras", "TotalLetras")
            tableMapping.ColumnMappings.Add("ExpedicionDireccion", "ExpedicionDireccion")
            tableMapping.ColumnMappings.Add("Leyenda", "Leyenda")
            tableMapping.ColumnMappings.Add("RetencionIVA", "RetencionIVA")
            tableMapping.ColumnMappings.Add("RetencionISR", "RetencionISR")
            tableMapping.ColumnMappings.Add("ImporteIEPS", "ImporteIEPS")
            tableMapping.ColumnMappings.Add("ImporteIMCD", "ImporteIMCD")
            tableMapping.ColumnMappings.Add("ImporteISSH", "ImporteISSH")
            tableMapping.ColumnMappings.Add("Identificador", "Identificador")
            tableMapping.ColumnMappings.Add("Modelo", "Modelo")
            tableMapping.ColumnMappings.Add("Municipio", "Municipio")
            tableMapping.ColumnMappings.Add("Localidad", "Localidad")
            tableMapping.ColumnMappings.Add("Estado", "Estado")
            tableMapping.ColumnMappings.Add("FormaPago", "FormaPago")
            tableMapping.ColumnMappings.Add("MetodoPago", "MetodoPago")
            tableMapping.ColumnMappings.Add("FechaSAT", "FechaSAT")
            tableMapping.ColumnMappings.Add("UUID", "UUID")
            tableMapping.ColumnMappings.Add("SelloSAT", "SelloSAT")
            tableMapping.ColumnMappings.Add("noCertificadoSAT", "noCertificadoSAT")
            tableMapping.ColumnMappings.Add("FechaTimbrado", "FechaTimbrado")
            tableMapping.ColumnMappings.Add("CodigoBarras", "CodigoBarras")
            tableMapping.ColumnMappings.Add("IvaVigente", "IvaVigente")
            tableMapping.ColumnMappings.Add("RetencionIvaVigente", "RetencionIvaVigente")
            tableMapping.ColumnMappings.Add("RetencionISRVigente", "RetencionISRVigente")
            tableMapping.ColumnMappings.Add("Cedula", "Cedula")
            tableMapping.ColumnMappings.Add("TipoCambio", "TipoCambio")
            tableMapping.ColumnMappings.Add("NumCtaPago", "NumCtaPago")
            tableMapping.ColumnMappings.Add("RegimenFiscal", "RegimenFiscal")
            tableMapping.ColumnMappings.Add("nombreAlumno", "nombreAlumno")
            tableMapping.ColumnMappings.Add("CURP", "CURP")
            tableMapping.ColumnMappings.Add("autRVOE", "autRVOE")
            tableMapping.ColumnMappings.Add("nivelEducativo", "nivelEducativo")
            tableMapping.ColumnMappings.Add("ComplementoAduana", "ComplementoAduana")
            tableMapping.ColumnMappings.Add("ComplementoFechaPedimento", "ComplementoFechaPedimento")
            tableMapping.ColumnMappings.Add("ComplementoPedimento", "ComplementoPedimento")
            tableMapping.ColumnMappings.Add("LugarExpedicion33", "LugarExpedicion33")
            tableMapping.ColumnMappings.Add("LugarExpedicion", "LugarExpedicion")
            tableMapping.ColumnMappings.Add("Estatus", "Estatus")
            tableMapping.ColumnMappings.Add("Iva", "Iva")
            tableMapping.ColumnMappings.Add("Propina", "Propina")
            tableMapping.ColumnMappings.Add("CondicionesPago", "CondicionesPago")
            tableMapping.ColumnMappings.Add("IEPSProducto", "IEPSProducto")
            tableMapping.ColumnMappings.Add("Alias", "Alias")
            tableMapping.ColumnMappings.Add("PorcientoRetIva", "PorcientoRetIva")
            tableMapping.ColumnMappings.Add("PorcientoRetISR", "PorcientoRetISR")
            tableMapping.ColumnMappings.Add("PorcientoRetIvaDetalle", "PorcientoRetIvaDetalle")
            tableMapping.ColumnMappings.Add("PorcientoRetISRDetalle", "PorcientoRetISRDetalle")
            tableMapping.ColumnMappings.Add("PorcientoIVADetalle", "PorcientoIVADetalle")
            tableMapping.ColumnMappings.Add("PorcientoIEPSDetalle", "PorcientoIEPSDetalle")
            tableMapping.ColumnMappings.Add("NombreUsuario", "NombreUsuario")
            tableMapping.ColumnMappings.Add("MensajeFactura", "MensajeFactura")
            tableMapping.ColumnMappings.Add("CuentaPredial", "CuentaPredial")
            tableMapping.ColumnMappings.Add("PrecioConIVA", "PrecioConIVA")
            tableMapping.ColumnMappings.Add("NumeroCliente", "NumeroCliente")
            tableMapping.ColumnMappings.Add("CodigoComisionista", "CodigoComisionista")
            tableMapping.ColumnMappings.Add("NombreVendedor", "NombreVendedor")
            tableMapping.ColumnMappings.Add("Banco", "Banco")
            tableMapping.ColumnMappings.Add("CuentaBanco", "CuentaBanco")
            tableMapping.ColumnMappings.Add("CLABEBanco", "CLABEBanco")
            tableMapping.ColumnMappings.Add("RetIvaDetalle", "RetIvaDetalle")
            tableMapping.ColumnMappings.Add("ISRDetalle", "ISRDetalle")
            tableMapping.ColumnMappings.Add("Saldo", "Saldo")
            tableMapping.ColumnMappings.Add("UltimoCobroCliente", "UltimoCobroCliente")
            tableMapping.ColumnMappings.Add("DecimalesCantidad", "DecimalesCantidad")
            tableMapping.ColumnMappings.Add("DecimalesPrecio", "DecimalesPrecio")
            tableMapping.ColumnMappings.Add("ImprimeDetallePaquete", "ImprimeDetallePaquete")
            tableMapping.ColumnMappings.Add("PorcientoIEPSDetalle1", "PorcientoIEPSDetalle1")
            tableMapping.ColumnMappings.Add("RFCEmisor", "RFCEmisor")
            tableMapping.ColumnMappings.Add("UsoCFDi", "UsoCFDi")
            tableMapping.ColumnMappings.Add("Moneda", "Moneda")
            tableMapping.ColumnMappings.Add("ClaveProdServ", "ClaveProdServ")
            tableMapping.ColumnMappings.Add("TipoComprobante", "TipoComprobante")
            tableMapping.ColumnMappings.Add("RFC_PAC", "RFC_PAC")
            tableMapping.ColumnMappings.Add("Trafico", "Trafico")
            tableMapping.ColumnMappings.Add("Pedimento", "Pedimento")
            tableMapping.ColumnMappings.Add("FechaPedimento", "FechaPedimento")
            tableMapping.ColumnMappings.Add("EmbarcadoPor", "EmbarcadoPor")
            tableMapping.ColumnMappings.Add("Bultos", "Bultos")
            tableMapping.ColumnMappings.Add("Peso", "Peso")
            tableMapping.ColumnMappings.Add("Mercancia", "Mercancia")
            tableMapping.ColumnMappings.Add("Proveedor", "Proveedor")
            tableMapping.ColumnMappings.Add("Factura", "Factura")
            tableMapping.ColumnMappings.Add("TipoOperacion", "TipoOperacion")
            tableMapping.ColumnMappings.Add("ImporteTotal", "ImporteTotal")
            tableMapping.ColumnMappings.Add("TipoCambioPed", "TipoCambioPed")
            tableMapping.ColumnMappings.Add("ConceptoUno", "ConceptoUno")
            tableMapping.ColumnMappings.Add("ConceptoDos", "ConceptoDos")
            tableMapping.ColumnMappings.Add("ConceptoTres", "ConceptoTres")
            tableMapping.ColumnMappings.Add("ConceptoCuatro", "ConceptoCuatro")
            tableMapping.ColumnMappings.Add("ImporteUno", "ImporteUno")
            tableMapping.ColumnMappings.Add("ImporteDos", "ImporteDos")
            tableMapping.ColumnMappings.Add("ImporteTres", "ImporteTres")
            tableMapping.ColumnMappings.Add("ImporteCuatro", "ImporteCuatro")
            tableMapping.ColumnMappings.Add("Remesa", "Remesa")
            tableMapping.ColumnMappings.Add("GMasterGHouse", "GMasterGHouse")
            tableMapping.ColumnMappings.Add("ClienteImporteUno", "ClienteImporteUno")
            tableMapping.ColumnMappings.Add("ClienteImporteDos", "ClienteImporteDos")
            tableMapping.ColumnMappings.Add("ClienteImporteTres", "ClienteImporteTres")
            tableMapping.ColumnMappings.Add("ClienteImporteCuatro", "ClienteImporteCuatro")
            tableMapping.ColumnMappings.Add("FacturaUno", "FacturaUno")
            tableMapping.ColumnMappings.Add("FacturaDos", "FacturaDos")
            tableMapping.ColumnMappings.Add("FacturaTres", "FacturaTres")
            tableMapping.ColumnMappings.Add("FacturaCuatro", "FacturaCuatro")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.ixdaToRALNEZO_CFDiConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "dbo.SPFacturaAduana"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idFactura", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet1.SPFacturaAduanaDataTable, ByVal idFactura As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (idFactura.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(idFactura.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal idFactura As Global.System.Nullable(Of Integer)) As DataSet1.SPFacturaAduanaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (idFactura.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(idFactura.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet1.SPFacturaAduanaDataTable = New DataSet1.SPFacturaAduanaDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
