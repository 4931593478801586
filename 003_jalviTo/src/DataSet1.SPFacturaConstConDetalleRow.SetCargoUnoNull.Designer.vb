Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaConstConDetalleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCargoUnoNull()
            Me(Me.tableSPFacturaConstConDetalle.CargoUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCargoDosNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.CargoDosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCargoDosNull()
            Me(Me.tableSPFacturaConstConDetalle.CargoDosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCargoTresNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.CargoTresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCargoTresNull()
            Me(Me.tableSPFacturaConstConDetalle.CargoTresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCargoCuatroNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.CargoCuatroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCargoCuatroNull()
            Me(Me.tableSPFacturaConstConDetalle.CargoCuatroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCargoCincoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.CargoCincoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCargoCincoNull()
            Me(Me.tableSPFacturaConstConDetalle.CargoCincoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCargoSeisNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.CargoSeisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCargoSeisNull()
            Me(Me.tableSPFacturaConstConDetalle.CargoSeisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutorizaUnoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.AutorizaUnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutorizaUnoNull()
            Me(Me.tableSPFacturaConstConDetalle.AutorizaUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutorizaDosNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.AutorizaDosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutorizaDosNull()
            Me(Me.tableSPFacturaConstConDetalle.AutorizaDosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutorizaTresNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.AutorizaTresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutorizaTresNull()
            Me(Me.tableSPFacturaConstConDetalle.AutorizaTresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutorizaCuatroNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.AutorizaCuatroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutorizaCuatroNull()
            Me(Me.tableSPFacturaConstConDetalle.AutorizaCuatroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutorizaCincoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.AutorizaCincoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutorizaCincoNull()
            Me(Me.tableSPFacturaConstConDetalle.AutorizaCincoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutorizaSeisNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.AutorizaSeisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutorizaSeisNull()
            Me(Me.tableSPFacturaConstConDetalle.AutorizaSeisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.DescripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionNull()
            Me(Me.tableSPFacturaConstConDetalle.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.ImporteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteNull()
            Me(Me.tableSPFacturaConstConDetalle.ImporteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConceptoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.ConceptoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConceptoNull()
            Me(Me.tableSPFacturaConstConDetalle.ConceptoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClienteNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.ClienteNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClienteNombreNull()
            Me(Me.tableSPFacturaConstConDetalle.ClienteNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.DireccionClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionClienteNull()
            Me(Me.tableSPFacturaConstConDetalle.DireccionClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.EmisorNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorNombreNull()
            Me(Me.tableSPFacturaConstConDetalle.EmisorNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.DireccionEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionEmisorNull()
            Me(Me.tableSPFacturaConstConDetalle.DireccionEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorTelefonosNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.EmisorTelefonosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorTelefonosNull()
            Me(Me.tableSPFacturaConstConDetalle.EmisorTelefonosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisoremailNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.EmisoremailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisoremailNull()
            Me(Me.tableSPFacturaConstConDetalle.EmisoremailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorPaginaWebNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.EmisorPaginaWebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorPaginaWebNull()
            Me(Me.tableSPFacturaConstConDetalle.EmisorPaginaWebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogotipoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.LogotipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogotipoNull()
            Me(Me.tableSPFacturaConstConDetalle.LogotipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalLetrasNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.TotalLetrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalLetrasNull()
            Me(Me.tableSPFacturaConstConDetalle.TotalLetrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpedicionDireccionNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.ExpedicionDireccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpedicionDireccionNull()
            Me(Me.tableSPFacturaConstConDetalle.ExpedicionDireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMunicipioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.MunicipioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMunicipioNull()
            Me(Me.tableSPFacturaConstConDetalle.MunicipioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstadoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.EstadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstadoNull()
            Me(Me.tableSPFacturaConstConDetalle.EstadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.FormaPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaPagoNull()
            Me(Me.tableSPFacturaConstConDetalle.FormaPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetodoPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.MetodoPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetodoPagoNull()
            Me(Me.tableSPFacturaConstConDetalle.MetodoPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaSATNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.FechaSATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaSATNull()
            Me(Me.tableSPFacturaConstConDetalle.FechaSATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUUIDNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.UUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUUIDNull()
            Me(Me.tableSPFacturaConstConDetalle.UUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSelloSATNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.SelloSATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSelloSATNull()
            Me(Me.tableSPFacturaConstConDetalle.SelloSATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnoCertificadoSATNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.noCertificadoSATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnoCertificadoSATNull()
            Me(Me.tableSPFacturaConstConDetalle.noCertificadoSATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaTimbradoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.FechaTimbradoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaTimbradoNull()
            Me(Me.tableSPFacturaConstConDetalle.FechaTimbradoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoBarrasNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.CodigoBarrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoBarrasNull()
            Me(Me.tableSPFacturaConstConDetalle.CodigoBarrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIvaVigenteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.IvaVigenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIvaVigenteNull()
            Me(Me.tableSPFacturaConstConDetalle.IvaVigenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetIvaVigenteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.RetIvaVigenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetIvaVigenteNull()
            Me(Me.tableSPFacturaConstConDetalle.RetIvaVigenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCedulaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.CedulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCedulaNull()
            Me(Me.tableSPFacturaConstConDetalle.CedulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatosEnvioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.DatosEnvioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatosEnvioNull()
            Me(Me.tableSPFacturaConstConDetalle.DatosEnvioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoCambioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.TipoCambioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoCambioNull()
            Me(Me.tableSPFacturaConstConDetalle.TipoCambioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumCtaPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.NumCtaPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumCtaPagoNull()
            Me(Me.tableSPFacturaConstConDetalle.NumCtaPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegimenFiscalNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.RegimenFiscalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegimenFiscalNull()
            Me(Me.tableSPFacturaConstConDetalle.RegimenFiscalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnidadMedidaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.UnidadMedidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnidadMedidaNull()
            Me(Me.tableSPFacturaConstConDetalle.UnidadMedidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInspeccionVigilanciaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.InspeccionVigilanciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInspeccionVigilanciaNull()
            Me(Me.tableSPFacturaConstConDetalle.InspeccionVigilanciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_AliasNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.AliasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_AliasNull()
            Me(Me.tableSPFacturaConstConDetalle.AliasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCondicionesPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.CondicionesPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCondicionesPagoNull()
            Me(Me.tableSPFacturaConstConDetalle.CondicionesPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionRetencionUnoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.DescripcionRetencionUnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionRetencionUnoNull()
            Me(Me.tableSPFacturaConstConDetalle.DescripcionRetencionUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionRetencionDosNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.DescripcionRetencionDosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionRetencionDosNull()
            Me(Me.tableSPFacturaConstConDetalle.DescripcionRetencionDosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteRetencionUnoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.ImporteRetencionUnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteRetencionUnoNull()
            Me(Me.tableSPFacturaConstConDetalle.ImporteRetencionUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteRetencionDosNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.ImporteRetencionDosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteRetencionDosNull()
            Me(Me.tableSPFacturaConstConDetalle.ImporteRetencionDosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTasaRetencionUnoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.TasaRetencionUnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTasaRetencionUnoNull()
            Me(Me.tableSPFacturaConstConDetalle.TasaRetencionUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTasaRetencionDosNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.TasaRetencionDosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTasaRetencionDosNull()
            Me(Me.tableSPFacturaConstConDetalle.TasaRetencionDosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.BancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancoNull()
            Me(Me.tableSPFacturaConstConDetalle.BancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCuentaBancoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.CuentaBancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCuentaBancoNull()
            Me(Me.tableSPFacturaConstConDetalle.CuentaBancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLABEBancoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.CLABEBancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLABEBancoNull()
            Me(Me.tableSPFacturaConstConDetalle.CLABEBancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClaveProdServNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.ClaveProdServColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClaveProdServNull()
            Me(Me.tableSPFacturaConstConDetalle.ClaveProdServColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsoCFDiNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.UsoCFDiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsoCFDiNull()
            Me(Me.tableSPFacturaConstConDetalle.UsoCFDiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoComprobanteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.TipoComprobanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoComprobanteNull()
            Me(Me.tableSPFacturaConstConDetalle.TipoComprobanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRFC_PACNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.RFC_PACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRFC_PACNull()
            Me(Me.tableSPFacturaConstConDetalle.RFC_PACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidFacturaConstConceptoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.idFacturaConstConceptoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidFacturaConstConceptoNull()
            Me(Me.tableSPFacturaConstConDetalle.idFacturaConstConceptoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlMillarNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.AlMillarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlMillarNull()
            Me(Me.tableSPFacturaConstConDetalle.AlMillarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeduccion5Null() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.Deduccion5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeduccion5Null()
            Me(Me.tableSPFacturaConstConDetalle.Deduccion5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeduccion2Null() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.Deduccion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeduccion2Null()
            Me(Me.tableSPFacturaConstConDetalle.Deduccion2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPCotizacionRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPCotizacion As SPCotizacionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPCotizacion = CType(Me.Table,SPCotizacionDataTable)
        End Sub
        
    End Class
    
End Class
