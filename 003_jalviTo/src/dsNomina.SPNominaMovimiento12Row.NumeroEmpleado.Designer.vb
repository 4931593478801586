Option Strict Off
Option Explicit On

Partial Public Class dsNomina
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPNominaMovimiento12Row
        Inherits Global.System.Data.DataRow
        
        Private tableSPNominaMovimiento12 As SPNominaMovimiento12DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPNominaMovimiento12 = CType(Me.Table,SPNominaMovimiento12DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroEmpleado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.NumeroEmpleadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroEmpleado' de la tabla 'SPNominaMovimiento12' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.NumeroEmpleadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreEmpleado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.NombreEmpleadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreEmpleado' de la tabla 'SPNominaMovimiento12' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.NombreEmpleadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.RFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFC' de la tabla 'SPNominaMovimiento12' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.RFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Calle() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.CalleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Calle' de la tabla 'SPNominaMovimiento12' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.CalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumExterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.NumExteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumExterior' de la tabla 'SPNominaMovimiento12' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.NumExteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumInterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.NumInteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumInterior' de la tabla 'SPNominaMovimiento12' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.NumInteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colonia() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.ColoniaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Colonia' de la tabla 'SPNominaMovimiento12' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.ColoniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Localidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.LocalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Localidad' de la tabla 'SPNominaMovimiento12' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.LocalidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Municipio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.MunicipioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Municipio' de la tabla 'SPNominaMovimiento12' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.MunicipioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.EstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estado' de la tabla 'SPNominaMovimiento12' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.EstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoPostal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.CodigoPostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoPostal' de la tabla 'SPNominaMovimiento12' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.CodigoPostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Pais' de la tabla 'SPNominaMovimiento12' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.PaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.CURPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CURP' de la tabla 'SPNominaMovimiento12' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.CURPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveTipoRegimen() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.ClaveTipoRegimenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveTipoRegimen' de la tabla 'SPNominaMovimiento12' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.ClaveTipoRegimenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumSeguridadSocial() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.NumSeguridadSocialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumSeguridadSocial' de la tabla 'SPNominaMovimiento12' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.NumSeguridadSocialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaPagar() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.FechaPagarColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaPagar' de la tabla 'SPNominaMovimiento12' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.FechaPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaIniPago() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.FechaIniPagoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaIniPago' de la tabla 'SPNominaMovimiento12' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.FechaIniPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinPago() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.FechaFinPagoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinPago' de la tabla 'SPNominaMovimiento12' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.FechaFinPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumDiasPagados() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.NumDiasPagadosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumDiasPagados' de la tabla 'SPNominaMovimiento12' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.NumDiasPagadosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Departamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.DepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Departamento' de la tabla 'SPNominaMovimiento12' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.DepartamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLABE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.CLABEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CLABE' de la tabla 'SPNominaMovimiento12' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.CLABEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveBanco() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.ClaveBancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveBanco' de la tabla 'SPNominaMovimiento12' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.ClaveBancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicioRelLaboral() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.FechaInicioRelLaboralColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicioRelLaboral' de la tabla 'SPNominaMovimiento12"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.FechaInicioRelLaboralColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Antiguedad() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.AntiguedadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Antiguedad' de la tabla 'SPNominaMovimiento12' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.AntiguedadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Puesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.PuestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Puesto' de la tabla 'SPNominaMovimiento12' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.PuestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoContrato() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.TipoContratoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoContrato' de la tabla 'SPNominaMovimiento12' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.TipoContratoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoJornada() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.TipoJornadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoJornada' de la tabla 'SPNominaMovimiento12' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.TipoJornadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodicidadPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.PeriodicidadPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PeriodicidadPago' de la tabla 'SPNominaMovimiento12' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.PeriodicidadPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalarioBaseCotAport() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.SalarioBaseCotAportColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SalarioBaseCotAport' de la tabla 'SPNominaMovimiento12' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.SalarioBaseCotAportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveRiesgoPuesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.ClaveRiesgoPuestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveRiesgoPuesto' de la tabla 'SPNominaMovimiento12' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.ClaveRiesgoPuestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalarioDiarioIntegrado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimiento12.SalarioDiarioIntegradoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SalarioDiarioIntegrado' de la tabla 'SPNominaMovimiento12"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimiento12.SalarioDiarioIntegradoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SPNominaMovimientoOtrosPagosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoOtroPago() As String
            Get
                Return CType(Me(Me.tableSPNominaMovimientoOtrosPagos.TipoOtroPagoColumn),String)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoOtrosPagos.TipoOtroPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveOtroPago() As String
            Get
                Return CType(Me(Me.tableSPNominaMovimientoOtrosPagos.ClaveOtroPagoColumn),String)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoOtrosPagos.ClaveOtroPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConceptoOtroPago() As String
            Get
                Return CType(Me(Me.tableSPNominaMovimientoOtrosPagos.ConceptoOtroPagoColumn),String)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoOtrosPagos.ConceptoOtroPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteOtroPago() As Decimal
            Get
                Return CType(Me(Me.tableSPNominaMovimientoOtrosPagos.ImporteOtroPagoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoOtrosPagos.ImporteOtroPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubsidioCausado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimientoOtrosPagos.SubsidioCausadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubsidioCausado' de la tabla 'SPNominaMovimientoOtrosPagos"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimientoOtrosPagos.SubsidioCausadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaldoAFavor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimientoOtrosPagos.SaldoAFavorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SaldoAFavor' de la tabla 'SPNominaMovimientoOtrosPagos' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimientoOtrosPagos.SaldoAFavorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimientoOtrosPagos.AnnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Anno' de la tabla 'SPNominaMovimientoOtrosPagos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimientoOtrosPagos.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RemanenteSalFav() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimientoOtrosPagos.RemanenteSalFavColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RemanenteSalFav' de la tabla 'SPNominaMovimientoOtrosPago"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimientoOtrosPagos.RemanenteSalFavColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubsidioCausadoNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaMovimientoOtrosPagos.SubsidioCausadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubsidioCausadoNull()
            Me(Me.tableSPNominaMovimientoOtrosPagos.SubsidioCausadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaldoAFavorNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaMovimientoOtrosPagos.SaldoAFavorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaldoAFavorNull()
            Me(Me.tableSPNominaMovimientoOtrosPagos.SaldoAFavorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnnoNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaMovimientoOtrosPagos.AnnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnnoNull()
            Me(Me.tableSPNominaMovimientoOtrosPagos.AnnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemanenteSalFavNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaMovimientoOtrosPagos.RemanenteSalFavColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemanenteSalFavNull()
            Me(Me.tableSPNominaMovimientoOtrosPagos.RemanenteSalFavColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
