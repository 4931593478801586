Partial Public Class dsNomina
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPNominaMovimiento12DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event SPNominaMovimiento12RowDeleted As SPNominaMovimiento12RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPNominaMovimiento12Row(ByVal row As SPNominaMovimiento12Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPNominaMovimiento12Row( _
                    ByVal NumeroEmpleado As String,  _
                    ByVal NombreEmpleado As String,  _
                    ByVal RFC As String,  _
                    ByVal Calle As String,  _
                    ByVal NumExterior As String,  _
                    ByVal NumInterior As String,  _
                    ByVal Colonia As String,  _
                    ByVal Localidad As String,  _
                    ByVal Municipio As String,  _
                    ByVal Estado As String,  _
                    ByVal CodigoPostal As String,  _
                    ByVal Pais As String,  _
                    ByVal CURP As String,  _
                    ByVal ClaveTipoRegimen As String,  _
                    ByVal NumSeguridadSocial As String,  _
                    ByVal FechaPagar As Date,  _
                    ByVal FechaIniPago As Date,  _
                    ByVal FechaFinPago As Date,  _
                    ByVal NumDiasPagados As Decimal,  _
                    ByVal Departamento As String,  _
                    ByVal CLABE As String,  _
                    ByVal ClaveBanco As String,  _
                    ByVal FechaInicioRelLaboral As String,  _
                    ByVal Antiguedad As String,  _
                    ByVal Puesto As String,  _
                    ByVal TipoContrato As String,  _
                    ByVal TipoJornada As String,  _
                    ByVal PeriodicidadPago As String,  _
                    ByVal SalarioBaseCotAport As Decimal,  _
                    ByVal ClaveRiesgoPuesto As String,  _
                    ByVal SalarioDiarioIntegrado As Decimal,  _
                    ByVal Neto As Decimal,  _
                    ByVal TotalPercepciones As Decimal,  _
                    ByVal TotalOtroPago As Decimal,  _
                    ByVal TotalDeducciones As Decimal,  _
                    ByVal ISR As Decimal,  _
                    ByVal TotalIncapacidad As Decimal,  _
                    ByVal TotalHorasExtra As Decimal,  _
                    ByVal Serie As String,  _
                    ByVal Folio As String,  _
                    ByVal Fecha As Date,  _
                    ByVal FechaSAT As String,  _
                    ByVal SerieCertificado As String,  _
                    ByVal Certificado As String,  _
                    ByVal CadenaOriginal As String,  _
                    ByVal CadenaOriginalTFD As String,  _
                    ByVal SelloDigital As String,  _
                    ByVal Estatus As String,  _
                    ByVal TotalLetras As String,  _
                    ByVal UUID As String,  _
                    ByVal SelloSAT As String,  _
                    ByVal noCertificadoSAT As String,  _
                    ByVal FechaTimbrado As String,  _
                    ByVal CodigoBarras() As Byte,  _
                    ByVal LlavePrivada As String,  _
                    ByVal RutaCertificado As String,  _
                    ByVal EmisorNombre As String,  _
                    ByVal DireccionEmisor As String,  _
                    ByVal Logotipo() As Byte,  _
                    ByVal MunicipioExpedicion As String,  _
                    ByVal LocalidadExpedicion As String,  _
                    ByVal EstadoExpedicion As String,  _
                    ByVal RegistroPatronal As String,  _
                    ByVal EmpleadoDireccion As String,  _
                    ByVal LugarExpedicion As String,  _
                    ByVal Observaciones As String,  _
                    ByVal idTipoNomina As String) As SPNominaMovimiento12Row
            Dim rowSPNominaMovimiento12Row As SPNominaMovimiento12Row = CType(Me.NewRow,SPNominaMovimiento12Row)
            Dim columnValuesArray() As Object = New Object() {NumeroEmpleado, NombreEmpleado, RFC, Calle, NumExterior, NumInterior, Colonia, Localidad, Municipio, Estado, CodigoPostal, Pais, CURP, ClaveTipoRegimen, NumSeguridadSocial, FechaPagar, FechaIniPago, FechaFinPago, NumDiasPagados, Departamento, CLABE, ClaveBanco, FechaInicioRelLaboral, Antiguedad, Puesto, TipoContrato, TipoJornada, PeriodicidadPago, SalarioBaseCotAport, ClaveRiesgoPuesto, SalarioDiarioIntegrado, Neto, TotalPercepciones, TotalOtroPago, TotalDeducciones, ISR, TotalIncapacidad, TotalHorasExtra, Serie, Folio, Fecha, FechaSAT, SerieCertificado, Certificado, CadenaOriginal, CadenaOriginalTFD, SelloDigital, Estatus, TotalLetras, UUID, SelloSAT, noCertificadoSAT, FechaTimbrado, CodigoBarras, LlavePrivada, RutaCertificado, EmisorNombre, DireccionEmisor, Logotipo, MunicipioExpedicion, LocalidadExpedicion, EstadoExpedicion, RegistroPatronal, EmpleadoDireccion, LugarExpedicion, Observaciones, idTipoNomina}
            rowSPNominaMovimiento12Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPNominaMovimiento12Row)
            Return rowSPNominaMovimiento12Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPNominaMovimiento12DataTable = CType(MyBase.Clone,SPNominaMovimiento12DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPNominaMovimiento12DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNumeroEmpleado = Me.Columns("NumeroEmpleado")
            Me.columnNombreEmpleado = Me.Columns("NombreEmpleado")
            Me.columnRFC = Me.Columns("RFC")
            Me.columnCalle = Me.Columns("Calle")
            Me.columnNumExterior = Me.Columns("NumExterior")
            Me.columnNumInterior = Me.Columns("NumInterior")
            Me.columnColonia = Me.Columns("Colonia")
            Me.columnLocalidad = Me.Columns("Localidad")
            Me.columnMunicipio = Me.Columns("Municipio")
            Me.columnEstado = Me.Columns("Estado")
            Me.columnCodigoPostal = Me.Columns("CodigoPostal")
            Me.columnPais = Me.Columns("Pais")
            Me.columnCURP = Me.Columns("CURP")
            Me.columnClaveTipoRegimen = Me.Columns("ClaveTipoRegimen")
            Me.columnNumSeguridadSocial = Me.Columns("NumSeguridadSocial")
            Me.columnFechaPagar = Me.Columns("FechaPagar")
            Me.columnFechaIniPago = Me.Columns("FechaIniPago")
            Me.columnFechaFinPago = Me.Columns("FechaFinPago")
            Me.columnNumDiasPagados = Me.Columns("NumDiasPagados")
            Me.columnDepartamento = Me.Columns("Departamento")
            Me.columnCLABE = Me.Columns("CLABE")
            Me.columnClaveBanco = Me.Columns("ClaveBanco")
            Me.columnFechaInicioRelLaboral = Me.Columns("FechaInicioRelLaboral")
            Me.columnAntiguedad = Me.Columns("Antiguedad")
            Me.columnPuesto = Me.Columns("Puesto")
            Me.columnTipoContrato = Me.Columns("TipoContrato")
            Me.columnTipoJornada = Me.Columns("TipoJornada")
            Me.columnPeriodicidadPago = Me.Columns("PeriodicidadPago")
            Me.columnSalarioBaseCotAport = Me.Columns("SalarioBaseCotAport")
            Me.columnClaveRiesgoPuesto = Me.Columns("ClaveRiesgoPuesto")
            Me.columnSalarioDiarioIntegrado = Me.Columns("SalarioDiarioIntegrado")
            Me.columnNeto = Me.Columns("Neto")
            Me.columnTotalPercepciones = Me.Columns("TotalPercepciones")
            Me.columnTotalOtroPago = Me.Columns("TotalOtroPago")
            Me.columnTotalDeducciones = Me.Columns("TotalDeducciones")
            Me.columnISR = Me.Columns("ISR")
            Me.columnTotalIncapacidad = Me.Columns("TotalIncapacidad")
            Me.columnTotalHorasExtra = Me.Columns("TotalHorasExtra")
            Me.columnSerie = Me.Columns("Serie")
            Me.columnFolio = Me.Columns("Folio")
            Me.columnFecha = Me.Columns("Fecha")
            Me.columnFechaSAT = Me.Columns("FechaSAT")
            Me.columnSerieCertificado = Me.Columns("SerieCertificado")
            Me.columnCertificado = Me.Columns("Certificado")
            Me.columnCadenaOriginal = Me.Columns("CadenaOriginal")
            Me.columnCadenaOriginalTFD = Me.Columns("CadenaOriginalTFD")
            Me.columnSelloDigital = Me.Columns("SelloDigital")
            Me.columnEstatus = Me.Columns("Estatus")
            Me.columnTotalLetras = Me.Columns("TotalLetras")
            Me.columnUUID = Me.Columns("UUID")
            Me.columnSelloSAT = Me.Columns("SelloSAT")
            Me.columnnoCertificadoSAT = Me.Columns("noCertificadoSAT")
            Me.columnFechaTimbrado = Me.Columns("FechaTimbrado")
            Me.columnCodigoBarras = Me.Columns("CodigoBarras")
            Me.columnLlavePrivada = Me.Columns("LlavePrivada")
            Me.columnRutaCertificado = Me.Columns("RutaCertificado")
            Me.columnEmisorNombre = Me.Columns("EmisorNombre")
            Me.columnDireccionEmisor = Me.Columns("DireccionEmisor")
            Me.columnLogotipo = Me.Columns("Logotipo")
            Me.columnMunicipioExpedicion = Me.Columns("MunicipioExpedicion")
            Me.columnLocalidadExpedicion = Me.Columns("LocalidadExpedicion")
            Me.columnEstadoExpedicion = Me.Columns("EstadoExpedicion")
            Me.columnRegistroPatronal = Me.Columns("RegistroPatronal")
            Me.columnEmpleadoDireccion = Me.Columns("EmpleadoDireccion")
            Me.columnLugarExpedicion = Me.Columns("LugarExpedicion")
            Me.columnObservaciones = Me.Columns("Observaciones")
            Me.columnidTipoNomina = Me.Columns("idTipoNomina")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNumeroEmpleado = New Global.System.Data.DataColumn("NumeroEmpleado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNumeroEmpleado)
            Me.columnNombreEmpleado = New Global.System.Data.DataColumn("NombreEmpleado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNombreEmpleado)
            Me.columnRFC = New Global.System.Data.DataColumn("RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRFC)
            Me.columnCalle = New Global.System.Data.DataColumn("Calle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCalle)
            Me.columnNumExterior = New Global.System.Data.DataColumn("NumExterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNumExterior)
            Me.columnNumInterior = New Global.System.Data.DataColumn("NumInterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNumInterior)
            Me.columnColonia = New Global.System.Data.DataColumn("Colonia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnColonia)
            Me.columnLocalidad = New Global.System.Data.DataColumn("Localidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLocalidad)
            Me.columnMunicipio = New Global.System.Data.DataColumn("Municipio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMunicipio)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEstado)
            Me.columnCodigoPostal = New Global.System.Data.DataColumn("CodigoPostal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCodigoPostal)
            Me.columnPais = New Global.System.Data.DataColumn("Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPais)
            Me.columnCURP = New Global.System.Data.DataColumn("CURP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCURP)
            Me.columnClaveTipoRegimen = New Global.System.Data.DataColumn("ClaveTipoRegimen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnClaveTipoRegimen)
            Me.columnNumSeguridadSocial = New Global.System.Data.DataColumn("NumSeguridadSocial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNumSeguridadSocial)
            Me.columnFechaPagar = New Global.System.Data.DataColumn("FechaPagar", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFechaPagar)
            Me.columnFechaIniPago = New Global.System.Data.DataColumn("FechaIniPago", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFechaIniPago)
            Me.columnFechaFinPago = New Global.System.Data.DataColumn("FechaFinPago", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFechaFinPago)
            Me.columnNumDiasPagados = New Global.System.Data.DataColumn("NumDiasPagados", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNumDiasPagados)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDepartamento)
            Me.columnCLABE = New Global.System.Data.DataColumn("CLABE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCLABE)
            Me.columnClaveBanco = New Global.System.Data.DataColumn("ClaveBanco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnClaveBanco)
            Me.columnFechaInicioRelLaboral = New Global.System.Data.DataColumn("FechaInicioRelLaboral", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFechaInicioRelLaboral)
            Me.columnAntiguedad = New Global.System.Data.DataColumn("Antiguedad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAntiguedad)
            Me.columnPuesto = New Global.System.Data.DataColumn("Puesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPuesto)
            Me.columnTipoContrato = New Global.System.Data.DataColumn("TipoContrato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTipoContrato)
            Me.columnTipoJornada = New Global.System.Data.DataColumn("TipoJornada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTipoJornada)
            Me.columnPeriodicidadPago = New Global.System.Data.DataColumn("PeriodicidadPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPeriodicidadPago)
            Me.columnSalarioBaseCotAport = New Global.System.Data.DataColumn("SalarioBaseCotAport", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSalarioBaseCotAport)
            Me.columnClaveRiesgoPuesto = New Global.System.Data.DataColumn("ClaveRiesgoPuesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnClaveRiesgoPuesto)
            Me.columnSalarioDiarioIntegrado = New Global.System.Data.DataColumn("SalarioDiarioIntegrado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSalarioDiarioIntegrado)
            Me.columnNeto = New Global.System.Data.DataColumn("Neto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNeto)
            Me.columnTotalPercepciones = New Global.System.Data.DataColumn("TotalPercepciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTotalPercepciones)
            Me.columnTotalOtroPago = New Global.System.Data.DataColumn("TotalOtroPago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTotalOtroPago)
            Me.columnTotalDeducciones = New Global.System.Data.DataColumn("TotalDeducciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTotalDeducciones)
            Me.columnISR = New Global.System.Data.DataColumn("ISR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnISR)
            Me.columnTotalIncapacidad = New Global.System.Data.DataColumn("TotalIncapacidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTotalIncapacidad)
            Me.columnTotalHorasExtra = New Global.System.Data.DataColumn("TotalHorasExtra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTotalHorasExtra)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSerie)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFolio)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFecha)
            Me.columnFechaSAT = New Global.System.Data.DataColumn("FechaSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFechaSAT)
            Me.columnSerieCertificado = New Global.System.Data.DataColumn("SerieCertificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSerieCertificado)
            Me.columnCertificado = New Global.System.Data.DataColumn("Certificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCertificado)
            Me.columnCadenaOriginal = New Global.System.Data.DataColumn("CadenaOriginal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCadenaOriginal)
            Me.columnCadenaOriginalTFD = New Global.System.Data.DataColumn("CadenaOriginalTFD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCadenaOriginalTFD)
            Me.columnSelloDigital = New Global.System.Data.DataColumn("SelloDigital", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSelloDigital)
            Me.columnEstatus = New Global.System.Data.DataColumn("Estatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEstatus)
            Me.columnTotalLetras = New Global.System.Data.DataColumn("TotalLetras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTotalLetras)
            Me.columnUUID = New Global.System.Data.DataColumn("UUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUUID)
            Me.columnSelloSAT = New Global.System.Data.DataColumn("SelloSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSelloSAT)
            Me.columnnoCertificadoSAT = New Global.System.Data.DataColumn("noCertificadoSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnoCertificadoSAT)
            Me.columnFechaTimbrado = New Global.System.Data.DataColumn("FechaTimbrado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFechaTimbrado)
            Me.columnCodigoBarras = New Global.System.Data.DataColumn("CodigoBarras", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCodigoBarras)
            Me.columnLlavePrivada = New Global.System.Data.DataColumn("LlavePrivada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLlavePrivada)
            Me.columnRutaCertificado = New Global.System.Data.DataColumn("RutaCertificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRutaCertificado)
            Me.columnEmisorNombre = New Global.System.Data.DataColumn("EmisorNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEmisorNombre)
            Me.columnDireccionEmisor = New Global.System.Data.DataColumn("DireccionEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDireccionEmisor)
            Me.columnLogotipo = New Global.System.Data.DataColumn("Logotipo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLogotipo)
            Me.columnMunicipioExpedicion = New Global.System.Data.DataColumn("MunicipioExpedicion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMunicipioExpedicion)
            Me.columnLocalidadExpedicion = New Global.System.Data.DataColumn("LocalidadExpedicion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLocalidadExpedicion)
            Me.columnEstadoExpedicion = New Global.System.Data.DataColumn("EstadoExpedicion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEstadoExpedicion)
            Me.columnRegistroPatronal = New Global.System.Data.DataColumn("RegistroPatronal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRegistroPatronal)
            Me.columnEmpleadoDireccion = New Global.System.Data.DataColumn("EmpleadoDireccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEmpleadoDireccion)
            Me.columnLugarExpedicion = New Global.System.Data.DataColumn("LugarExpedicion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLugarExpedicion)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnObservaciones)
            Me.columnidTipoNomina = New Global.System.Data.DataColumn("idTipoNomina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnidTipoNomina)
            Me.columnNumeroEmpleado.ReadOnly = true
            Me.columnNumeroEmpleado.MaxLength = 15
            Me.columnNombreEmpleado.ReadOnly = true
            Me.columnNombreEmpleado.MaxLength = 100
            Me.columnRFC.ReadOnly = true
            Me.columnRFC.MaxLength = 13
            Me.columnCalle.ReadOnly = true
            Me.columnCalle.MaxLength = 100
            Me.columnNumExterior.ReadOnly = true
            Me.columnNumExterior.MaxLength = 50
            Me.columnNumInterior.ReadOnly = true
            Me.columnNumInterior.MaxLength = 50
            Me.columnColonia.ReadOnly = true
            Me.columnColonia.MaxLength = 100
            Me.columnLocalidad.ReadOnly = true
            Me.columnLocalidad.MaxLength = 100
            Me.columnMunicipio.ReadOnly = true
            Me.columnMunicipio.MaxLength = 100
            Me.columnEstado.ReadOnly = true
            Me.columnEstado.MaxLength = 50
            Me.columnCodigoPostal.ReadOnly = true
            Me.columnCodigoPostal.MaxLength = 6
            Me.columnPais.ReadOnly = true
            Me.columnPais.MaxLength = 50
            Me.columnCURP.ReadOnly = true
            Me.columnCURP.MaxLength = 18
            Me.columnClaveTipoRegimen.ReadOnly = true
            Me.columnClaveTipoRegimen.MaxLength = 150
            Me.columnNumSeguridadSocial.ReadOnly = true
            Me.columnNumSeguridadSocial.MaxLength = 15
            Me.columnDepartamento.ReadOnly = true
            Me.columnDepartamento.MaxLength = 100
            Me.columnCLABE.ReadOnly = true
            Me.columnCLABE.MaxLength = 18
            Me.columnClaveBanco.ReadOnly = true
            Me.columnClaveBanco.MaxLength = 3
            Me.columnFechaInicioRelLaboral.ReadOnly = true
            Me.columnFechaInicioRelLaboral.MaxLength = 10
            Me.columnAntiguedad.ReadOnly = true
            Me.columnAntiguedad.MaxLength = 50
            Me.columnPuesto.ReadOnly = true
            Me.columnPuesto.MaxLength = 100
            Me.columnTipoContrato.ReadOnly = true
            Me.columnTipoContrato.MaxLength = 150
            Me.columnTipoJornada.ReadOnly = true
            Me.columnTipoJornada.MaxLength = 50
            Me.columnPeriodicidadPago.ReadOnly = true
            Me.columnPeriodicidadPago.MaxLength = 50
            Me.columnSalarioBaseCotAport.ReadOnly = true
            Me.columnClaveRiesgoPuesto.ReadOnly = true
            Me.columnClaveRiesgoPuesto.MaxLength = 3
            Me.columnSalarioDiarioIntegrado.ReadOnly = true
            Me.columnNeto.ReadOnly = true
            Me.columnTotalPercepciones.ReadOnly = true
            Me.columnTotalOtroPago.ReadOnly = true
            Me.columnTotalDeducciones.ReadOnly = true
            Me.columnISR.ReadOnly = true
            Me.columnTotalIncapacidad.ReadOnly = true
            Me.columnTotalHorasExtra.ReadOnly = true
            Me.columnSerie.ReadOnly = true
            Me.columnSerie.MaxLength = 20
            Me.columnFolio.ReadOnly = true
            Me.columnFolio.MaxLength = 20
            Me.columnFechaSAT.ReadOnly = true
            Me.columnFechaSAT.MaxLength = 50
            Me.columnSerieCertificado.ReadOnly = true
            Me.columnSerieCertificado.MaxLength = 30
            Me.columnCertificado.ReadOnly = true
            Me.columnCertificado.MaxLength = 2147483647
            Me.columnCadenaOriginal.ReadOnly = true
            Me.columnCadenaOriginal.MaxLength = 2147483647
            Me.columnCadenaOriginalTFD.ReadOnly = true
            Me.columnCadenaOriginalTFD.MaxLength = 2147483647
            Me.columnSelloDigital.ReadOnly = true
            Me.columnSelloDigital.MaxLength = 2147483647
            Me.columnEstatus.ReadOnly = true
            Me.columnEstatus.MaxLength = 1
            Me.columnTotalLetras.ReadOnly = true
            Me.columnTotalLetras.MaxLength = 1500
            Me.columnUUID.ReadOnly = true
            Me.columnUUID.MaxLength = 40
            Me.columnSelloSAT.ReadOnly = true
            Me.columnSelloSAT.MaxLength = 1500
            Me.columnnoCertificadoSAT.ReadOnly = true
            Me.columnnoCertificadoSAT.MaxLength = 30
            Me.columnFechaTimbrado.ReadOnly = true
            Me.columnFechaTimbrado.MaxLength = 30
            Me.columnLlavePrivada.ReadOnly = true
            Me.columnLlavePrivada.MaxLength = 2147483647
            Me.columnRutaCertificado.ReadOnly = true
            Me.columnRutaCertificado.MaxLength = 1500
            Me.columnEmisorNombre.AllowDBNull = false
            Me.columnEmisorNombre.MaxLength = 300
            Me.columnDireccionEmisor.ReadOnly = true
            Me.columnDireccionEmisor.MaxLength = 2147483647
            Me.columnMunicipioExpedicion.AllowDBNull = false
            Me.columnMunicipioExpedicion.MaxLength = 100
            Me.columnLocalidadExpedicion.MaxLength = 100
            Me.columnEstadoExpedicion.AllowDBNull = false
            Me.columnEstadoExpedicion.MaxLength = 100
            Me.columnRegistroPatronal.ReadOnly = true
            Me.columnRegistroPatronal.MaxLength = 20
            Me.columnEmpleadoDireccion.ReadOnly = true
            Me.columnEmpleadoDireccion.MaxLength = 2147483647
            Me.columnLugarExpedicion.ReadOnly = true
            Me.columnLugarExpedicion.MaxLength = 5
            Me.columnObservaciones.ReadOnly = true
            Me.columnObservaciones.MaxLength = 500
            Me.columnidTipoNomina.ReadOnly = true
            Me.columnidTipoNomina.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPNominaMovimiento12Row() As SPNominaMovimiento12Row
            Return CType(Me.NewRow,SPNominaMovimiento12Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPNominaMovimiento12Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPNominaMovimiento12Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SPNominaMovimiento12RowChanged(Me, New SPNominaMovimiento12RowChangeEvent(CType(e.Row,SPNominaMovimiento12Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SPNominaMovimiento12RowChanging(Me, New SPNominaMovimiento12RowChangeEvent(CType(e.Row,SPNominaMovimiento12Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SPNominaMovimiento12RowDeleted(Me, New SPNominaMovimiento12RowChangeEvent(CType(e.Row,SPNominaMovimiento12Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SPNominaMovimiento12RowDeleting(Me, New SPNominaMovimiento12RowChangeEvent(CType(e.Row,SPNominaMovimiento12Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPNominaMovimiento12Row(ByVal row As SPNominaMovimiento12Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsNomina = New dsNomina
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
            attribute2.FixedValue = "SPNominaMovimiento12DataTable"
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
    
End Class
