Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPImprimeCartaPorteRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRFCDestinatarioNull()
            Me(Me.tableSPImprimeCartaPorte.RFCDestinatarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConductorNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.ConductorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConductorNull()
            Me(Me.tableSPImprimeCartaPorte.ConductorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlacasNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.PlacasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlacasNull()
            Me(Me.tableSPImprimeCartaPorte.PlacasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrdenCompraNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.OrdenCompraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrdenCompraNull()
            Me(Me.tableSPImprimeCartaPorte.OrdenCompraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReferenciaNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.ReferenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReferenciaNull()
            Me(Me.tableSPImprimeCartaPorte.ReferenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartidaNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.PartidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartidaNull()
            Me(Me.tableSPImprimeCartaPorte.PartidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlantaNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.PlantaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlantaNull()
            Me(Me.tableSPImprimeCartaPorte.PlantaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumCtaPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.NumCtaPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumCtaPagoNull()
            Me(Me.tableSPImprimeCartaPorte.NumCtaPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_AliasNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.AliasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_AliasNull()
            Me(Me.tableSPImprimeCartaPorte.AliasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLugarExpedicionNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.LugarExpedicionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLugarExpedicionNull()
            Me(Me.tableSPImprimeCartaPorte.LugarExpedicionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsoCFDiNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.UsoCFDiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsoCFDiNull()
            Me(Me.tableSPImprimeCartaPorte.UsoCFDiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonedaNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.MonedaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonedaNull()
            Me(Me.tableSPImprimeCartaPorte.MonedaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClaveProdServNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.ClaveProdServColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClaveProdServNull()
            Me(Me.tableSPImprimeCartaPorte.ClaveProdServColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoRetIvaNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.PorcientoRetIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoRetIvaNull()
            Me(Me.tableSPImprimeCartaPorte.PorcientoRetIvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoRetISRNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.PorcientoRetISRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoRetISRNull()
            Me(Me.tableSPImprimeCartaPorte.PorcientoRetISRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoRetIvaDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.PorcientoRetIvaDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoRetIvaDetalleNull()
            Me(Me.tableSPImprimeCartaPorte.PorcientoRetIvaDetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoRetISRDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.PorcientoRetISRDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoRetISRDetalleNull()
            Me(Me.tableSPImprimeCartaPorte.PorcientoRetISRDetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoIVADetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.PorcientoIVADetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoIVADetalleNull()
            Me(Me.tableSPImprimeCartaPorte.PorcientoIVADetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoIEPSDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.PorcientoIEPSDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoIEPSDetalleNull()
            Me(Me.tableSPImprimeCartaPorte.PorcientoIEPSDetalleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPFacturaCFDiRelacionadoRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPFacturaCFDiRelacionado As SPFacturaCFDiRelacionadoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPFacturaCFDiRelacionado = CType(Me.Table,SPFacturaCFDiRelacionadoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFactura() As Integer
            Get
                Return CType(Me(Me.tableSPFacturaCFDiRelacionado.idFacturaColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturaCFDiRelacionado.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UUID() As String
            Get
                Return CType(Me(Me.tableSPFacturaCFDiRelacionado.UUIDColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturaCFDiRelacionado.UUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Clave() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaCFDiRelacionado.ClaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Clave' de la tabla 'SPFacturaCFDiRelacionado' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaCFDiRelacionado.ClaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoRelacion() As String
            Get
                Return CType(Me(Me.tableSPFacturaCFDiRelacionado.TipoRelacionColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturaCFDiRelacionado.TipoRelacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClaveNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaCFDiRelacionado.ClaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClaveNull()
            Me(Me.tableSPFacturaCFDiRelacionado.ClaveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPCanceladasPorFechaRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPCanceladasPorFecha As SPCanceladasPorFechaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPCanceladasPorFecha = CType(Me.Table,SPCanceladasPorFechaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDocumento() As String
            Get
                Return CType(Me(Me.tableSPCanceladasPorFecha.TipoDocumentoColumn),String)
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.TipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCanceladasPorFecha.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Serie' de la tabla 'SPCanceladasPorFecha' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.SerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPCanceladasPorFecha.FolioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'SPCanceladasPorFecha' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSPCanceladasPorFecha.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotalAntesDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPCanceladasPorFecha.SubTotalAntesDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.SubTotalAntesDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPCanceladasPorFecha.ImporteDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.ImporteDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteIVA() As Decimal
            Get
                Return CType(Me(Me.tableSPCanceladasPorFecha.ImporteIVAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.ImporteIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCanceladasPorFecha.SubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubTotal' de la tabla 'SPCanceladasPorFecha' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCanceladasPorFecha.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'SPCanceladasPorFecha' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClienteNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCanceladasPorFecha.ClienteNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClienteNombre' de la tabla 'SPCanceladasPorFecha' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.ClienteNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFC() As String
            Get
                Return CType(Me(Me.tableSPCanceladasPorFecha.RFCColumn),String)
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.RFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCanceladasPorFecha.EmisorNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorNombre' de la tabla 'SPCanceladasPorFecha' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.EmisorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaSAT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPCanceladasPorFecha.FechaSATColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaSAT' de la tabla 'SPCanceladasPorFecha' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.FechaSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetodoPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCanceladasPorFecha.MetodoPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MetodoPago' de la tabla 'SPCanceladasPorFecha' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.MetodoPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idUsuario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPCanceladasPorFecha.idUsuarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idUsuario' de la tabla 'SPCanceladasPorFecha' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.idUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreCompleto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCanceladasPorFecha.NombreCompletoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreCompleto' de la tabla 'SPCanceladasPorFecha' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.NombreCompletoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutaXML() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCanceladasPorFecha.RutaXMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RutaXML' de la tabla 'SPCanceladasPorFecha' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.RutaXMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPCanceladasPorFecha.FechaInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicial' de la tabla 'SPCanceladasPorFecha' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.FechaInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPCanceladasPorFecha.FechaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'SPCanceladasPorFecha' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.FechaFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaCancelacion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPCanceladasPorFecha.FechaCancelacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaCancelacion' de la tabla 'SPCanceladasPorFecha' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.FechaCancelacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCanceladasPorFecha.UUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UUID' de la tabla 'SPCanceladasPorFecha' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.UUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutaCertificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCanceladasPorFecha.RutaCertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RutaCertificado' de la tabla 'SPCanceladasPorFecha' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.RutaCertificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MotivoCancelacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCanceladasPorFecha.MotivoCancelacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MotivoCancelacion' de la tabla 'SPCanceladasPorFecha' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.MotivoCancelacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoComisionista() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCanceladasPorFecha.CodigoComisionistaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoComisionista' de la tabla 'SPCanceladasPorFecha'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCanceladasPorFecha.CodigoComisionistaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableSPCanceladasPorFecha.SerieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerieNull()
            Me(Me.tableSPCanceladasPorFecha.SerieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableSPCanceladasPorFecha.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tableSPCanceladasPorFecha.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPCanceladasPorFecha.SubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubTotalNull()
            Me(Me.tableSPCanceladasPorFecha.SubTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPCanceladasPorFecha.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableSPCanceladasPorFecha.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClienteNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPCanceladasPorFecha.ClienteNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClienteNombreNull()
            Me(Me.tableSPCanceladasPorFecha.ClienteNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPCanceladasPorFecha.EmisorNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorNombreNull()
            Me(Me.tableSPCanceladasPorFecha.EmisorNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaSATNull() As Boolean
            Return Me.IsNull(Me.tableSPCanceladasPorFecha.FechaSATColumn)
        End Function
        
    End Class
    
End Class
