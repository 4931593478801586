Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPImprimeCartaPorteRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Planta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.PlantaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Planta' de la tabla 'SPImprimeCartaPorte' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.PlantaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumCtaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.NumCtaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumCtaPago' de la tabla 'SPImprimeCartaPorte' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.NumCtaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Alias() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.AliasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Alias' de la tabla 'SPImprimeCartaPorte' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.AliasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LugarExpedicion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.LugarExpedicionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LugarExpedicion' de la tabla 'SPImprimeCartaPorte' es DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.LugarExpedicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsoCFDi() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.UsoCFDiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UsoCFDi' de la tabla 'SPImprimeCartaPorte' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.UsoCFDiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moneda() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.MonedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Moneda' de la tabla 'SPImprimeCartaPorte' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.MonedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveProdServ() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.ClaveProdServColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveProdServ' de la tabla 'SPImprimeCartaPorte' es DBNull." & _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.ClaveProdServColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetIva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.PorcientoRetIvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetIva' de la tabla 'SPImprimeCartaPorte' es DBNu" & _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.PorcientoRetIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetISR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.PorcientoRetISRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetISR' de la tabla 'SPImprimeCartaPorte' es DBNu" & _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.PorcientoRetISRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetIvaDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.PorcientoRetIvaDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetIvaDetalle' de la tabla 'SPImprimeCartaPorte' " & _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.PorcientoRetIvaDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetISRDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.PorcientoRetISRDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetISRDetalle' de la tabla 'SPImprimeCartaPorte' " & _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.PorcientoRetISRDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoIVADetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.PorcientoIVADetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoIVADetalle' de la tabla 'SPImprimeCartaPorte' es " & _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.PorcientoIVADetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoIEPSDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.PorcientoIEPSDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoIEPSDetalle' de la tabla 'SPImprimeCartaPorte' es " & _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.PorcientoIEPSDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.SerieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerieNull()
            Me(Me.tableSPImprimeCartaPorte.SerieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tableSPImprimeCartaPorte.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerieCertificadoNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.SerieCertificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerieCertificadoNull()
            Me(Me.tableSPImprimeCartaPorte.SerieCertificadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCadenaOriginalNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.CadenaOriginalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCadenaOriginalNull()
            Me(Me.tableSPImprimeCartaPorte.CadenaOriginalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCadenaOriginalTFDNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.CadenaOriginalTFDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCadenaOriginalTFDNull()
            Me(Me.tableSPImprimeCartaPorte.CadenaOriginalTFDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSelloDigitalNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.SelloDigitalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSelloDigitalNull()
            Me(Me.tableSPImprimeCartaPorte.SelloDigitalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableSPImprimeCartaPorte.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatosEnvioNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.DatosEnvioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatosEnvioNull()
            Me(Me.tableSPImprimeCartaPorte.DatosEnvioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClienteNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.ClienteNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClienteNombreNull()
            Me(Me.tableSPImprimeCartaPorte.ClienteNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.DireccionClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionClienteNull()
            Me(Me.tableSPImprimeCartaPorte.DireccionClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.DireccionEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionEmisorNull()
            Me(Me.tableSPImprimeCartaPorte.DireccionEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorTelefonosNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.EmisorTelefonosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorTelefonosNull()
            Me(Me.tableSPImprimeCartaPorte.EmisorTelefonosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisoremailNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.EmisoremailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisoremailNull()
            Me(Me.tableSPImprimeCartaPorte.EmisoremailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorPaginaWebNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.EmisorPaginaWebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorPaginaWebNull()
            Me(Me.tableSPImprimeCartaPorte.EmisorPaginaWebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesProductoNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.ObservacionesProductoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesProductoNull()
            Me(Me.tableSPImprimeCartaPorte.ObservacionesProductoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogotipoNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.LogotipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogotipoNull()
            Me(Me.tableSPImprimeCartaPorte.LogotipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalLetrasNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.TotalLetrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalLetrasNull()
            Me(Me.tableSPImprimeCartaPorte.TotalLetrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpedicionDireccionNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.ExpedicionDireccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpedicionDireccionNull()
            Me(Me.tableSPImprimeCartaPorte.ExpedicionDireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeyendaNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.LeyendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeyendaNull()
            Me(Me.tableSPImprimeCartaPorte.LeyendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetencionIVANull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.RetencionIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetencionIVANull()
            Me(Me.tableSPImprimeCartaPorte.RetencionIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetencionISRNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.RetencionISRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetencionISRNull()
            Me(Me.tableSPImprimeCartaPorte.RetencionISRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteIEPSNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.ImporteIEPSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteIEPSNull()
            Me(Me.tableSPImprimeCartaPorte.ImporteIEPSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteIMCDNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.ImporteIMCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteIMCDNull()
            Me(Me.tableSPImprimeCartaPorte.ImporteIMCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteISSHNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.ImporteISSHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteISSHNull()
            Me(Me.tableSPImprimeCartaPorte.ImporteISSHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdentificadorNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.IdentificadorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdentificadorNull()
            Me(Me.tableSPImprimeCartaPorte.IdentificadorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalidadNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.LocalidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalidadNull()
            Me(Me.tableSPImprimeCartaPorte.LocalidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.FormaPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaPagoNull()
            Me(Me.tableSPImprimeCartaPorte.FormaPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetodoPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.MetodoPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetodoPagoNull()
            Me(Me.tableSPImprimeCartaPorte.MetodoPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaSATNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.FechaSATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaSATNull()
            Me(Me.tableSPImprimeCartaPorte.FechaSATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUUIDNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.UUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUUIDNull()
            Me(Me.tableSPImprimeCartaPorte.UUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSelloSATNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.SelloSATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSelloSATNull()
            Me(Me.tableSPImprimeCartaPorte.SelloSATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnoCertificadoSATNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.noCertificadoSATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnoCertificadoSATNull()
            Me(Me.tableSPImprimeCartaPorte.noCertificadoSATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaTimbradoNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.FechaTimbradoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaTimbradoNull()
            Me(Me.tableSPImprimeCartaPorte.FechaTimbradoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoBarrasNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.CodigoBarrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoBarrasNull()
            Me(Me.tableSPImprimeCartaPorte.CodigoBarrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIvaVigenteNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.IvaVigenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIvaVigenteNull()
            Me(Me.tableSPImprimeCartaPorte.IvaVigenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetencionIvaVigenteNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.RetencionIvaVigenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetencionIvaVigenteNull()
            Me(Me.tableSPImprimeCartaPorte.RetencionIvaVigenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetencionISRVigenteNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.RetencionISRVigenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetencionISRVigenteNull()
            Me(Me.tableSPImprimeCartaPorte.RetencionISRVigenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCedulaNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.CedulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCedulaNull()
            Me(Me.tableSPImprimeCartaPorte.CedulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoCambioNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.TipoCambioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoCambioNull()
            Me(Me.tableSPImprimeCartaPorte.TipoCambioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemitenteNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.RemitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemitenteNull()
            Me(Me.tableSPImprimeCartaPorte.RemitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDomicilioRemitenteNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.DomicilioRemitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDomicilioRemitenteNull()
            Me(Me.tableSPImprimeCartaPorte.DomicilioRemitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRFCremitenteNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.RFCremitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRFCremitenteNull()
            Me(Me.tableSPImprimeCartaPorte.RFCremitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDestinatarioNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.DestinatarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDestinatarioNull()
            Me(Me.tableSPImprimeCartaPorte.DestinatarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDomicilioDestinatarioNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.DomicilioDestinatarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDomicilioDestinatarioNull()
            Me(Me.tableSPImprimeCartaPorte.DomicilioDestinatarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRFCDestinatarioNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeCartaPorte.RFCDestinatarioColumn)
        End Function
        
    End Class
    
End Class
