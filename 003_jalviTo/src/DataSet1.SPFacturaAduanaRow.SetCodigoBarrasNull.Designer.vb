Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaAduanaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoBarrasNull()
            Me(Me.tableSPFacturaAduana.CodigoBarrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIvaVigenteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.IvaVigenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIvaVigenteNull()
            Me(Me.tableSPFacturaAduana.IvaVigenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetencionIvaVigenteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.RetencionIvaVigenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetencionIvaVigenteNull()
            Me(Me.tableSPFacturaAduana.RetencionIvaVigenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetencionISRVigenteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.RetencionISRVigenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetencionISRVigenteNull()
            Me(Me.tableSPFacturaAduana.RetencionISRVigenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCedulaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.CedulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCedulaNull()
            Me(Me.tableSPFacturaAduana.CedulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoCambioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.TipoCambioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoCambioNull()
            Me(Me.tableSPFacturaAduana.TipoCambioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumCtaPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.NumCtaPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumCtaPagoNull()
            Me(Me.tableSPFacturaAduana.NumCtaPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegimenFiscalNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.RegimenFiscalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegimenFiscalNull()
            Me(Me.tableSPFacturaAduana.RegimenFiscalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnombreAlumnoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.nombreAlumnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnombreAlumnoNull()
            Me(Me.tableSPFacturaAduana.nombreAlumnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCURPNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.CURPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCURPNull()
            Me(Me.tableSPFacturaAduana.CURPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsautRVOENull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.autRVOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetautRVOENull()
            Me(Me.tableSPFacturaAduana.autRVOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnivelEducativoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.nivelEducativoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnivelEducativoNull()
            Me(Me.tableSPFacturaAduana.nivelEducativoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComplementoAduanaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ComplementoAduanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComplementoAduanaNull()
            Me(Me.tableSPFacturaAduana.ComplementoAduanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComplementoFechaPedimentoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ComplementoFechaPedimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComplementoFechaPedimentoNull()
            Me(Me.tableSPFacturaAduana.ComplementoFechaPedimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComplementoPedimentoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ComplementoPedimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComplementoPedimentoNull()
            Me(Me.tableSPFacturaAduana.ComplementoPedimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLugarExpedicion33Null() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.LugarExpedicion33Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLugarExpedicion33Null()
            Me(Me.tableSPFacturaAduana.LugarExpedicion33Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLugarExpedicionNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.LugarExpedicionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLugarExpedicionNull()
            Me(Me.tableSPFacturaAduana.LugarExpedicionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIvaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIvaNull()
            Me(Me.tableSPFacturaAduana.IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPropinaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.PropinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPropinaNull()
            Me(Me.tableSPFacturaAduana.PropinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCondicionesPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.CondicionesPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCondicionesPagoNull()
            Me(Me.tableSPFacturaAduana.CondicionesPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIEPSProductoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.IEPSProductoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIEPSProductoNull()
            Me(Me.tableSPFacturaAduana.IEPSProductoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_AliasNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.AliasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_AliasNull()
            Me(Me.tableSPFacturaAduana.AliasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoRetIvaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.PorcientoRetIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoRetIvaNull()
            Me(Me.tableSPFacturaAduana.PorcientoRetIvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoRetISRNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.PorcientoRetISRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoRetISRNull()
            Me(Me.tableSPFacturaAduana.PorcientoRetISRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoRetIvaDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.PorcientoRetIvaDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoRetIvaDetalleNull()
            Me(Me.tableSPFacturaAduana.PorcientoRetIvaDetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoRetISRDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.PorcientoRetISRDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoRetISRDetalleNull()
            Me(Me.tableSPFacturaAduana.PorcientoRetISRDetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoIVADetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.PorcientoIVADetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoIVADetalleNull()
            Me(Me.tableSPFacturaAduana.PorcientoIVADetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoIEPSDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.PorcientoIEPSDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoIEPSDetalleNull()
            Me(Me.tableSPFacturaAduana.PorcientoIEPSDetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.NombreUsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreUsuarioNull()
            Me(Me.tableSPFacturaAduana.NombreUsuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMensajeFacturaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.MensajeFacturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMensajeFacturaNull()
            Me(Me.tableSPFacturaAduana.MensajeFacturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCuentaPredialNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.CuentaPredialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCuentaPredialNull()
            Me(Me.tableSPFacturaAduana.CuentaPredialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecioConIVANull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.PrecioConIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecioConIVANull()
            Me(Me.tableSPFacturaAduana.PrecioConIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoComisionistaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.CodigoComisionistaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoComisionistaNull()
            Me(Me.tableSPFacturaAduana.CodigoComisionistaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreVendedorNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.NombreVendedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreVendedorNull()
            Me(Me.tableSPFacturaAduana.NombreVendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.BancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancoNull()
            Me(Me.tableSPFacturaAduana.BancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCuentaBancoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.CuentaBancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCuentaBancoNull()
            Me(Me.tableSPFacturaAduana.CuentaBancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLABEBancoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.CLABEBancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLABEBancoNull()
            Me(Me.tableSPFacturaAduana.CLABEBancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetIvaDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.RetIvaDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetIvaDetalleNull()
            Me(Me.tableSPFacturaAduana.RetIvaDetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISRDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ISRDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISRDetalleNull()
            Me(Me.tableSPFacturaAduana.ISRDetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaldoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.SaldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaldoNull()
            Me(Me.tableSPFacturaAduana.SaldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUltimoCobroClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.UltimoCobroClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUltimoCobroClienteNull()
            Me(Me.tableSPFacturaAduana.UltimoCobroClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDecimalesCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.DecimalesCantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDecimalesCantidadNull()
            Me(Me.tableSPFacturaAduana.DecimalesCantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDecimalesPrecioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.DecimalesPrecioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDecimalesPrecioNull()
            Me(Me.tableSPFacturaAduana.DecimalesPrecioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImprimeDetallePaqueteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ImprimeDetallePaqueteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImprimeDetallePaqueteNull()
            Me(Me.tableSPFacturaAduana.ImprimeDetallePaqueteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoIEPSDetalle1Null() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.PorcientoIEPSDetalle1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoIEPSDetalle1Null()
            Me(Me.tableSPFacturaAduana.PorcientoIEPSDetalle1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsoCFDiNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.UsoCFDiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsoCFDiNull()
            Me(Me.tableSPFacturaAduana.UsoCFDiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClaveProdServNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ClaveProdServColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClaveProdServNull()
            Me(Me.tableSPFacturaAduana.ClaveProdServColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoComprobanteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.TipoComprobanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoComprobanteNull()
            Me(Me.tableSPFacturaAduana.TipoComprobanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRFC_PACNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.RFC_PACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRFC_PACNull()
            Me(Me.tableSPFacturaAduana.RFC_PACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTraficoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.TraficoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTraficoNull()
            Me(Me.tableSPFacturaAduana.TraficoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPedimentoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.PedimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPedimentoNull()
            Me(Me.tableSPFacturaAduana.PedimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaPedimentoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.FechaPedimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaPedimentoNull()
            Me(Me.tableSPFacturaAduana.FechaPedimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmbarcadoPorNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.EmbarcadoPorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmbarcadoPorNull()
            Me(Me.tableSPFacturaAduana.EmbarcadoPorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBultosNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.BultosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBultosNull()
            Me(Me.tableSPFacturaAduana.BultosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPesoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.PesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPesoNull()
            Me(Me.tableSPFacturaAduana.PesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMercanciaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.MercanciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMercanciaNull()
            Me(Me.tableSPFacturaAduana.MercanciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProveedorNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ProveedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProveedorNull()
            Me(Me.tableSPFacturaAduana.ProveedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFacturaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.FacturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFacturaNull()
            Me(Me.tableSPFacturaAduana.FacturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoOperacionNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.TipoOperacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoOperacionNull()
            Me(Me.tableSPFacturaAduana.TipoOperacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ImporteTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteTotalNull()
            Me(Me.tableSPFacturaAduana.ImporteTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoCambioPedNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.TipoCambioPedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoCambioPedNull()
            Me(Me.tableSPFacturaAduana.TipoCambioPedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConceptoUnoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ConceptoUnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConceptoUnoNull()
            Me(Me.tableSPFacturaAduana.ConceptoUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConceptoDosNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ConceptoDosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConceptoDosNull()
            Me(Me.tableSPFacturaAduana.ConceptoDosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConceptoTresNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ConceptoTresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConceptoTresNull()
            Me(Me.tableSPFacturaAduana.ConceptoTresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConceptoCuatroNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ConceptoCuatroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConceptoCuatroNull()
            Me(Me.tableSPFacturaAduana.ConceptoCuatroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteUnoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ImporteUnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteUnoNull()
            Me(Me.tableSPFacturaAduana.ImporteUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteDosNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ImporteDosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteDosNull()
            Me(Me.tableSPFacturaAduana.ImporteDosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteTresNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ImporteTresColumn)
        End Function
        
    End Class
    
End Class
