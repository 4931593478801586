Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLugarExpedicionNull()
            Me(Me.tableSPFactura.LugarExpedicionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstatusNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.EstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstatusNull()
            Me(Me.tableSPFactura.EstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIvaNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIvaNull()
            Me(Me.tableSPFactura.IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPropinaNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.PropinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPropinaNull()
            Me(Me.tableSPFactura.PropinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCondicionesPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.CondicionesPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCondicionesPagoNull()
            Me(Me.tableSPFactura.CondicionesPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIEPSProductoNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.IEPSProductoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIEPSProductoNull()
            Me(Me.tableSPFactura.IEPSProductoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_AliasNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.AliasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_AliasNull()
            Me(Me.tableSPFactura.AliasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoRetIvaNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.PorcientoRetIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoRetIvaNull()
            Me(Me.tableSPFactura.PorcientoRetIvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoRetISRNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.PorcientoRetISRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoRetISRNull()
            Me(Me.tableSPFactura.PorcientoRetISRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoRetIvaDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.PorcientoRetIvaDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoRetIvaDetalleNull()
            Me(Me.tableSPFactura.PorcientoRetIvaDetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoRetISRDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.PorcientoRetISRDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoRetISRDetalleNull()
            Me(Me.tableSPFactura.PorcientoRetISRDetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoIVADetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.PorcientoIVADetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoIVADetalleNull()
            Me(Me.tableSPFactura.PorcientoIVADetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoIEPSDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.PorcientoIEPSDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoIEPSDetalleNull()
            Me(Me.tableSPFactura.PorcientoIEPSDetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.NombreUsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreUsuarioNull()
            Me(Me.tableSPFactura.NombreUsuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMensajeFacturaNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.MensajeFacturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMensajeFacturaNull()
            Me(Me.tableSPFactura.MensajeFacturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCuentaPredialNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.CuentaPredialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCuentaPredialNull()
            Me(Me.tableSPFactura.CuentaPredialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecioConIVANull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.PrecioConIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecioConIVANull()
            Me(Me.tableSPFactura.PrecioConIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoComisionistaNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.CodigoComisionistaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoComisionistaNull()
            Me(Me.tableSPFactura.CodigoComisionistaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreVendedorNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.NombreVendedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreVendedorNull()
            Me(Me.tableSPFactura.NombreVendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancoNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.BancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancoNull()
            Me(Me.tableSPFactura.BancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCuentaBancoNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.CuentaBancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCuentaBancoNull()
            Me(Me.tableSPFactura.CuentaBancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLABEBancoNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.CLABEBancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLABEBancoNull()
            Me(Me.tableSPFactura.CLABEBancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetIvaDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.RetIvaDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetIvaDetalleNull()
            Me(Me.tableSPFactura.RetIvaDetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISRDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.ISRDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISRDetalleNull()
            Me(Me.tableSPFactura.ISRDetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaldoClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.SaldoClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaldoClienteNull()
            Me(Me.tableSPFactura.SaldoClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUltimoCobroClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.UltimoCobroClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUltimoCobroClienteNull()
            Me(Me.tableSPFactura.UltimoCobroClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDecimalesCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.DecimalesCantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDecimalesCantidadNull()
            Me(Me.tableSPFactura.DecimalesCantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDecimalesPrecioNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.DecimalesPrecioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDecimalesPrecioNull()
            Me(Me.tableSPFactura.DecimalesPrecioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImprimeDetallePaqueteNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.ImprimeDetallePaqueteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImprimeDetallePaqueteNull()
            Me(Me.tableSPFactura.ImprimeDetallePaqueteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotariaEscrituraNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.NotariaEscrituraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotariaEscrituraNull()
            Me(Me.tableSPFactura.NotariaEscrituraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionRetencionUnoNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.DescripcionRetencionUnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionRetencionUnoNull()
            Me(Me.tableSPFactura.DescripcionRetencionUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteRetencionUnoNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.ImporteRetencionUnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteRetencionUnoNull()
            Me(Me.tableSPFactura.ImporteRetencionUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionRetencionDosNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.DescripcionRetencionDosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionRetencionDosNull()
            Me(Me.tableSPFactura.DescripcionRetencionDosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteRetencionDosNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.ImporteRetencionDosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteRetencionDosNull()
            Me(Me.tableSPFactura.ImporteRetencionDosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTasaRetencionUnoNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.TasaRetencionUnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTasaRetencionUnoNull()
            Me(Me.tableSPFactura.TasaRetencionUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTasaRetencionDosNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.TasaRetencionDosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTasaRetencionDosNull()
            Me(Me.tableSPFactura.TasaRetencionDosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.NombreClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreClienteNull()
            Me(Me.tableSPFactura.NombreClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRFCClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.RFCClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRFCClienteNull()
            Me(Me.tableSPFactura.RFCClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalleClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.CalleClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalleClienteNull()
            Me(Me.tableSPFactura.CalleClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroExteriorClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.NumeroExteriorClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroExteriorClienteNull()
            Me(Me.tableSPFactura.NumeroExteriorClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroInteriorClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.NumeroInteriorClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroInteriorClienteNull()
            Me(Me.tableSPFactura.NumeroInteriorClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColoniaClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.ColoniaClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColoniaClienteNull()
            Me(Me.tableSPFactura.ColoniaClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalidadClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.LocalidadClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalidadClienteNull()
            Me(Me.tableSPFactura.LocalidadClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMunicipioClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.MunicipioClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMunicipioClienteNull()
            Me(Me.tableSPFactura.MunicipioClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstadoClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.EstadoClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstadoClienteNull()
            Me(Me.tableSPFactura.EstadoClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.PaisClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisClienteNull()
            Me(Me.tableSPFactura.PaisClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoPostalClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.CodigoPostalClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoPostalClienteNull()
            Me(Me.tableSPFactura.CodigoPostalClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroAutorizacionComplementoDonatNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.NumeroAutorizacionComplementoDonatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroAutorizacionComplementoDonatNull()
            Me(Me.tableSPFactura.NumeroAutorizacionComplementoDonatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfechaAutorizacionComplementoDonatNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.fechaAutorizacionComplementoDonatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfechaAutorizacionComplementoDonatNull()
            Me(Me.tableSPFactura.fechaAutorizacionComplementoDonatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsleyendaComplementoDonatNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.leyendaComplementoDonatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetleyendaComplementoDonatNull()
            Me(Me.tableSPFactura.leyendaComplementoDonatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumPerLicoAutComplementoConstNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.NumPerLicoAutComplementoConstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumPerLicoAutComplementoConstNull()
            Me(Me.tableSPFactura.NumPerLicoAutComplementoConstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalleComplementoConstNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.CalleComplementoConstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalleComplementoConstNull()
            Me(Me.tableSPFactura.CalleComplementoConstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoExteriorComplementoConstNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.NoExteriorComplementoConstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoExteriorComplementoConstNull()
            Me(Me.tableSPFactura.NoExteriorComplementoConstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoInteriorComplementoConstNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.NoInteriorComplementoConstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoInteriorComplementoConstNull()
            Me(Me.tableSPFactura.NoInteriorComplementoConstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColoniaComplementoConstNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.ColoniaComplementoConstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColoniaComplementoConstNull()
            Me(Me.tableSPFactura.ColoniaComplementoConstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalidadComplementoConstNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.LocalidadComplementoConstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalidadComplementoConstNull()
            Me(Me.tableSPFactura.LocalidadComplementoConstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReferenciaComplementoConstNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.ReferenciaComplementoConstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReferenciaComplementoConstNull()
            Me(Me.tableSPFactura.ReferenciaComplementoConstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMunicipioComplementoConstNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.MunicipioComplementoConstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMunicipioComplementoConstNull()
            Me(Me.tableSPFactura.MunicipioComplementoConstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstadoComplementoConstNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.EstadoComplementoConstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstadoComplementoConstNull()
            Me(Me.tableSPFactura.EstadoComplementoConstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoPostalComplementoConstNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.CodigoPostalComplementoConstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoPostalComplementoConstNull()
            Me(Me.tableSPFactura.CodigoPostalComplementoConstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoSeriesNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.NoSeriesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoSeriesNull()
            Me(Me.tableSPFactura.NoSeriesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoIEPSDetalle1Null() As Boolean
            Return Me.IsNull(Me.tableSPFactura.PorcientoIEPSDetalle1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoIEPSDetalle1Null()
            Me(Me.tableSPFactura.PorcientoIEPSDetalle1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINETipoProcesoNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.INETipoProcesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINETipoProcesoNull()
            Me(Me.tableSPFactura.INETipoProcesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINETipoComiteNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.INETipoComiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINETipoComiteNull()
            Me(Me.tableSPFactura.INETipoComiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINEidContabilidadNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.INEidContabilidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINEidContabilidadNull()
            Me(Me.tableSPFactura.INEidContabilidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINEClaveEntidadNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.INEClaveEntidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINEClaveEntidadNull()
            Me(Me.tableSPFactura.INEClaveEntidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINEAmbitoNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.INEAmbitoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINEAmbitoNull()
            Me(Me.tableSPFactura.INEAmbitoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINEidContabilidadEntidadNull() As Boolean
            Return Me.IsNull(Me.tableSPFactura.INEidContabilidadEntidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINEidContabilidadEntidadNull()
            Me(Me.tableSPFactura.INEidContabilidadEntidadColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
